' Controls the reports window. It sets the window frame and icon, runs the complete report through
' Reportes, exports an encrypted copy of the database, and enables the special report tile from
' how many of components 1–3 are evaluated. frm must be set through the property before
' iniciaFormulario or habilitarBotonReporteZALVINOR runs. evaluaInstitucion reads a fresh
' EvaluacionGeneral to confirm that an institution is recorded.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Alerter

Public Class controllerFrmReportes
    Private frmValue As frmReportes
    Public Property frm As frmReportes
        Get
            Return frmValue
        End Get
        Set(value As frmReportes)
            frmValue = value
        End Set
    End Property

    Public Sub New()
    End Sub

    Public Sub iniciaFormulario()
        Dim resources As System.ComponentModel.ComponentResourceManager
        ' Reads the icon from frmEvaluacionGeneral's resources, so this window shows the same icon
        ' as that form.
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmEvaluacionGeneral))
        With frm
            .FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            .MaximizeBox = False
            .Icon = (CType(resources.GetObject("$this.Icon"), System.Drawing.Icon))
            .StartPosition = Windows.Forms.FormStartPosition.CenterScreen
        End With
    End Sub
    ''' <summary>
    ''' Passes the BackgroundWorker and destination path to Reportes.generarReporte. Its Boolean
    ''' result chooses the success or failure message.
    ''' </summary>
    Public Sub generarReporteExcelCompleto(worker As System.ComponentModel.BackgroundWorker,
                                          e As System.ComponentModel.DoWorkEventArgs, nombreArchivoDestino As String)

        Dim reporte As New Reportes(Reportes.TIPO_REPORTE.Completo)
        If reporte.generarReporte(worker, nombreArchivoDestino) Then
            MsgBox("El reporte fue generado correctamente", MsgBoxStyle.Information)
        Else
            MsgBox("No fué posible generar el reporte. Vuelva a intentarlo.", MsgBoxStyle.Critical)
        End If


    End Sub

    ''' <summary>
    ''' AdministracionBD.copiaTMPArchivoBase runs before the dialog opens, and the encryption source
    ''' is COSO3DBTemp.db under GLOBALES.RUTA_BASE. The last argument is the chosen name with
    ''' .cryptsl appended, so choosing respaldo gives respaldo.cryptsl. Cancelling the dialog
    ''' encrypts nothing.
    ''' </summary>
    Public Sub exportarBase()
        Dim SaveDialogo As New SaveFileDialog
        Dim nombreArchivoDestino As String
        Dim nombreArchivoOrigen As String = GLOBALES.RUTA_BASE & "\COSO3DBTemp.db"

        AdministracionBD.copiaTMPArchivoBase(GLOBALES.RUTA_BASE)
        seteoDialogoGuardado(SaveDialogo)
        If SaveDialogo.ShowDialog = DialogResult.OK Then
            nombreArchivoDestino = SaveDialogo.FileName
            encriptador.encriptarArchivo(nombreArchivoOrigen, True, "ENCRYPTION_PASSWORD_PLACEHOLDER", ".cryptsl", nombreArchivoDestino & ".cryptsl")
            MsgBox("El reporte fué generado correctamente. El reporte debe ser enviado al ZALVINOR.", MsgBoxStyle.Information, "Información")
        End If

    End Sub
    Private Sub seteoDialogoGuardado(ByVal saveDialogo As System.Windows.Forms.SaveFileDialog)
        With saveDialogo
            .Title = "Seleccione ubicación del archivo de respaldo"
            .RestoreDirectory = True
            .Filter = "Archivo (*.*)|*.*"
        End With

    End Sub
    ''' <summary>
    ''' Limits the open dialog to .coso and .cryptsl files; .cryptsl is the extension exportarBase
    ''' writes.
    ''' </summary>
    Private Sub seteoDialogoAbrir(ByVal openDialogo As System.Windows.Forms.OpenFileDialog)
        With openDialogo
            .Title = "Seleccione archivo para Importar"
            .RestoreDirectory = True
            .Filter = "Archivo Encriptado |*.coso;*.cryptsl"
            .FilterIndex = 1
        End With
    End Sub

    ''' <summary>
    ''' Counts components with id 1, 2 or 3 whose maturity is not "Sin Evaluar". The tile is enabled
    ''' only when the count is exactly 3; otherwise the message bar explains the requirement.
    ''' Example: components 1 and 3 evaluated with 2 still "Sin Evaluar" gives 2, so the tile stays
    ''' disabled.
    ''' </summary>
    Public Sub habilitarBotonReporteZALVINOR()

        Dim evaluaGeneral As New EvaluacionGeneral
        Dim cantEvaluados As Integer = 0
        evaluaGeneral.seleccionaEvaluacionesComponentes()
        For Each componente As EvaluacionComponentes In evaluaGeneral.evaluaComponentes
            If componente.idComponente = 1 And componente.madurezComponente <> "Sin Evaluar" Then
                cantEvaluados = cantEvaluados + 1
            End If
            If componente.idComponente = 2 And componente.madurezComponente <> "Sin Evaluar" Then
                cantEvaluados = cantEvaluados + 1
            End If
            If componente.idComponente = 3 And componente.madurezComponente <> "Sin Evaluar" Then
                cantEvaluados = cantEvaluados + 1
            End If
        Next
        If cantEvaluados = 3 Then
            frm.tileReporteZALVINOR.Enabled = True
            frm.barMensaje.Caption = ""
            frm.barMensaje.Visibility = BarItemVisibility.Never
        Else
            frm.tileReporteZALVINOR.Enabled = False
            frm.barMensaje.Caption = "Para generar Reporte para el ZALVINOR debe evaluar al menos los Componentes 'Entorno de Control', 'Evaluación de Riesgos' y 'Actividades de Control'"
            frm.barMensaje.Visibility = BarItemVisibility.Always
        End If
    End Sub
    ''' <summary>
    ''' Returns False with a message only when both subServicio and servicio are empty; either one
    ''' being set is enough.
    ''' </summary>
    Public Function evaluaInstitucion() As Boolean
        Dim evaluaGral As New EvaluacionGeneral
        evaluaGral.seleccionaEvaluacion()
        If evaluaGral.subServicio = "" Then
            If evaluaGral.servicio = "" Then
                MsgBox("Debe ingresar la Institución desde la pantalla de 'Evaluación General'", MsgBoxStyle.Critical,
                       "Falta Ingresar Institución")
                Return False
            End If
        End If
        Return True
    End Function

End Class
