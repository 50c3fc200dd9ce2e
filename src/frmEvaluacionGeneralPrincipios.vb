' A form for evaluating the principles of one internal-control component, handing all data work to
' a shared controller. The constructor maps the component id to a display name. Load hands the
' form to the controller and configures it. Picking a principle, or changing either combo, runs a
' fixed sequence of controller calls. Most handlers that call the controller first set
' controller.frm to Me, so the controller acts on this form.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Public Class frmEvaluacionGeneralPrincipios
    ''' <summary>
    ''' One controller per form instance; the handlers below rely on its frm pointing back here.
    ''' </summary>
    Public controller As ControllerPrincipiosParametrizado = New ControllerPrincipiosParametrizado
    Public idComponente As Integer
    Dim nombreComponente As String
    ''' <summary>
    ''' The Object argument is converted implicitly on assignment to the Integer idComponente.
    ''' </summary>
    Public Sub New(ByVal idComponenteActual As Object)
        InitializeComponent()
        idComponente = idComponenteActual
        ' Ids outside 1–5 leave nombreComponente as Nothing, which & treats as empty, so the title
        ' just gains a trailing space; id 3 appends " Actividades de Control".
        Select Case idComponente ' Se Consulta el Nombre del Componente
            Case 1
                nombreComponente = "Entorno de Control"
            Case 2
                nombreComponente = "Evaluación de Riesgos"
            Case 3
                nombreComponente = "Actividades de Control"
            Case 4
                nombreComponente = "Información y Comunicación"
            Case 5
                nombreComponente = "Actividades de Supervisión"
        End Select
        Me.Text = Me.Text & " " & nombreComponente
        lblComponente.Text = lblComponente.Text & " " & nombreComponente
        ' Message labels start blank until the controller's checks run.
        lblMensajePuntosSinEvaluar.Text = ""
        lblMensajeCriterioUsuario1.Text = ""
        lblMensajeCriterioUsuario2.Text = ""
    End Sub
    Private Sub frmEvaluacionGeneralPrincipios_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated also fires when a modal child such as the evaluations dialog closes, so grids
        ' and the criterion check refresh on return.
        controller.frm = Me
        controller.actualizarGrillas()
        controller.verificarCriterioUsuario()
    End Sub
    Private Sub frmEvaluacionGeneralPrincipios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        controller.frm = Me
        controller.configurarForm(idComponente)
        ' Both combos become pick-only, so their values always come from the list.
        cmbFuncionamiento.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
        cmbPresente.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
    End Sub
    Private Sub lookPrincipio_EditValueChanged(sender As Object, e As EventArgs) Handles lookPrincipio.EditValueChanged
        controller.actualizarGrillas()  ' Se actualizan las grillas
        ' Grids are refreshed before any saved evaluation is loaded into them.
        controller.cargarEvaluacion() ' Si existe una evaluacion de ese principio esta se carga
        controller.EncontrarNivelesVacios()
        ' Enabled only after a principle is chosen, since the button handler converts
        ' lookPrincipio.EditValue with CInt.
        btnModificarListaEvaluaciones.Enabled = True
    End Sub
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        controller.GuardarEvaluacion()
    End Sub
    Private Sub grillaPuntosInteres_DoubleClick(sender As Object, e As EventArgs) Handles grillaPuntosInteres.DoubleClick
        controller.verEvaluacionPrincipio()
    End Sub
    ''' <summary>
    ''' The same three steps run in the same order for either combo.
    ''' </summary>
    Private Sub cmbPresente_EditValueChanged(sender As Object, e As EventArgs) Handles cmbPresente.EditValueChanged
        controller.InteraccionPresenteFuncionando()
        controller.calcularEvaluacion()
        controller.verificarCriterioUsuario()
    End Sub
    Private Sub cmbFuncionamiento_EditValueChanged(sender As Object, e As EventArgs) Handles cmbFuncionamiento.EditValueChanged
        controller.InteraccionPresenteFuncionando()
        controller.calcularEvaluacion()
        controller.verificarCriterioUsuario()
    End Sub
    Private Sub btnModificarListaEvaluaciones_Click(sender As Object, e As EventArgs) Handles btnModificarListaEvaluaciones.Click
        Dim fAdminEvaluaciones As frmAdminEvaluacionesPuntosInteres = New frmAdminEvaluacionesPuntosInteres(CInt(lookPrincipio.EditValue))
        fAdminEvaluaciones.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        fAdminEvaluaciones.Dispose()
    End Sub
    Private Sub grillaDeficiencia_DoubleClick(sender As Object, e As EventArgs) Handles grillaDeficiencia.DoubleClick
        controller.frm = Me
        controller.verDeficienciaSeleccionada()
    End Sub
End Class
