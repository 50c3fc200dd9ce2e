''' <summary>
''' Home window that opens the evaluation dialogs for principles and components 1 to 5, the general
''' evaluation, reports and deficiencies, and asks the controller to import, export or wipe the
''' database. The form and its controller share two pieces of state: the controller's frm reference,
''' set to this form before calls that need its controls, and idComponenteEditando, which picks the
''' component the refresh shows. Each button records its number and then opens a modal dialog; when
''' the dialog closes, Activated redraws the form with that number.
''' </summary>
Public Class frmHome
    ''' <summary>
    ''' One controller lives as long as the form, and every call on it goes through this field.
    ''' </summary>
    Public controller As New controllerFrmHome
    ''' <summary>
    ''' As an Integer field it starts at 0, so the first Activated covers all five components.
    ''' </summary>
    Public idComponenteEditando As Integer

    'INICIA EL FORMULARIO
    Private Sub frmHome_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Set before iniciaFormulario so the controller can reach this form's controls while it
        ' sets them up.
        controller.frm = Me
        controller.iniciaFormulario()
        Try
            ' CurrentDeployment throws when the program was not installed through ClickOnce, so
            ' the catch leaves the version box empty.
            TextEdit1.Text = System.Deployment.Application.ApplicationDeployment.CurrentDeployment.CurrentVersion.ToString
        Catch ex As Exception
            TextEdit1.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Activated runs again each time a modal dialog closes and focus returns here, so the buttons
    ''' and percentages are refreshed after every evaluation. It reads idComponenteEditando, which
    ''' is 0 (all five components) until a principle or component button is clicked, and again
    ''' after a wipe or an import.
    ''' </summary>
    Private Sub frmHome_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        controller.frm = Me
        controller.activarBotonesComponentes(idComponenteEditando)
        controller.mostrarEvaluacionCompletada()
        controller.porcentajeEvaluacionPrincipios(idComponenteEditando)
        controller.porcentajeEvaluacionComponentes(idComponenteEditando)
    End Sub

    'LLAMADA A EVALUACION PRINCIPIOS
    Private Sub btnprinci1_Click(sender As Object, e As EventArgs) Handles btnprinci1.Click
        ' Set before ShowDialog because Activated fires once the dialog closes and reads this
        ' value; clicking btnprinci3 makes that refresh work on component 3.
        idComponenteEditando = 1
        Dim frm As New frmEvaluacionGeneralPrincipios(1)
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub btnprinci2_Click(sender As Object, e As EventArgs) Handles btnprinci2.Click
        idComponenteEditando = 2
        Dim frm As New frmEvaluacionGeneralPrincipios(2)
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub btnprinci3_Click(sender As Object, e As EventArgs) Handles btnprinci3.Click
        idComponenteEditando = 3
        Dim frm As New frmEvaluacionGeneralPrincipios(3)
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub btnprinci4_Click(sender As Object, e As EventArgs) Handles btnprinci4.Click
        idComponenteEditando = 4
        Dim frm As New frmEvaluacionGeneralPrincipios(4)
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub btnprinci5_Click(sender As Object, e As EventArgs) Handles btnprinci5.Click
        idComponenteEditando = 5
        Dim frm As New frmEvaluacionGeneralPrincipios(5)
        frm.ShowDialog()
        frm.Close()
    End Sub

    'LLAMADA A EVALUACION COMPONENTES
    Private Sub btncompo1_Click(sender As Object, e As EventArgs) Handles btncompo1.Click
        idComponenteEditando = 1
        ' Same pattern as the principle buttons: the number is stored first, so the refresh after
        ' this dialog closes uses it.
        Dim frm As New frmEvaluacionGeneralComponentes(1)
        frm.ShowDialog()
    End Sub

    Private Sub btncompo2_Click(sender As Object, e As EventArgs) Handles btncompo2.Click
        idComponenteEditando = 2
        Dim frm As New frmEvaluacionGeneralComponentes(2)
        frm.ShowDialog()
    End Sub
    Private Sub btncompo3_Click(sender As Object, e As EventArgs) Handles btncompo3.Click
        idComponenteEditando = 3
        Dim frm As New frmEvaluacionGeneralComponentes(3)
        frm.ShowDialog()
    End Sub
    Private Sub btncompo4_Click(sender As Object, e As EventArgs) Handles btncompo4.Click
        idComponenteEditando = 4
        Dim frm As New frmEvaluacionGeneralComponentes(4)
        frm.ShowDialog()
    End Sub
    Private Sub btncompo5_Click(sender As Object, e As EventArgs) Handles btncompo5.Click
        idComponenteEditando = 5
        Dim frm As New frmEvaluacionGeneralComponentes(5)
        frm.ShowDialog()
    End Sub

    Private Sub btnDeficiencias_Click(sender As Object, e As EventArgs) Handles btnDeficiencias.Click
        ' Uses the Visual Basic default instance of the form, so every click reopens the same form
        ' object; idComponenteEditando keeps its last value.
        frmAdminDeficiencias.ShowDialog()
    End Sub

    'LLAMADA A EVALUACION GENERAL 
    Private Sub btnEvaluacion_Click(sender As Object, e As EventArgs) Handles btnEvaluacion.Click
        ' Leaves idComponenteEditando unchanged, so the refresh after this dialog closes uses
        ' whichever component was last chosen.
        Dim frm As New frmEvaluacionGeneral()
        frm.ShowDialog()
        frm.Close()
    End Sub
    Private Sub barReportes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barReportes.ItemClick
        Dim formReportes As New frmReportes
        formReportes.ShowDialog()

    End Sub

    ' IMPORTAR BASE DE DATOS
    Private Sub barImportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barImportar.ItemClick
        ' Reset before importing so the next refresh covers all five components.
        idComponenteEditando = 0
        controller.importarBase()
    End Sub

    ' EXPORTAR BASE DE DATOS
    Private Sub barExportar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barExportar.ItemClick
        ' Does not reset idComponenteEditando, so the current refresh scope stays as it was.
        controller.exportarBase()
    End Sub

    ' BORRAR BASE DE DATOS
    Private Sub barBorrar_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBorrar.ItemClick
        idComponenteEditando = 0
        ' frm is reassigned before the wipe so the controller works against this form.
        controller.frm = Me
        controller.borrarBase()
    End Sub

    ' ACERCA DE NOSOTROS
    Private Sub barAcerca_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barAcerca.ItemClick
        Dim about As New frmAcercaDe
        about.ShowDialog()
    End Sub

    ' MANUAL 
    Private Sub barManual_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles barManual.ItemClick
        Try
            ' Opens the manual in the default browser; any exception is discarded, so a failed
            ' launch leaves the form as it was.
            System.Diagnostics.Process.Start("http://www.ayuda.example/manual/")
        Catch ex As Exception
        End Try
    End Sub
End Class
