''' <summary>
''' Edits the evaluation of one component and hands all data work to a
''' controllerEvaluacionComponente, which works on this form's controls through its frm field. The
''' component type passed to the constructor is kept until Load. At Load the controller sets up the
''' form with that type, then fills the deficiencies grid, loads the evaluation and checks the user
''' criterion, in that order. Changing either the Presente or the Funcion combo reruns
''' PresentFuncionamiento, then recalculates the evaluation and rechecks the criterion. The save
''' buttons call guardarEdicion, and a double-click on either grid goes to DetalleComponente1 or
''' DetalleComponente2.
''' </summary>
Public Class frmEvaluacionGeneralComponentes
    Public controller As New controllerEvaluacionComponente
    Dim tipoComponente As Integer

    Public Sub New(ByVal tipo As Integer)
        InitializeComponent()
        tipoComponente = tipo
    End Sub
    Private Sub frmEvaluacionGeneralComponentes_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The controller is given this form before any of its methods run, and most handlers
        ' reassign it before calling in.
        controller.frm = Me
        controller.iniciaFormulario(tipoComponente)
        controller.grillaDeficiencias()
        controller.cargarEvaluacion()
        controller.verificarCriterioUsuario()

        LayoutControlItem14.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

        ' DisableTextEditor limits both combos to picking listed values, with no free typing.
        cbFuncion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        cbPresente.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    End Sub
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub lookPrincipio_EditValueChanged(sender As Object, e As EventArgs)
        controller.frm = Me
        controller.grillaDeficiencias()
        controller.calcularEvaluacion()
        controller.cargarEvaluacion()
        controller.verificarCriterioUsuario()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        controller.frm = Me
        controller.guardarEdicion()
    End Sub

    Private Sub cbPresente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbPresente.SelectedIndexChanged
        controller.frm = Me
        controller.PresentFuncionamiento()
        controller.calcularEvaluacion()
        controller.verificarCriterioUsuario()
    End Sub

    Private Sub cbFuncion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFuncion.SelectedIndexChanged
        controller.frm = Me
        controller.PresentFuncionamiento()
        controller.calcularEvaluacion()
        controller.verificarCriterioUsuario()
    End Sub

    Private Sub GridPrincipios_DoubleClick(sender As Object, e As EventArgs) Handles GridPrincipios.DoubleClick
        controller.DetalleComponente1()
    End Sub

    Private Sub GridDeficiencias_DoubleClick(sender As Object, e As EventArgs) Handles GridDeficiencias.DoubleClick
        controller.DetalleComponente2()
    End Sub

    Private Sub btnEditar_Click(sender As Object, e As EventArgs)
        controller.frm = Me
        controller.guardarEdicion()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Fills the three explanation fields with numbered random text, sets Presente to "SI",
        ' picks a random Funcion level and then saves.
        Dim objRandom As New Random(Now.Millisecond)

        txtExplicacion.Text = "Explicación N° " & objRandom.Next
        txtExplicacionPresente.Text = "Explicación Presente N° " & objRandom.Next
        txtExplicacionFuncionamiento.Text = "Explicación Funcionamiento N° " & objRandom.Next
        cbPresente.SelectedItem = "SI"
        Randomize()
        ' Rnd returns a value in [0, 1), so this yields 1 to 4; for example, Rnd 0.6 gives
        ' Int(3.4) = 3, which selects "Medio".
        Dim indiceFuncion As Integer = Int(4 * Rnd() + 1)
        Dim funcionAleatoria As String = ""
        Select Case indiceFuncion
            Case 1
                funcionAleatoria = "NO"
            Case 2
                funcionAleatoria = "Bajo"
            Case 3
                funcionAleatoria = "Medio"
            Case 4
                funcionAleatoria = "Alto"
        End Select
        cbFuncion.SelectedItem = funcionAleatoria
        controller.guardarEdicion()
    End Sub

    Private Sub GridPrincipios_Click(sender As Object, e As EventArgs) Handles GridPrincipios.Click

    End Sub
End Class
