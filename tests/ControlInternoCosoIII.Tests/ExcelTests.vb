Imports ClosedXML.Excel

Public Class ExcelTests
    Inherits TestBase

    <Fact>
    Public Sub LasInstitucionesSeLeenDelLibroConSusServiciosYSubservicios()
        ' The Finally block calls cierraExcel even when an assertion fails, so a failed check does
        ' not leave the workbook open for the tests that follow.
        Dim institucion As New Institucion
        Try
            Dim ministerios = institucion.ObtieneMinisterios()
            Assert.Equal(25, ministerios.Count)
            Assert.Contains("Ministerio de Salud", ministerios.Select(Function(m) m.nombreMinisterio))
            Dim servicios = institucion.obtieneServicios("Ministerio de Salud").Select(Function(s) s.nombreServicio).ToList()
            Assert.Contains("Servicio de Salud Valparaíso San Antonio", servicios)
            Assert.DoesNotContain("Servicio de Impuestos Internos", servicios)
            ' The workbook heads this service's column "Servicio de Salud Valparaíso-San Antonio".
            Dim hospitales = institucion.obtieneSubServicios("Servicio de Salud Valparaíso San Antonio")
            Assert.Contains("Hospital Carlos Van Buren", hospitales.Select(Function(s) s.nombreSubservicio))
            ' Only the first sub-service returned is checked, so this test depends on the order in
            ' which obtieneSubServicios lists them.
            Assert.Equal("Dirección Regional Santiago Centro", institucion.obtieneSubServicios("Servicio de Impuestos Internos")(0).nombreSubservicio)
            ' A service with no sub-services gives Nothing rather than an empty list, so callers
            ' must test for Nothing before enumerating.
            Assert.Null(institucion.obtieneSubServicios("Subsecretaría de Salud Pública"))
        Finally
            institucion.cierraExcel()
        End Try
    End Sub

    <Fact>
    Public Sub ElReporteCompletoLlevaLaEvaluacionDeLaBase()
        ' The base is filled through the model classes' own insert methods: a general evaluation
        ' naming the institution, component 1 at INTERMEDIO, principle 1 at INICIAL and one grave
        ' deficiency with its plan.
        Call New EvaluacionGeneral With {.operaciones = "SI", .informacion = "NO", .cumplimiento = "SI", .madurez = "INTERMEDIO",
            .funcionamiento = "SI", .efectivo = "SI", .conclusion = "Fundamentos", .ministerio = "Ministerio de Salud",
            .servicio = "Servicio de Salud Valparaíso San Antonio", .subServicio = "Hospital Carlos Van Buren"}.insertarEvaluacion()
        EvaluaComponente(1, "INTERMEDIO")
        Dim principio As New EvaluacionPrincipios(1) With {.idcomponente = 1, .Presente = "SI", .funcionamiento = "NO", .nivelMadurezPrincipio = "INICIAL",
            .Explicacion = "", .PresenteExplicacion = "", .FuncionamientoExplicacion = ""}
        principio.InsertarEvaluacionPrincipio()
        Call New DeficienciaControl With {.idComponente = 1, .idPrincipio = 1, .idPuntoInteres = 2, .descripcion = "Sin código de ética",
            .correlativo = "1", .planFecha = "2026-03-05", .planMedidas = "Redactarlo", .planResponsable = "Dirección", .esGrave = "SI",
            .consideracionGravedad = "Afecta la integridad"}.AgregarDeficiencia()

        ' WorkerReportsProgress is set because BackgroundWorker.ReportProgress throws
        ' InvalidOperationException when it is off.
        Dim worker As New System.ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True}
        Dim archivo = Path.Combine(Carpeta, "reporte.xlsx")
        Assert.True(New Reportes(Reportes.TIPO_REPORTE.Completo).generarReporte(worker, archivo))

        Using libro As New XLWorkbook(archivo)
            Dim resumen = libro.Worksheet("Resumen de Evaluación")
            Assert.Equal("Hospital Carlos Van Buren", resumen.Cell(6, 3).GetText())
            Assert.Equal(Date.Today.Day & "/" & Date.Today.Month & "/" & Date.Today.Year, resumen.Cell(7, 3).GetText())
            Assert.Equal("INTERMEDIO", resumen.Cell(11, 3).GetText())
            ' Columns 6 to 9 mark a principle's level in the order INEXISTENTE, INICIAL,
            ' INTERMEDIO, AVANZADO; principle 1 was saved as INICIAL, so its X is in column 7.
            Assert.Equal("X", resumen.Cell(11, 7).GetText())
            Assert.Equal("INTERMEDIO", libro.Worksheet("Evaluacion General").Cell(13, 5).GetText())
            Dim deficiencias = libro.Worksheet("Deficiencias de Control Interno")
            Assert.Equal("Sin código de ética", deficiencias.Cell(7, 6).GetText())
            ' The plan date is stored as year-month-day text and appears in day/month/year form
            ' with no leading zeros.
            Assert.Equal("5/3/2026", deficiencias.Cell(7, 10).GetText())
        End Using
    End Sub

    <Fact>
    Public Sub CadaPrincipioQuedaEnSuFilaAunqueSeEvalueEnOtroOrden()
        ' Principle 2 is evaluated before principle 1, so if rows followed evaluation order the
        ' two would swap.
        EvaluaPrincipio(1, 2, "INICIAL")
        EvaluaPrincipio(1, 1, "AVANZADO")
        Dim archivo = Path.Combine(Carpeta, "reporte.xlsx")
        Dim worker As New System.ComponentModel.BackgroundWorker With {.WorkerReportsProgress = True}
        Assert.True(New Reportes(Reportes.TIPO_REPORTE.Completo).generarReporte(worker, archivo))

        Using libro As New XLWorkbook(archivo)
            Dim resumen = libro.Worksheet("Resumen de Evaluación")
            ' Row 11 is principle 1 and row 12 is principle 2: AVANZADO puts the X in the fourth
            ' of columns 6–9, and INICIAL puts it in the second.
            Assert.Equal({"", "", "", "X"}, Enumerable.Range(6, 4).Select(Function(c) resumen.Cell(11, c).GetString()))
            Assert.Equal({"", "X", "", ""}, Enumerable.Range(6, 4).Select(Function(c) resumen.Cell(12, c).GetString()))
            Dim entorno = libro.Worksheet("Eval. Entorno de Control")
            Assert.Equal("AVANZADO", entorno.Cell(16, 7).GetText())
            Assert.Equal("INICIAL", entorno.Cell(17, 7).GetText())
        End Using
    End Sub

End Class
