''' <summary>
''' Routes the evaluation screen to controllerEvaluacionGeneral: on load it sets the six combos'
''' edit style, hands the controller this form, then calls TraeDatos, ColoresNivelesMadurez and
''' evaluaEditaTexto in that order. Each of cbFunciona and cbEfectivo runs its own controller step
''' before calcularEvaluacion, so the recalculation comes after that step, while cbFuncionamiento
''' only recalculates.
''' </summary>
Public Class frmEvaluacionGeneral
    Public controller As New controllerEvaluacionGeneral

    Private Sub frmEvaluacionGeneral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With typing disabled, the combos only take their listed items.
        For Each cb As DevExpress.XtraEditors.ComboBoxEdit In {cbOperaciones, cbInformacion, cbCumplimiento, cbFunciona, cbEfectivo, cbFuncionamiento}
            cb.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Next
        ' Set before the first controller call below.
        controller.frm = Me
        controller.TraeDatos()
        controller.ColoresNivelesMadurez()
        controller.evaluaEditaTexto()
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        controller.buscarInstitucion()
    End Sub

    Private Sub cbFunciona_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFunciona.SelectedIndexChanged
        controller.PresentFuncionamiento()
        controller.calcularEvaluacion()
    End Sub

    Private Sub cbEfectivo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbEfectivo.SelectedIndexChanged
        controller.efectFuncionamiento()
        controller.calcularEvaluacion()
    End Sub

    Private Sub cbFuncionamiento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFuncionamiento.SelectedIndexChanged
        controller.calcularEvaluacion()
    End Sub

    ''' <summary>
    ''' Runs both when txtFundamento gains focus and when it loses it, so the controller
    ''' re-evaluates the edit state each time.
    ''' </summary>
    Private Sub txtFundamento_EnterLeave(sender As Object, e As EventArgs) Handles txtFundamento.Enter, txtFundamento.Leave
        controller.evaluaEditaTexto()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        controller.guardarEdicion()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
