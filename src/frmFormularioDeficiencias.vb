Public Class frmFormularioDeficiencias

    ''Contralador del formulario.
    Public controller As controllerFrmFormularioDeficiencias

    ''Deficiencia que se va a trabajar.
    Private idDeficiencia As Integer

    '; Constructor de la clase
    Public Sub New(idDeficienciaSeleccionado As Integer)
        '; El diseñador de Windows Forms requiere la siguiente llamada.
        InitializeComponent()

        idDeficiencia = idDeficienciaSeleccionado

    End Sub

    Private Sub frmFormularioDeficiencias_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Created on Load, so controller stays Nothing until the form is shown.
        controller = New controllerFrmFormularioDeficiencias(idDeficiencia)
        controller.frm = Me
        controller.iniciaFormulario()

        ' Blocks typing, so only the "SI" or "NO" items can be chosen.
        cbGrave.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor


    End Sub

    '; Boton Cerrar Ventana.
    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        Me.Close()

    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        ' Points the controller at this form again before saving.
        controller.frm = Me
        controller.ActualizarDeficiencia()

    End Sub


End Class
