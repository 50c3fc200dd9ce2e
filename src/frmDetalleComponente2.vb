''' <summary>
''' Keeps the deficiency id given to the constructor; on Load it builds a controller with that id,
''' hands it this form, and then has the controller initialize the form.
''' </summary>
Public Class frmDetalleComponente2
    Private controller As controllerDetalleComponente2
    Private idDeficienciaEvalua As Integer
    Public Sub New(ByVal idDeficienciaSeleccionado As Integer)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        idDeficienciaEvalua = idDeficienciaSeleccionado

    End Sub

    Private Sub frmDetalleComponente2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.controller = New controllerDetalleComponente2(idDeficienciaEvalua)
        ' Set before iniciaFormulario is called, so the controller already holds this form when it
        ' initializes.
        Me.controller.formulario = Me
        Me.controller.iniciaFormulario()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
