''' <summary>
''' Lets the user pick an institution through three dependent combo boxes, with a
''' controllerSeleccionInstitucion doing all the data work. The controller is built on Load with
''' this form and the EvaluacionGeneral passed in. Choosing a ministerio calls muestraServicios, and
''' choosing a servicio calls muestraSubServicios, so the lists fill in that order. SimpleButton1
''' calls seleccionaInstitucion, and every handler first points controller.formulario back at this
''' form.
''' </summary>
Public Class frmSeleccionInstitucion
    Dim controller As controllerSeleccionInstitucion
    Dim evalua As EvaluacionGeneral
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub
    Public Sub New(evaluaciongral As EvaluacionGeneral)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()
        ' Kept only so Load can hand it to the controller; the parameterless constructor leaves it
        ' Nothing.
        Me.evalua = evaluaciongral


        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    Private Sub frmSeleccionInstitucion_Load(sender As Object, e As EventArgs) Handles Me.Load
        controller = New controllerSeleccionInstitucion(Me, evalua)
        controller.iniciaFormulario()
        ' Hiding the text editor makes the three combos pick-only, so users cannot type values
        ' that are not in the lists.
        cbMinisterio.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        cbServicio.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        cbSubServicio.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
    End Sub

    Private Sub cbMinisterio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMinisterio.SelectedIndexChanged
        controller.formulario = Me
        controller.muestraServicios()
    End Sub

    Private Sub cbServicio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbServicio.SelectedIndexChanged
        controller.formulario = Me
        controller.muestraSubServicios()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        controller.formulario = Me
        controller.seleccionaInstitucion()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, including Cancel's Me.Close, so controller.cerrarExcel is always called
    ''' when the form goes away.
    ''' </summary>
    Private Sub frmSeleccionInstitucion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        controller.cerrarExcel()
    End Sub
End Class
