' Fills a copy of an embedded Excel template with evaluation data and saves it as a report,
' reporting progress to a BackgroundWorker. The constructor writes the template to a temp file and
' opens it in a new Excel instance. generarReporte then runs eight sheet writers in a fixed order,
' saves under the requested name, and shuts Excel down. Each writer loads its own data through the
' evaluation classes and puts values at fixed row and column positions that must match the
' template layout. The Excel objects and the progress counters are fields shared by all the
' methods.
Imports Microsoft.Office.Interop.Excel
Imports System.Data.SQLite
Imports System.IO


Public Class Reportes

    ''' <summary>
    ''' Selects which template the constructor opens and which writers generarReporte runs; Completo
    ''' is the only member.
    ''' </summary>
    Public Enum TIPO_REPORTE
        Completo = 1
    End Enum


    ''' <summary>
    ''' Kept from the constructor so generarReporte can pick the matching writer sequence later.
    ''' </summary>
    Dim tipoReporte As TIPO_REPORTE
    ''' <summary>
    ''' Path of the temp copy of the template; the Finally block in generarReporte deletes it
    ''' whichever way the report ends.
    ''' </summary>
    Dim archivoPlantilla As String
    ''' <summary>
    ''' The constructor creates a dedicated Excel process; generarReporte must Quit it on both the
    ''' success and error paths or the process keeps running.
    ''' </summary>
    Dim oExcelDestino As Microsoft.Office.Interop.Excel.Application
    Dim oBookDestino As Microsoft.Office.Interop.Excel.Workbook
    ''' <summary>
    ''' Percentage added per completed sheet, set to 100 / 8 = 12.5 because the Completo sequence
    ''' writes eight sheets.
    ''' </summary>
    Dim pasoAvance As Double
    ''' <summary>
    ''' Running total of reported progress, raised by pasoAvance on each sheet and capped at 100.
    ''' </summary>
    Dim progreso As Double

    Sub New(ByVal tipoReporteSeleccionado As TIPO_REPORTE)

        tipoReporte = tipoReporteSeleccionado

        Select Case tipoReporteSeleccionado

            Case TIPO_REPORTE.Completo

                Dim archivoTemporal As String

                ' GetTempFileName creates an empty file with a unique name, which is then
                ' overwritten with the template bytes so Excel can open it from disk.
                archivoTemporal = Path.GetTempFileName()
                File.WriteAllBytes(archivoTemporal, My.Resources.FORMATO_REPORTE_COMPLETO)

                archivoPlantilla = archivoTemporal

                oExcelDestino = New Microsoft.Office.Interop.Excel.Application

                ' The third argument is ReadOnly set to False, so the writers can change the
                ' opened template in place.
                oBookDestino = oExcelDestino.Workbooks.Open(archivoTemporal, , False)

            Case Else
        End Select


    End Sub

    ''' <summary>
    ''' Returns True when the workbook was saved to nombreArchivo, and False after showing the error
    ''' message. The worker must have WorkerReportsProgress set to True, because
    ''' BackgroundWorker.ReportProgress throws otherwise.
    ''' </summary>
    Public Function generarReporte(worker As System.ComponentModel.BackgroundWorker, ByVal nombreArchivo As String) As Boolean

        Try
            Select Case tipoReporte


                Case TIPO_REPORTE.Completo

                    escribirDatosReporteCompleto(worker)

            End Select

            ' SaveAs writes the filled workbook under the caller's name, so the temp template is
            ' only ever a working copy.
            oBookDestino.SaveAs(nombreArchivo)
            oBookDestino.Close()
            oExcelDestino.Quit()
            ' Clearing both references lets the COM wrappers be released once Excel has quit.
            oBookDestino = Nothing
            oExcelDestino = Nothing

            Return True

        Catch ex As Exception
            MsgBox("Error en generarReporte: " & ex.Message)
            ' The half-filled copy is closed unsaved, so Excel can quit.
            oBookDestino.Close(False)
            oExcelDestino.Quit()
            oBookDestino = Nothing
            oExcelDestino = Nothing
            Return False
        Finally
            ' Both branches have already closed the workbook before this runs, so Excel no longer
            ' has the temp template open when it is removed.
            File.Delete(archivoPlantilla)
        End Try

    End Function

    ''' <summary>
    ''' Writes the eight sheets in a fixed order and reports progress after each one. It sends a
    ''' final 100 so the caller always sees completion, even though Int truncates the intermediate
    ''' steps.
    ''' </summary>
    Private Sub escribirDatosReporteCompleto(worker As System.ComponentModel.BackgroundWorker)

        pasoAvance = (100 / 8)

        escribirDatosReporteCompletoHojaResumen()
        progresoWork(worker)
        escribirDatosReporteCompletoHojaEvaluacionGeneral()
        progresoWork(worker)
        escribirDatosReporteCompletoEvaluacionEntorno()
        progresoWork(worker)
        escribirDatosReporteCompletoEvaluacionRiesgos()
        progresoWork(worker)
        escribirDatosReporteCompletoEvaluacionActividadesControl()
        progresoWork(worker)
        escribirDatosReporteCompletoEvaluacionInformacion()
        progresoWork(worker)
        escribirDatosReporteCompletoEvaluacionActividadesSuper()
        progresoWork(worker)
        escribirDatosDeficienciasControlInterno()
        progresoWork(worker)
        ' After eight steps of 12.5 the total is already 100, so this call repeats that value
        ' explicitly rather than depending on floating-point sums.
        worker.ReportProgress(100)

    End Sub

    ''' <summary>
    ''' Adds one step to the shared progress total and reports the integer part. For example, 12.5
    ''' reports 12, 37.5 reports 37 and 100 reports 100. The cap keeps the reported value within the
    ''' 0 to 100 range.
    ''' </summary>
    Private Sub progresoWork(worker As System.ComponentModel.BackgroundWorker)

        progreso = progreso + pasoAvance

        If (progreso > 100) Then
            progreso = 100
        End If

        worker.ReportProgress(Int(progreso))
    End Sub

    ''' <summary>
    ''' Fills the summary sheet with the header data, one maturity value per component, and an X per
    ''' principle in the column for its maturity level. Components 1 to 5 start at rows 11, 17, 22,
    ''' 26 and 30, and each component's principles take consecutive rows from that same start.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoHojaResumen()

        Dim evaluacionGeneral As New EvaluacionGeneral
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios
        Dim itemsComponente As List(Of EvaluacionComponentes)
        Dim itemsPrincipios As List(Of EvaluacionPrincipios)
        Dim renglon As Integer

        Dim hojaResumenEvaluacion = oBookDestino.Worksheets("Resumen de Evaluación")

        ' The evaluation header has to be loaded before its component list, because the loop below
        ' reads evaluaComponentes from that second call.
        evaluacionGeneral.seleccionaEvaluacion()
        evaluacionGeneral.seleccionaEvaluacionesComponentes()

        itemsComponente = evaluacionGeneral.evaluaComponentes

        hojaResumenEvaluacion.Cells(4, 3).value2 = evaluacionGeneral.ministerio
        hojaResumenEvaluacion.Cells(5, 3).value2 = evaluacionGeneral.servicio
        hojaResumenEvaluacion.Cells(6, 3).value2 = evaluacionGeneral.subServicio

        Dim dia As Date = Date.Today
        Dim cadenaFecha As String

        ' Produces day/month/year with no zero padding, for example day 5 of month 3 gives 5/3/
        ' followed by the year.
        cadenaFecha = dia.Day & "/" & dia.Month & "/" & dia.Year

        ' Setting text format before writing stops Excel from turning the string back into a date
        ' value in its own locale. This uses the application's Cells, which resolve against the
        ' active sheet.
        oExcelDestino.Cells(7, 3).NumberFormat = "@"
        oExcelDestino.Cells(7, 3).value = cadenaFecha

        ' Only ids 1 to 5 have a summary row, so any other id is skipped. A component missing from
        ' the list leaves its template cell as it is.
        For Each itemComponente As EvaluacionComponentes In itemsComponente

            Select Case itemComponente.idComponente

                Case 1

                    hojaResumenEvaluacion.Cells(11, 3).value2 = itemComponente.madurezComponente

                Case 2

                    hojaResumenEvaluacion.Cells(17, 3).value2 = itemComponente.madurezComponente

                Case 3

                    hojaResumenEvaluacion.Cells(22, 3).value2 = itemComponente.madurezComponente

                Case 4

                    hojaResumenEvaluacion.Cells(26, 3).value2 = itemComponente.madurezComponente

                Case 5

                    hojaResumenEvaluacion.Cells(30, 3).value2 = itemComponente.madurezComponente

            End Select

        Next

        ' Loads the principles of component 1. Their order decides the rows: the nth principle
        ' goes to row 10 + n.
        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(1)

        itemsPrincipios = itemEvaluacionPrincipio.evaluacionesPrincipios

        renglon = 11

        For Each itemprincipio In itemsPrincipios

            ' Columns 6 to 9 stand for INEXISTENTE, INICIAL, INTERMEDIO and AVANZADO. A level
            ' matching none of these strings still uses up a row but leaves it unmarked.
            Select Case itemprincipio.nivelMadurezPrincipio

                Case "INEXISTENTE"
                    hojaResumenEvaluacion.Cells(renglon, 6).value2 = "X"
                Case "INICIAL"
                    hojaResumenEvaluacion.Cells(renglon, 7).value2 = "X"
                Case "INTERMEDIO"
                    hojaResumenEvaluacion.Cells(renglon, 8).value2 = "X"
                Case "AVANZADO"
                    hojaResumenEvaluacion.Cells(renglon, 9).value2 = "X"

            End Select

            renglon = renglon + 1

        Next

        ' Empties the shared list so the next load for component 2 starts with no entries.
        itemEvaluacionPrincipio.evaluacionesPrincipios.Clear()

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(2)

        itemsPrincipios = itemEvaluacionPrincipio.evaluacionesPrincipios

        ' For example, the third principle of component 2 with level INTERMEDIO is marked at row
        ' 19, column 8.
        renglon = 17

        For Each itemprincipio In itemsPrincipios

            Select Case itemprincipio.nivelMadurezPrincipio

                Case "INEXISTENTE"
                    hojaResumenEvaluacion.Cells(renglon, 6).value2 = "X"
                Case "INICIAL"
                    hojaResumenEvaluacion.Cells(renglon, 7).value2 = "X"
                Case "INTERMEDIO"
                    hojaResumenEvaluacion.Cells(renglon, 8).value2 = "X"
                Case "AVANZADO"
                    hojaResumenEvaluacion.Cells(renglon, 9).value2 = "X"

            End Select

            renglon = renglon + 1

        Next

        ' Emptied again so that only component 3's principles reach rows 22 onward.
        itemEvaluacionPrincipio.evaluacionesPrincipios.Clear()

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(3)

        itemsPrincipios = itemEvaluacionPrincipio.evaluacionesPrincipios

        renglon = 22

        For Each itemprincipio In itemsPrincipios

            Select Case itemprincipio.nivelMadurezPrincipio

                Case "INEXISTENTE"
                    hojaResumenEvaluacion.Cells(renglon, 6).value2 = "X"
                Case "INICIAL"
                    hojaResumenEvaluacion.Cells(renglon, 7).value2 = "X"
                Case "INTERMEDIO"
                    hojaResumenEvaluacion.Cells(renglon, 8).value2 = "X"
                Case "AVANZADO"
                    hojaResumenEvaluacion.Cells(renglon, 9).value2 = "X"

            End Select

            renglon = renglon + 1

        Next

        ' Emptied before loading component 4, whose block starts at row 26.
        itemEvaluacionPrincipio.evaluacionesPrincipios.Clear()

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(4)

        itemsPrincipios = itemEvaluacionPrincipio.evaluacionesPrincipios

        renglon = 26

        For Each itemprincipio In itemsPrincipios

            Select Case itemprincipio.nivelMadurezPrincipio

                Case "INEXISTENTE"
                    hojaResumenEvaluacion.Cells(renglon, 6).value2 = "X"
                Case "INICIAL"
                    hojaResumenEvaluacion.Cells(renglon, 7).value2 = "X"
                Case "INTERMEDIO"
                    hojaResumenEvaluacion.Cells(renglon, 8).value2 = "X"
                Case "AVANZADO"
                    hojaResumenEvaluacion.Cells(renglon, 9).value2 = "X"

            End Select

            renglon = renglon + 1

        Next

        ' Emptied before loading component 5, whose block starts at row 30. The component 5 list
        ' is not emptied afterwards, since the object goes out of scope.
        itemEvaluacionPrincipio.evaluacionesPrincipios.Clear()

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(5)

        itemsPrincipios = itemEvaluacionPrincipio.evaluacionesPrincipios

        renglon = 30

        For Each itemprincipio In itemsPrincipios

            Select Case itemprincipio.nivelMadurezPrincipio

                Case "INEXISTENTE"
                    hojaResumenEvaluacion.Cells(renglon, 6).value2 = "X"
                Case "INICIAL"
                    hojaResumenEvaluacion.Cells(renglon, 7).value2 = "X"
                Case "INTERMEDIO"
                    hojaResumenEvaluacion.Cells(renglon, 8).value2 = "X"
                Case "AVANZADO"
                    hojaResumenEvaluacion.Cells(renglon, 9).value2 = "X"

            End Select

            renglon = renglon + 1

        Next


    End Sub

    ''' <summary>
    ''' Fills the general evaluation sheet with the overall maturity, three objective flags, one row
    ''' per component (row 12 + id, columns 3 to 6), and the overall conclusions. A separate
    ''' EvaluacionGeneral is loaded here rather than reusing the summary's copy.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoHojaEvaluacionGeneral()

        Dim evaluacionGeneral As New EvaluacionGeneral
        Dim itemsComponente As List(Of EvaluacionComponentes)

        Dim hojaEvaluacionGeneral = oBookDestino.Worksheets("Evaluacion General")

        evaluacionGeneral.seleccionaEvaluacion()
        evaluacionGeneral.seleccionaEvaluacionesComponentes()

        itemsComponente = evaluacionGeneral.evaluaComponentes

        hojaEvaluacionGeneral.Cells(5, 3).value2 = evaluacionGeneral.madurez

        ' Only the exact string SI marks the objective; any other value leaves the cell blank in
        ' the template.
        If evaluacionGeneral.operaciones = "SI" Then

            hojaEvaluacionGeneral.Cells(8, 3).value2 = "X"

        End If

        If evaluacionGeneral.informacion = "SI" Then

            hojaEvaluacionGeneral.Cells(9, 3).value2 = "X"

        End If

        If evaluacionGeneral.cumplimiento = "SI" Then

            hojaEvaluacionGeneral.Cells(10, 3).value2 = "X"

        End If


        ' Component id n goes to row 12 + n, so ids 1 to 5 fill rows 13 to 17, and any other id is
        ' not written.
        For Each itemComponente As EvaluacionComponentes In itemsComponente

            Select Case itemComponente.idComponente

                Case 1

                    hojaEvaluacionGeneral.Cells(13, 3).value2 = itemComponente.presente
                    hojaEvaluacionGeneral.Cells(13, 4).value2 = itemComponente.funcionamiento
                    hojaEvaluacionGeneral.Cells(13, 5).value2 = itemComponente.madurezComponente
                    hojaEvaluacionGeneral.Cells(13, 6).value2 = itemComponente.explicacionConclusion

                Case 2

                    hojaEvaluacionGeneral.Cells(14, 3).value2 = itemComponente.presente
                    hojaEvaluacionGeneral.Cells(14, 4).value2 = itemComponente.funcionamiento
                    hojaEvaluacionGeneral.Cells(14, 5).value2 = itemComponente.madurezComponente
                    hojaEvaluacionGeneral.Cells(14, 6).value2 = itemComponente.explicacionConclusion

                Case 3

                    hojaEvaluacionGeneral.Cells(15, 3).value2 = itemComponente.presente
                    hojaEvaluacionGeneral.Cells(15, 4).value2 = itemComponente.funcionamiento
                    hojaEvaluacionGeneral.Cells(15, 5).value2 = itemComponente.madurezComponente
                    hojaEvaluacionGeneral.Cells(15, 6).value2 = itemComponente.explicacionConclusion

                Case 4

                    hojaEvaluacionGeneral.Cells(16, 3).value2 = itemComponente.presente
                    hojaEvaluacionGeneral.Cells(16, 4).value2 = itemComponente.funcionamiento
                    hojaEvaluacionGeneral.Cells(16, 5).value2 = itemComponente.madurezComponente
                    hojaEvaluacionGeneral.Cells(16, 6).value2 = itemComponente.explicacionConclusion

                Case 5

                    hojaEvaluacionGeneral.Cells(17, 3).value2 = itemComponente.presente
                    hojaEvaluacionGeneral.Cells(17, 4).value2 = itemComponente.funcionamiento
                    hojaEvaluacionGeneral.Cells(17, 5).value2 = itemComponente.madurezComponente
                    hojaEvaluacionGeneral.Cells(17, 6).value2 = itemComponente.explicacionConclusion

            End Select

        Next

        hojaEvaluacionGeneral.Cells(20, 3).value2 = evaluacionGeneral.funcionamiento
        hojaEvaluacionGeneral.Cells(21, 3).value2 = evaluacionGeneral.efectivo


        ' Turns the overall maturity into a level word for row 22. For example, INTERMEDIO becomes
        ' Medio, and an unmatched value leaves the cell untouched.
        Select Case evaluacionGeneral.madurez

            Case "INEXISTENTE"

                hojaEvaluacionGeneral.Cells(22, 3).value2 = "NO"

            Case "INICIAL"

                hojaEvaluacionGeneral.Cells(22, 3).value2 = "Bajo"

            Case "INTERMEDIO"

                hojaEvaluacionGeneral.Cells(22, 3).value2 = "Medio"

            Case "AVANZADO"

                hojaEvaluacionGeneral.Cells(22, 3).value2 = "Alto"

        End Select

    End Sub

    ''' <summary>
    ''' Component 1 sheet: header cells, then principles and points of interest through
    ''' listaPrincipiosPuntoInteres, with points starting at row 25.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoEvaluacionEntorno()

        Dim evaluacionComponente As New EvaluacionComponentes
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios

        Dim hojaEvaluacionEntorno = oBookDestino.Worksheets("Eval. Entorno de Control")

        evaluacionComponente.seleccionaComponente(1)


        hojaEvaluacionEntorno.Cells(6, 3).value2 = evaluacionComponente.madurezComponente

        hojaEvaluacionEntorno.Cells(9, 4).value2 = evaluacionComponente.presente
        hojaEvaluacionEntorno.Cells(9, 5).value2 = evaluacionComponente.presenteExplicacion

        hojaEvaluacionEntorno.Cells(10, 4).value2 = evaluacionComponente.funcionamiento
        hojaEvaluacionEntorno.Cells(10, 5).value2 = evaluacionComponente.funcionamientoExplicacion

        ' Both lists are loaded on the same object and read back from its properties in the next
        ' call.
        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(1)
        itemEvaluacionPrincipio.seleccionarEvaluacionPuntos(1)

        listaPrincipiosPuntoInteres(hojaEvaluacionEntorno, 25, itemEvaluacionPrincipio.evaluacionesPrincipios, itemEvaluacionPrincipio.evaluacionesPuntos)


    End Sub

    ''' <summary>
    ''' Component 2 sheet, laid out like the other component sheets, with points starting at row 24.
    ''' The sheet name ends with a space, and the lookup by name needs it to match the template
    ''' exactly.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoEvaluacionRiesgos()

        Dim evaluacionComponente As New EvaluacionComponentes
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios

        Dim hojaEvaluacionRiesgos = oBookDestino.Worksheets("Eval. Evaluación de Riesgos ")

        evaluacionComponente.seleccionaComponente(2)

        hojaEvaluacionRiesgos.Cells(6, 3).value2 = evaluacionComponente.madurezComponente

        hojaEvaluacionRiesgos.Cells(9, 4).value2 = evaluacionComponente.presente
        hojaEvaluacionRiesgos.Cells(9, 5).value2 = evaluacionComponente.presenteExplicacion

        hojaEvaluacionRiesgos.Cells(10, 4).value2 = evaluacionComponente.funcionamiento
        hojaEvaluacionRiesgos.Cells(10, 5).value2 = evaluacionComponente.funcionamientoExplicacion

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(2)
        itemEvaluacionPrincipio.seleccionarEvaluacionPuntos(2)

        listaPrincipiosPuntoInteres(hojaEvaluacionRiesgos, 24, itemEvaluacionPrincipio.evaluacionesPrincipios, itemEvaluacionPrincipio.evaluacionesPuntos)


    End Sub

    ''' <summary>
    ''' Component 3 sheet, laid out like the other component sheets, with points starting at row 23.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoEvaluacionActividadesControl()

        Dim evaluacionComponente As New EvaluacionComponentes
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios

        Dim hojaEvaluacionActividadesCont = oBookDestino.Worksheets("Eval. Actividades de Control")

        evaluacionComponente.seleccionaComponente(3)

        hojaEvaluacionActividadesCont.Cells(6, 3).value2 = evaluacionComponente.madurezComponente

        hojaEvaluacionActividadesCont.Cells(9, 4).value2 = evaluacionComponente.presente
        hojaEvaluacionActividadesCont.Cells(9, 5).value2 = evaluacionComponente.presenteExplicacion

        hojaEvaluacionActividadesCont.Cells(10, 4).value2 = evaluacionComponente.funcionamiento
        hojaEvaluacionActividadesCont.Cells(10, 5).value2 = evaluacionComponente.funcionamientoExplicacion

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(3)
        itemEvaluacionPrincipio.seleccionarEvaluacionPuntos(3)

        listaPrincipiosPuntoInteres(hojaEvaluacionActividadesCont, 23, itemEvaluacionPrincipio.evaluacionesPrincipios, itemEvaluacionPrincipio.evaluacionesPuntos)

    End Sub

    ''' <summary>
    ''' Component 4 sheet, laid out like the other component sheets, with points starting at row 23.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoEvaluacionInformacion()

        Dim evaluacionComponente As New EvaluacionComponentes
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios

        Dim hojaEvaluacionInfo = oBookDestino.Worksheets("Eval. Inf. y Comunicación")

        evaluacionComponente.seleccionaComponente(4)

        hojaEvaluacionInfo.Cells(6, 3).value2 = evaluacionComponente.madurezComponente

        hojaEvaluacionInfo.Cells(9, 4).value2 = evaluacionComponente.presente
        hojaEvaluacionInfo.Cells(9, 5).value2 = evaluacionComponente.presenteExplicacion

        hojaEvaluacionInfo.Cells(10, 4).value2 = evaluacionComponente.funcionamiento
        hojaEvaluacionInfo.Cells(10, 5).value2 = evaluacionComponente.funcionamientoExplicacion

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(4)
        itemEvaluacionPrincipio.seleccionarEvaluacionPuntos(4)

        listaPrincipiosPuntoInteres(hojaEvaluacionInfo, 23, itemEvaluacionPrincipio.evaluacionesPrincipios, itemEvaluacionPrincipio.evaluacionesPuntos)

    End Sub

    ''' <summary>
    ''' Component 5 sheet, laid out like the other component sheets, with points starting at row 22.
    ''' </summary>
    Private Sub escribirDatosReporteCompletoEvaluacionActividadesSuper()

        Dim evaluacionComponente As New EvaluacionComponentes
        Dim itemEvaluacionPrincipio As New EvaluacionPrincipios

        Dim hojaEvaluacionActividadesSuper = oBookDestino.Worksheets("Eval. Act. de Supervisión")

        evaluacionComponente.seleccionaComponente(5)

        hojaEvaluacionActividadesSuper.Cells(6, 3).value2 = evaluacionComponente.madurezComponente

        hojaEvaluacionActividadesSuper.Cells(9, 4).value2 = evaluacionComponente.presente
        hojaEvaluacionActividadesSuper.Cells(9, 5).value2 = evaluacionComponente.presenteExplicacion

        hojaEvaluacionActividadesSuper.Cells(10, 4).value2 = evaluacionComponente.funcionamiento
        hojaEvaluacionActividadesSuper.Cells(10, 5).value2 = evaluacionComponente.funcionamientoExplicacion

        itemEvaluacionPrincipio.seleccionaPrincipiosEvaluados(5)
        itemEvaluacionPrincipio.seleccionarEvaluacionPuntos(5)

        listaPrincipiosPuntoInteres(hojaEvaluacionActividadesSuper, 22, itemEvaluacionPrincipio.evaluacionesPrincipios, itemEvaluacionPrincipio.evaluacionesPuntos)

    End Sub

    ''' <summary>
    ''' Writes principles from row 16 in columns 3 to 8, then points of interest from inicioPunto.
    ''' osheet is late bound, so member names are only checked at run time. inicioPunto changes per
    ''' sheet because the principle block above it has a different height on each one.
    ''' </summary>
    Private Sub listaPrincipiosPuntoInteres(osheet As Object, inicioPunto As Integer, ListPrincipios As List(Of EvaluacionPrincipios), listPuntos As List(Of EvaluacionPuntoInteres))

        Dim renglon As Integer = 16

        ' The principle block has a fixed start. If a list is longer than the rows the template
        ' reserves, it runs into the rows below.
        For Each itemprincipio In ListPrincipios

            osheet.Cells(renglon, 3).value2 = itemprincipio.Presente
            osheet.Cells(renglon, 4).value2 = itemprincipio.PresenteExplicacion
            osheet.Cells(renglon, 5).value2 = itemprincipio.funcionamiento
            osheet.Cells(renglon, 6).value2 = itemprincipio.FuncionamientoExplicacion
            osheet.Cells(renglon, 7).value2 = itemprincipio.nivelMadurezPrincipio
            osheet.Cells(renglon, 8).value2 = itemprincipio.Explicacion
            renglon = renglon + 1

        Next

        For Each itempunto In listPuntos

            ' Before each point is filled, the still-empty template row is copied over the row
            ' below. The paste overwrites rather than inserts, so the following point always lands
            ' on a formatted row. For example, with start 25 and three points, rows 25 to 27 are
            ' filled and row 28 keeps a blank copy of the template row.
            osheet.rows(inicioPunto).copy()
            osheet.rows(inicioPunto + 1).pastespecial()

            osheet.Cells(inicioPunto, 2).value2 = itempunto.nombrePunto
            osheet.Cells(inicioPunto, 3).value2 = itempunto.presente
            osheet.Cells(inicioPunto, 4).value2 = itempunto.funcionamiento
            osheet.Cells(inicioPunto, 5).value2 = itempunto.nivelMadurez
            osheet.Cells(inicioPunto, 6).value2 = itempunto.resumenControles
            osheet.Cells(inicioPunto, 10).value2 = itempunto.referencias

            inicioPunto = inicioPunto + 1

        Next

    End Sub

    ''' <summary>
    ''' Lists every control deficiency on its own row from row 7, in columns 2 to 11, in the order
    ''' seleccionaListaDeficiencias returns them.
    ''' </summary>
    Private Sub escribirDatosDeficienciasControlInterno()

        Dim deficienciaControl As New DeficienciaControl

        Dim hojaDeficiencias = oBookDestino.Worksheets("Deficiencias de Control Interno")

        Dim renglon As Integer = 7
        Dim cadenaFecha As String
        Dim dtFecha As Date

        deficienciaControl.seleccionaListaDeficiencias()

        For Each itemDeficiencia As DeficienciaControl In deficienciaControl.listaCompletaDeficiencias

            hojaDeficiencias.Cells(renglon, 2).value2 = itemDeficiencia.componente
            hojaDeficiencias.Cells(renglon, 3).value2 = itemDeficiencia.principio
            hojaDeficiencias.Cells(renglon, 4).value2 = itemDeficiencia.interes
            hojaDeficiencias.Cells(renglon, 5).value2 = itemDeficiencia.correlativo
            hojaDeficiencias.Cells(renglon, 6).value2 = itemDeficiencia.descripcion
            hojaDeficiencias.Cells(renglon, 7).value2 = itemDeficiencia.consideracionGravedad
            hojaDeficiencias.Cells(renglon, 8).value2 = itemDeficiencia.esGrave
            hojaDeficiencias.Cells(renglon, 9).value2 = itemDeficiencia.planMedidas
            ' planFecha is converted to a Date and written as unpadded day/month/year text. The
            ' cell is set to text format first so Excel keeps the string as written.
            dtFecha = itemDeficiencia.planFecha
            cadenaFecha = dtFecha.Day & "/" & dtFecha.Month & "/" & dtFecha.Year
            hojaDeficiencias.Cells(renglon, 10).NumberFormat = "@"
            hojaDeficiencias.Cells(renglon, 10).value = cadenaFecha
            hojaDeficiencias.Cells(renglon, 11).value2 = itemDeficiencia.planResponsable
            renglon = renglon + 1

        Next

    End Sub

End Class
