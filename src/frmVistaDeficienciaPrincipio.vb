''' <summary>
''' Builds its controller from the given id and hands it this form on load for iniciaFormulario.
''' Saving is left to guardar, while Salir closes the form without it.
''' </summary>
Public Class frmVistaDeficienciaPrincipio
    Public controller As ControllerFrmVistaDeficienciaPrincipio

    Public Sub New(ByVal id As Integer)
        InitializeComponent()
        controller = New ControllerFrmVistaDeficienciaPrincipio(id)
    End Sub

    Private Sub frmVistaDeficienciaPrincipio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assigned before iniciaFormulario, which runs next.
        controller.frm = Me
        controller.iniciaFormulario()
    End Sub

    ' guardar validates, saves and closes the form.
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        controller.guardar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
