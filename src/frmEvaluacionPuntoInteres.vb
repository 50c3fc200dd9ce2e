''' <summary>
''' A form that hands its work to a ControllerEvaluacionPuntoInteres. On Load it creates the
''' controller, gives it a reference back to the form, and has it fill the form for the id given to
''' the constructor. Editing either combo box makes the controller run
''' InteraccionPresenteFuncionando and then recompute the evaluation, and saving is also left to the
''' controller.
''' </summary>
Public Class frmEvaluacionPuntoInteres

    Private controller As ControllerEvaluacionPuntoInteres
    ''' <summary>
    ''' Holds the constructor argument until Load passes it to cargarDatosForm.
    ''' </summary>
    Private idEvaluacionPuntoInteresActual As Integer

    Private Sub frmEvaluacionPuntoInteres_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
    End Sub

    Public Sub New(idPuntoInteres As Integer)
        InitializeComponent()
        idEvaluacionPuntoInteresActual = idPuntoInteres
    End Sub

    Private Sub frmEvaluacionPuntoInteres_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The controller stays Nothing until Load runs, so the button and combo handlers depend on
        ' Load having run first.
        controller = New ControllerEvaluacionPuntoInteres
        controller.frm = Me
        Call controller.cargarDatosForm(idEvaluacionPuntoInteresActual)
        ' With the text editor disabled, values in both combos can only be picked from their
        ' lists, not typed.
        cmbFuncionamiento.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cmbPresente.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Call controller.guardarEvaluacionPuntoInteres()
    End Sub

    Private Sub cmbPresente_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPresente.EditValueChanged
        ' Both combo handlers make the same two calls in this order.
        Call controller.InteraccionPresenteFuncionando()
        Call controller.calcularEvaluacion()
    End Sub

    Private Sub cmbFuncionamiento_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFuncionamiento.EditValueChanged
        Call controller.InteraccionPresenteFuncionando()
        Call controller.calcularEvaluacion()
    End Sub
End Class
