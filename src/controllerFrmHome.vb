' Drives the home form. On construction it checks the database version and, when the stored one is
' older, copies the base and replaces its files. After that, the form calls its methods to label,
' enable and decorate the five component and principle buttons from Componente and
' EvaluacionGeneral queries. Import and export move the database in and out as encrypted .coso
' files: export first writes a temporary copy, and import offers an export before overwriting. The
' frm field must be set before any method that touches the form, because the constructor doesn't
' use it.
Imports System.Threading
Imports DevExpress.XtraEditors

Public Class controllerFrmHome

    ''' <summary>
    ''' Set by the caller after construction; every method that updates controls reaches them
    ''' through it.
    ''' </summary>
    Public frm As frmHome
    ''' <summary>
    ''' Starts False on each new instance and is set True once the version check finishes, in both
    ''' branches.
    ''' </summary>
    Private flagOk As Boolean

    Public Sub New()
        ' The version check runs in the constructor, so creating the controller may copy and
        ' replace database files before any form is shown.
        ControlaVersionBASE()
    End Sub

    Private Sub ControlaVersionBASE()

        Dim accesoDatos As New AccesoDatos
        Dim versionBD As Integer
        Dim versionNueva As Integer

        ' sale de la función si ya sonrealizados todos los cambios para la version Base de esta aplicación.
        If flagOk = True Then
            Exit Sub
        End If


        Dim copiaBase As CopiaBase
        versionBD = accesoDatos.obtieneVersionBase
        versionNueva = accesoDatos.obtieneVersionBaseNueva

        ' si la bases de datos es anterior, la actualizamos.
        If versionBD < versionNueva Then

            copiaBase = New CopiaBase
            ' The full copy runs before the base files are replaced, so it works on the files as
            ' they were before replacement.
            copiaBase.CopiarBaseCompleta()

            'IMPORTANTE: actualiza los archivos de bases. 
            AdministracionBD.reemplazaArchivoBase()
            AdministracionBD.reemplazaArchivoTMPBase()


            flagOk = True

        Else
            flagOk = True
        End If

    End Sub

    Public Sub iniciaFormulario()

        With frm
            ' The window title and the About bar caption both take the program name from GLOBALES;
            ' the caption keeps its designer text and appends the name.
            .Text = GLOBALES.NOMBRE_PROGRAMA
            .barAcerca.Caption = .barAcerca.Caption & " " & GLOBALES.NOMBRE_PROGRAMA
        End With

    End Sub

    ''' <summary>
    ''' idComponente 0, the default, refreshes all five buttons and 1 to 5 refresh one. Any other
    ''' value still runs the completion query but changes no button. A component button is enabled
    ''' only when all its principles are evaluated; for example, tieneTodosLosPrincipiosEvaluados(3)
    ''' returning True enables btncompo3.
    ''' </summary>
    Public Sub activarBotonesComponentes(Optional ByVal idComponente = 0)

        Dim todosEvaluados As Boolean

        If idComponente = 0 Then
            ' setea todos los botones
            frm.btncompo1.Enabled = Componente.tieneTodosLosPrincipiosEvaluados(1)
            frm.btncompo2.Enabled = Componente.tieneTodosLosPrincipiosEvaluados(2)
            frm.btncompo3.Enabled = Componente.tieneTodosLosPrincipiosEvaluados(3)
            frm.btncompo4.Enabled = Componente.tieneTodosLosPrincipiosEvaluados(4)
            frm.btncompo5.Enabled = Componente.tieneTodosLosPrincipiosEvaluados(5)

        Else

            ' setea el boton recibido
            todosEvaluados = Componente.tieneTodosLosPrincipiosEvaluados(idComponente)

            Select Case idComponente
                Case 1
                    frm.btncompo1.Enabled = todosEvaluados
                Case 2
                    frm.btncompo2.Enabled = todosEvaluados
                Case 3
                    frm.btncompo3.Enabled = todosEvaluados
                Case 4
                    frm.btncompo4.Enabled = todosEvaluados
                Case 5
                    frm.btncompo5.Enabled = todosEvaluados
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Same dispatch as activarBotonesComponentes: 0 relabels all five principle buttons, 1 to 5
    ''' relabel one, and other values change nothing. Each label is a fixed padded title followed by
    ''' the rounded percentage, such as 43%.
    ''' </summary>
    Public Sub porcentajeEvaluacionPrincipios(Optional ByVal idComponente As Integer = 0)

        If idComponente = 0 Then

            frm.btnprinci1.Text = "      Entorno de Control                  - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(1)
            frm.btnprinci2.Text = "      Evaluación de Riesgos             - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(2)
            frm.btnprinci3.Text = "      Actividades de Control            - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(3)
            frm.btnprinci4.Text = "      Información y Comunicación   - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(4)
            frm.btnprinci5.Text = "      Actividades de Supervisión     - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(5)

        Else
            Select Case idComponente
                Case 1
                    frm.btnprinci1.Text = "      Entorno de Control                  - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(1)
                Case 2
                    frm.btnprinci2.Text = "      Evaluación de Riesgos             - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(2)
                Case 3
                    frm.btnprinci3.Text = "      Actividades de Control            - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(3)
                Case 4
                    frm.btnprinci4.Text = "      Información y Comunicación   - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(4)
                Case 5
                    frm.btnprinci5.Text = "      Actividades de Supervisión     - Avance de la Evaluación:   " + Componente.porcentajeEvaluacionPrincipios(5)

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Same dispatch for the component buttons, but the suffix comes from
    ''' porcentajeComponenteEvaluado, so it reads only 0% or 100%.
    ''' </summary>
    Public Sub porcentajeEvaluacionComponentes(Optional ByVal idComponente As Integer = 0)

        If idComponente = 0 Then

            frm.btncompo1.Text = "      Entorno de Control                  - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(1)
            frm.btncompo2.Text = "      Evaluación de Riesgos             - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(2)
            frm.btncompo3.Text = "      Actividades de Control            - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(3)
            frm.btncompo4.Text = "      Información y Comunicación   - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(4)
            frm.btncompo5.Text = "      Actividades de Supervisión     - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(5)
        Else
            Select Case idComponente
                Case 1
                    frm.btncompo1.Text = "      Entorno de Control                  - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(1)
                Case 2
                    frm.btncompo2.Text = "      Evaluación de Riesgos             - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(2)
                Case 3
                    frm.btncompo3.Text = "      Actividades de Control            - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(3)
                Case 4
                    frm.btncompo4.Text = "      Información y Comunicación   - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(4)
                Case 5
                    frm.btncompo5.Text = "      Actividades de Supervisión     - Avance de la Evaluación:   " + Componente.porcentajeComponenteEvaluado(5)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' For the four known levels, sets the picture and a tooltip reading "Nivel de Madurez" plus
    ''' the level, from red for INEXISTENTE to green for AVANZADO; any other text leaves the picture
    ''' and tooltip unchanged.
    ''' </summary>
    Private Sub muestraEvaluacion(ByVal cuadro As PictureEdit, ByVal nivelEvaluado As String)

        Dim guiInfo As New DevExpress.Utils.SuperToolTip
        Dim args As New DevExpress.Utils.SuperToolTipSetupArgs
        Select Case nivelEvaluado
            Case "INEXISTENTE"
                cuadro.Image = My.Resources.chart_pie_red
                args.Contents.Text = "Nivel de Madurez " + nivelEvaluado
                guiInfo.Setup(args)
                cuadro.SuperTip = guiInfo
                Exit Sub
            Case "INICIAL"
                cuadro.Image = My.Resources.chart_pie_orange
                args.Contents.Text = "Nivel de Madurez " + nivelEvaluado
                guiInfo.Setup(args)
                cuadro.SuperTip = guiInfo
                Exit Sub
            Case "INTERMEDIO"
                cuadro.Image = My.Resources.chart_pie_yellow
                args.Contents.Text = "Nivel de Madurez " + nivelEvaluado
                guiInfo.Setup(args)
                cuadro.SuperTip = guiInfo
                Exit Sub
            Case "AVANZADO"
                cuadro.Image = My.Resources.chart_pie_green
                args.Contents.Text = "Nivel de Madurez " + nivelEvaluado
                guiInfo.Setup(args)
                cuadro.SuperTip = guiInfo
                Exit Sub

        End Select

    End Sub


    ''' <summary>
    ''' Replaces the picture with the done icon; nothing in this method keeps or restores the
    ''' previous image.
    ''' </summary>
    Public Sub CambiaEstado(ByVal Boton As PictureEdit)

        Boton.Image = My.Resources.ic_done_24

    End Sub

    Public Sub mostrarEvaluacionCompletada()

        Dim evaluacion As New EvaluacionGeneral
        evaluacion.seleccionaEvaluacionesComponentes()
        ' Each entry whose maturity isn't "Sin Evaluar" shows its layout item and picture;
        ' otherwise the item is hidden. Ids outside 1 to 5 are ignored, and a component absent
        ' from the list keeps its current visibility.
        For Each ev In evaluacion.evaluaComponentes
            Select Case ev.idComponente
                Case 1
                    If ev.madurezComponente <> "Sin Evaluar" Then
                        frm.LayoutControlItem16.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                        muestraEvaluacion(frm.PictureEdit1, ev.madurezComponente)
                    Else
                        frm.LayoutControlItem16.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    End If
                Case 2
                    If ev.madurezComponente <> "Sin Evaluar" Then
                        frm.LayoutControlItem17.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                        muestraEvaluacion(frm.PictureEdit2, ev.madurezComponente)
                    Else
                        frm.LayoutControlItem17.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    End If
                Case 3
                    If ev.madurezComponente <> "Sin Evaluar" Then
                        frm.LayoutControlItem18.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                        muestraEvaluacion(frm.PictureEdit3, ev.madurezComponente)
                    Else
                        frm.LayoutControlItem18.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    End If
                Case 4
                    If ev.madurezComponente <> "Sin Evaluar" Then
                        frm.LayoutControlItem19.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                        muestraEvaluacion(frm.PictureEdit4, ev.madurezComponente)
                    Else
                        frm.LayoutControlItem19.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                    End If
                Case 5
                    If ev.madurezComponente <> "Sin Evaluar" Then
                        frm.LayoutControlItem20.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                        muestraEvaluacion(frm.PictureEdit5, ev.madurezComponente)
                    Else
                        frm.LayoutControlItem20.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

                    End If

            End Select
        Next

    End Sub


    Public Sub importarBase()

        Dim abreDialog As New OpenFileDialog
        Dim archivoElegido As String
        ' Import writes to COSO3DB.db under GLOBALES.RUTA_BASE, while exportarBase reads
        ' COSO3DBTemp.db instead.
        Dim rutaBaseAbierta As String = GLOBALES.RUTA_BASE + "\COSO3DB.db"
        Dim respuesta As Microsoft.VisualBasic.MsgBoxResult
        Dim opcMsg As Microsoft.VisualBasic.MsgBoxStyle

        opcMsg = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical

        ' Existing data is assumed when any of these totals is non-zero or the interest total
        ' differs from 84. Only then is the user asked; otherwise the answer is treated as No and
        ' the file dialog opens directly.
        If (EvaluacionGeneral.obtieneTotalComponente() > 0 Or
            EvaluacionGeneral.obtieneTotalDeficiencias() > 0 Or
            EvaluacionGeneral.obtieneTotalEvaluacionGral() > 0 Or
            EvaluacionGeneral.obtieneTotalInteres() <> 84 Or
            EvaluacionGeneral.obtieneTotalPrincipios() > 0 Or
            EvaluacionGeneral.obtieneTotalPuntos() > 0) Then

            respuesta = MsgBox("Existen datos ya ingresados en la aplicacion, si continua perderá los datos existentes ¿Desea respaldar estos datos antes de continuar?", opcMsg, "Atención")

        Else

            respuesta = Microsoft.VisualBasic.MsgBoxResult.No

        End If

        ' Yes exports a backup first and then continues to the import, Cancel aborts, and any
        ' other answer proceeds without a backup.
        Select Case respuesta
            Case MsgBoxResult.Yes
                exportarBase()
                MsgBox("A continuación seleccione archivo a importar", MsgBoxStyle.Information, "Atención")
            Case MsgBoxResult.Cancel
                Exit Sub
        End Select

        seteoDialogoAbrir(abreDialog)

        If (abreDialog.ShowDialog() = DialogResult.OK) Then
            archivoElegido = abreDialog.FileName
            ' The chosen .coso file is decrypted with the same key string that exportarBase uses,
            ' with the output going to the open database path; cancelling the dialog leaves that
            ' path untouched.
            encriptador.desencriptarArchivo(archivoElegido, False, "<CLAVE_CIFRADO_ARCHIVO>", rutaBaseAbierta)
            MsgBox("El archivo fué Importado correctamente.", MsgBoxStyle.Information, "Información")

        End If

    End Sub

    Public Sub exportarBase()

        Dim guardaDialog As New SaveFileDialog
        Dim archivoElegido As String
        Dim rutaBaseAbierta As String = GLOBALES.RUTA_BASE + "\COSO3DBTemp.db"

        ' A temporary copy is refreshed under RUTA_BASE before encrypting, because rutaBaseAbierta
        ' here points at COSO3DBTemp.db rather than the live file.
        AdministracionBD.copiaTMPArchivoBase(GLOBALES.RUTA_BASE)

        seteoDialogoGuardado(guardaDialog)

        If (guardaDialog.ShowDialog() = DialogResult.OK) Then
            archivoElegido = guardaDialog.FileName
            ' The .coso extension is appended to whatever name the user chose, so a name already
            ' ending in .coso gets it twice, as in backup.coso.coso.
            encriptador.encriptarArchivo(rutaBaseAbierta, True, "<CLAVE_CIFRADO_ARCHIVO>", ".coso", archivoElegido + ".coso")
            MsgBox("El archivo  fué generado correctamente en la ubicación indicada", MsgBoxStyle.Information, "Información")

        End If

    End Sub

    Private Sub seteoDialogoGuardado(ByVal saveDialogo As SaveFileDialog)

        With saveDialogo
            .Title = "Seleccione ubicación del archivo de respaldo"
            .RestoreDirectory = True
            ' The save filter accepts any file name; exportarBase adds the extension afterwards.
            .Filter = "Archivo (*.*)|*.*"
        End With

    End Sub

    Private Sub seteoDialogoAbrir(ByVal openDialogo As OpenFileDialog)
        With openDialogo
            .Title = "Seleccione archivo para Importar"
            .RestoreDirectory = True
            ' Only .coso files are offered, matching the extension that exportarBase appends.
            .Filter = "Archivo Encriptado |*.coso"
            .FilterIndex = 1
        End With

    End Sub


    Public Sub borrarBase()
        Dim respuesta As Microsoft.VisualBasic.MsgBoxResult
        Dim opcMsg As Microsoft.VisualBasic.MsgBoxStyle

        opcMsg = MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Critical
        ' This prompt always appears, unlike importarBase, which first checks the totals.
        respuesta = MsgBox("Existen datos ya ingresados en la aplicacion, si continua perderá los datos existentes ¿Desea eliminar definitivamente los datos?", opcMsg, "Atención")

        If respuesta = MsgBoxResult.Yes Then
            ' The layout item is shown, then the UI thread sleeps three seconds before the delete
            ' runs.
            frm.LayoutControlItem22.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always

            Thread.Sleep(3000)
            AdministracionBD.borrarBaseCompleta()
            MsgBox("Base de datos borrada correctamente", MsgBoxStyle.Information, "Atención")
        End If

        ' Hidden again on every path, including when the user declines.
        frm.LayoutControlItem22.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never

    End Sub

End Class
