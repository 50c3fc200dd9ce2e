''' <summary>
''' Builds its controller from the id it is given, hands it this form on load, and lets it fill the
''' controls; the one button closes the form.
''' </summary>
Public Class frmDetallePrincipioSeleccionado
    Private controller As controllerDetallePrincipioSeleccionado

    Public Sub New(ByVal id As Integer)
        InitializeComponent()
        controller = New controllerDetallePrincipioSeleccionado(id)
    End Sub

    Private Sub frmDetallePrincipioSeleccionado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        controller.formulario = Me
        controller.iniciaFormulario()
    End Sub

    ' ControlBox is off, so this is the way to close.
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
