''' <summary>
''' Connects this form's events to one controllerAgregarPuntoInteres instance, which gets the form
''' through frm on load. Choices cascade: changing the component reloads the principle combo, and
''' changing the principle reloads the points-of-interest grid. Editing the point or description
''' text re-checks whether Add and Delete are allowed.
''' </summary>
Public Class frmMantenedorDeficiencias
    Dim controller As New controllerAgregarPuntoInteres
    Private Sub frmMantenedorDeficiencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The controller works on this form's controls through frm, so this assignment must come
        ' before the other controller calls.
        controller.frm = Me
        controller.ComboComponente()
        controller.bloquearAgregar()
        ' Delete starts disabled; the text-edit handlers call bloquearEliminar to check it again.
        btnEliminar.Enabled = False
    End Sub

    Private Sub lookComponente_EditValueChanged(sender As Object, e As EventArgs) Handles lookComponente.EditValueChanged
        controller.ComboPrincipio()
    End Sub

    Private Sub lookPrincipio_EditValueChanged(sender As Object, e As EventArgs) Handles lookPrincipio.EditValueChanged
        controller.GrillaPuntosInteres()
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        controller.AgregarPuntoInterés()
        ' Reloads the grid after the insert so it shows the current points.
        controller.GrillaPuntosInteres()
    End Sub

    Private Sub txtPunto_EditValueChanged(sender As Object, e As EventArgs) Handles txtPunto.EditValueChanged
        controller.bloquearAgregar()
        controller.bloquearEliminar()
    End Sub

    Private Sub txtDescripcion_EditValueChanged(sender As Object, e As EventArgs) Handles txtDescripcion.EditValueChanged
        controller.bloquearAgregar()
        controller.bloquearEliminar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        controller.EliminarPuntoInteres()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub
End Class
