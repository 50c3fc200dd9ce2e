''' <summary>
''' Offers two reports through controllerFrmReportes. The full one runs on BackgroundWorker1 with
''' its progress shown in ProgressBar1, and only after evaluaInstitucion passes and a file is
''' chosen. Its tile stays disabled until the worker completes, so no second run can be clicked
''' while one is busy. The other tile calls exportarBase directly on the UI thread.
''' </summary>
Public Class frmReportes
    Public controller As New controllerFrmReportes

    Private Sub frmReportes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        controller.frm = Me
        controller.iniciaFormulario()
        controller.habilitarBotonReporteZALVINOR()
    End Sub

    Private Sub tileReporteCompleto_Click(sender As Object, e As EventArgs) Handles tileReporteCompleto.Click
        If Not controller.evaluaInstitucion() Then Exit Sub
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        tileReporteCompleto.Enabled = False
        ProgressBar1.Value = 0
        BackgroundWorker1.RunWorkerAsync(SaveFileDialog1.FileName)
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs off the UI thread; the controller gets the worker, so it can report progress, and
        ' the file name passed to RunWorkerAsync.
        controller.generarReporteExcelCompleto(BackgroundWorker1, e, CStr(e.Argument))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Clamped to 0 to 100 because a value outside the bar's range throws; for example, 130
        ' shows as 100 and -5 as 0.
        ProgressBar1.Value = Math.Max(0, Math.Min(100, e.ProgressPercentage))
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' RunWorkerCompleted is raised whether the work finished, failed or was cancelled, so the
        ' tile always comes back.
        tileReporteCompleto.Enabled = True
    End Sub

    Private Sub tileReporteZALVINOR_Click(sender As Object, e As EventArgs) Handles tileReporteZALVINOR.Click
        controller.exportarBase()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub
End Class
