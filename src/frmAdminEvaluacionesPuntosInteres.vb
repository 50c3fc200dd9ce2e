''' <summary>
''' Keeps the principle id and hands the work to a controller created fresh for each action. The
''' constructor and every Activated event call configurarForm with that id, so the form is set up
''' again whenever it regains focus, including when a modal dialog opened here closes. The buttons
''' open dialogs to choose points or to maintain deficiencies. Removal passes the focused grid row's
''' "Id" to quitarEvaluacion.
''' </summary>
Public Class frmAdminEvaluacionesPuntosInteres
    Dim idPrincipioActual As Integer


    Public Sub New(ByVal idPrincipio As Integer)
        Me.InitializeComponent()
        Dim controller As controllerAdminEvaluacionesPuntosInteres = New controllerAdminEvaluacionesPuntosInteres(Me)

        Me.idPrincipioActual = idPrincipio
        controller.configurarForm(idPrincipio)

    End Sub

    Private Sub frmAdminEvaluacionesPuntosInteres_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Dim controller As controllerAdminEvaluacionesPuntosInteres
        ' A zero id skips reconfiguration.
        If Me.idPrincipioActual = 0 Then Return

        controller = New controllerAdminEvaluacionesPuntosInteres(Me)
        controller.configurarForm(Me.idPrincipioActual)
    End Sub

    Private Sub frmAdminEvaluacionesPuntosInteres_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAgregarEvaluacion_Click(sender As Object, e As EventArgs) Handles btnAgregarEvaluacion.Click
        Dim formulario As frmSeleccionaPuntoInteres
        ' Gets the same principle id. Closing it reactivates this form, which reruns
        ' configurarForm.
        formulario = New frmSeleccionaPuntoInteres(Me.idPrincipioActual)
        formulario.ShowDialog()


    End Sub

    Private Sub btnNuevoPunto_Click(sender As Object, e As EventArgs) Handles btnNuevoPunto.Click
        Dim formulario As frmMantenedorDeficiencias
        formulario = New frmMantenedorDeficiencias
        formulario.ShowDialog()
        formulario.Close()
    End Sub

    Private Sub btnQuitarEvaluacion_Click(sender As Object, e As EventArgs) Handles btnQuitarEvaluacion.Click
        Dim idRelacion As Integer
        Dim controller As controllerAdminEvaluacionesPuntosInteres

        ' With no focused row the read returns Nothing, and CInt turns Nothing into 0.
        idRelacion = CInt(Me.GridView1.GetFocusedRowCellValue("Id"))
        ' An id of 0 from an unfocused grid still reaches quitarEvaluacion.
        controller = New controllerAdminEvaluacionesPuntosInteres(Me)
        controller.quitarEvaluacion(idRelacion)
    End Sub
End Class
