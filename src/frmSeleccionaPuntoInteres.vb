''' <summary>
''' Lists the entries for the idPrincipio given at construction. On the button or a grid
''' double-click, it passes the focused row's Id to the controller and reloads the list.
''' </summary>
Public Class frmSeleccionaPuntoInteres
    Private controller As controllerSeleccionaPuntoInteres
    Private idPrincipio As Integer

    Public Sub New(ByVal idPrincipio As Integer)
        InitializeComponent()
        Me.idPrincipio = idPrincipio
        controller = New controllerSeleccionaPuntoInteres(Me)
    End Sub

    Private Sub frmSeleccionaPuntoInteres_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        controller.cargarListaPuntosInteres(idPrincipio)
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click, GridControl1.DoubleClick
        ' Without rows there is no focused Id to read.
        If GridView1.RowCount = 0 Then Exit Sub
        controller.agregarEvaluacionPuntoInteres(idPrincipio, CInt(GridView1.GetFocusedRowCellValue("Id")))
        controller.cargarListaPuntosInteres(idPrincipio)
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
