''' <summary>
''' Shows a grid and filter lookups that controllerFrmAdminDeficiencias fills and searches, and
''' routes every event to it after handing it this form through frm on load. The three lookups
''' filter only outside the cargando windows that Recargar and btnLimpiar open, while cbbGrave
''' filters on each committed choice. Adding opens frmAddDeficiencias modally and then reloads the
''' grid and the lookups. Viewing a row refreshes only the grid, so the lookups keep their current
''' values.
''' </summary>
Public Class frmAdminDeficiencias
    Public controller As New controllerFrmAdminDeficiencias
    ' True while the code fills or clears the filter lookups, so their changes apply no filter.
    Private cargando As Boolean

    Private Sub frmAdminDeficiencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Assigned before Recargar so that the first controller call already runs with this form
        ' set.
        controller.frm = Me
        Recargar()
    End Sub

    ''' <summary>
    ''' Fills the grid before the lookups, and runs on load and again after the add dialog closes.
    ''' </summary>
    Private Sub Recargar()
        cargando = True
        controller.LlenaGrillaDeficiencia()
        controller.LlenarCombos()
        cargando = False
    End Sub

    Private Sub cbbComponente_EditValueChanged(sender As Object, e As EventArgs) Handles cbbComponente.EditValueChanged
        If Not cargando Then controller.BuscaComponente()
    End Sub

    Private Sub cbbPrincipio_EditValueChanged(sender As Object, e As EventArgs) Handles cbbPrincipio.EditValueChanged
        If Not cargando Then controller.BuscaPrincipio()
    End Sub

    Private Sub cbbInteres_EditValueChanged(sender As Object, e As EventArgs) Handles cbbInteres.EditValueChanged
        If Not cargando Then controller.BuscaInteres()
    End Sub

    ' SelectionChangeCommitted is raised only by the user's choice, not when the code sets the list.
    Private Sub cbbGrave_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cbbGrave.SelectionChangeCommitted
        controller.BuscaGravedad()
    End Sub

    Private Sub btnLimpiar_Click(sender As Object, e As EventArgs) Handles btnLimpiar.Click
        cargando = True
        controller.LimpiarFiltro()
        cargando = False
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Dim frm As New frmAddDeficiencias
        frm.ShowDialog()
        ' ShowDialog blocks until the dialog is gone, so this reload runs only after it closes,
        ' whatever its result.
        Recargar()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        ' With no rows there is nothing focused to act on, so the controller is not called.
        If GridView1.RowCount = 0 Then Exit Sub
        controller.EliminarDeficiencia()
    End Sub

    Private Sub btnVer_Click(sender As Object, e As EventArgs) Handles btnVer.Click, grdDeficiencia.DoubleClick
        If GridView1.RowCount = 0 Then Exit Sub
        controller.detalleDeficiencia()
        controller.LlenaGrillaDeficiencia()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
