''' <summary>
''' The jobs that the seven added screens make reachable, run through the screens as the program
''' joins them: each dialog a screen opens is answered here while it is shown.
''' </summary>
Public Class JobsTests
    Inherits TestBase

    <Fact>
    Public Sub UnPuntoPendienteSeAgregaALaEvaluacionDelPrincipio()
        ' The screen manages point evaluations for principle 2. btnAgregarEvaluacion opens
        ' frmSeleccionaPuntoInteres, and the handler registered first adds the focused row.
        Dim admin As New frmAdminEvaluacionesPuntosInteres(2)
        admin.Show()
        ' These locals are written inside the handler while the dialog is open and read after the
        ' click returns.
        Dim antes = 0, despues = 0, idPunto As Object = Nothing
        AlAbrir(Of frmSeleccionaPuntoInteres)(Sub(f)
                                                  antes = f.GridView1.RowCount
                                                  idPunto = f.GridView1.GetFocusedRowCellValue("Id")
                                                  f.btnAgregar.PerformClick()
                                                  despues = f.GridView1.RowCount
                                              End Sub)
        admin.btnAgregarEvaluacion.PerformClick()
        Assert.True(antes > 0)
        ' Adding a point takes it off the selection grid, leaving one row fewer, and creates
        ' exactly one EvaluacionPuntoInteres row for it.
        Assert.Equal(antes - 1, despues)
        Assert.Equal(1, Consulta("SELECT * FROM EvaluacionPuntoInteres WHERE idPuntoInteres = " & CInt(idPunto)).Rows.Count)
    End Sub

    <Fact>
    Public Sub ElDetalleDeUnPrincipioSeVeDesdeElComponente()
        ' Principle 3 belongs to component 1, so the detail opened from component 1's screen shows
        ' it with the level saved here.
        EvaluaPrincipio(1, 3, "INTERMEDIO")
        Dim componente As New frmEvaluacionGeneralComponentes(1)
        componente.Show()
        Dim principio = "", madurez = ""
        AlAbrir(Of frmDetallePrincipioSeleccionado)(Sub(f)
                                                        principio = f.txtPrincipio.Text
                                                        madurez = f.txtMadurez.Text
                                                    End Sub)
        ' The controller method is called directly, and the detail screen it opens is read by the
        ' handler registered above.
        componente.controller.DetalleComponente1()
        Assert.Equal("Principio 3", principio)
        Assert.Equal("INTERMEDIO", madurez)
    End Sub

    <Fact>
    Public Sub LosComentariosDeUnaDeficienciaSeGuardanYAmbosSonObligatorios()
        ' Deficiencia creates a deficiency for component 1, principle 2 and point 6 with number 1,
        ' and returns its Id so the saved texts can be read back below.
        Dim id = Deficiencia(1, 2, 6, "1")
        Dim componente As New frmEvaluacionGeneralComponentes(1)
        componente.Show()
        Dim errorSinTexto = ""
        ' The first save, with both boxes empty, sets an error on txtDeficiencia and adds no
        ' message. Only the second save, with both texts filled, records the update, so Mensajes
        ' holds a single entry.
        AlAbrir(Of frmVistaDeficienciaPrincipio)(Sub(f)
                                                     f.btnGuardar.PerformClick()
                                                     errorSinTexto = f.ErrorProvider1.GetError(f.txtDeficiencia)
                                                     ' Both texts contain an apostrophe and must come
                                                     ' back from the table unchanged.
                                                     f.txtComentario.Text = "Control compensatorio de l'auditor"
                                                     f.txtDeficiencia.Text = "Relacionada con el principio 3"
                                                     f.btnGuardar.PerformClick()
                                                 End Sub)
        componente.controller.DetalleComponente2()
        Assert.Equal("Ingresar Deficiencias Relacionadas", errorSinTexto)
        Assert.Equal({"Deficiencia Actualizada"}, Mensajes)
        Dim fila = Consulta("SELECT Comentarios, DeficienciaRelacionada FROM DeficienciasControl WHERE Id = " & id).Rows(0)
        Assert.Equal("Control compensatorio de l'auditor", fila(0))
        Assert.Equal("Relacionada con el principio 3", fila(1))
    End Sub

    <Fact>
    Public Sub UnaDeficienciaAgregadaYOtraEliminadaDejanLosNumerosSeguidos()
        ' The existing deficiency is number 1, so the one added through frmAddDeficiencias must
        ' get number 2.
        Deficiencia(1, 1, 1, "1")
        Dim registro As New frmAdminDeficiencias
        registro.Show()
        Dim idPunto As Object = Nothing
        AlAbrir(Of frmAddDeficiencias)(Sub(f)
                                           f.lookComponente.EditValue = 2
                                           f.lookPrincipio.EditValue = 7
                                           ' Selecting index 0 and then reading EditValue gives
                                           ' the Id of the point of interest, which is used to
                                           ' find its evaluation row.
                                           f.lookInteres.SelectedIndex = 0
                                           idPunto = f.lookInteres.EditValue
                                           f.txtDescripcion.Text = "Sin matriz de riesgos"
                                           f.txtConsideracion.Text = "Afecta la identificación de riesgos"
                                           f.cbDeficiencia.SelectedItem = "NO"
                                           f.txtMedidas.Text = "Elaborar la matriz"
                                           f.txtResponsable.Text = "Jefe de riesgos"
                                           f.dtFecha.EditValue = New Date(2026, 12, 31)
                                           f.btnAceptar.PerformClick()
                                       End Sub)
        registro.btnAgregar.PerformClick()
        Assert.Equal(2, registro.GridView1.RowCount)
        Assert.Equal("2", registro.GridView1.GetRowCellDisplayText(1, "N°"))
        ' Adding a deficiency also creates one evaluation row for its point of interest.
        Assert.Equal(1, Consulta("SELECT * FROM EvaluacionPuntoInteres WHERE idPuntoInteres = " & CInt(idPunto)).Rows.Count)

        ' With Respuesta at Yes, btnEliminar removes the focused first row. The remaining
        ' deficiency moves up and is renumbered from 2 to 1.
        Respuesta = DialogResult.Yes
        registro.btnEliminar.PerformClick()
        Assert.Equal(1, registro.GridView1.RowCount)
        Assert.Equal("Sin matriz de riesgos", registro.GridView1.GetRowCellDisplayText(0, "Descripción"))
        Assert.Equal("1", registro.GridView1.GetRowCellDisplayText(0, "N°"))
        Assert.Contains("La deficiencia fue eliminada correctamente", Mensajes)
    End Sub

    <Fact>
    Public Sub ElFiltroDelRegistroMuestraSoloElComponenteElegido()
        Deficiencia(1, 1, 1, "1")
        Deficiencia(2, 6, 21, "2")
        Dim registro As New frmAdminDeficiencias
        registro.Show()
        ' Setting the combo's text filters the grid to component 2, so of the two deficiencies
        ' only the one numbered 2 shows, and it keeps its number.
        registro.cbbComponente.Text = "Evaluación de Riesgos"
        Assert.Equal(1, registro.GridView1.RowCount)
        Assert.Equal("2", registro.GridView1.GetRowCellDisplayText(0, "N°"))
        ' btnLimpiar empties the filter text and brings both rows back.
        registro.btnLimpiar.PerformClick()
        Assert.Equal(2, registro.GridView1.RowCount)
        Assert.Equal("", registro.cbbComponente.Text)
    End Sub

    <Fact>
    Public Sub EliminarConElFiltroPuestoNumeraDeNuevoTodoElRegistro()
        Deficiencia(1, 1, 1, "1")
        Deficiencia(2, 6, 21, "2")
        Deficiencia(2, 6, 21, "3")
        Dim registro As New frmAdminDeficiencias
        registro.Show()
        ' With the filter on, the grid shows only deficiencies 2 and 3. Deleting one renumbers the
        ' whole register rather than only the filtered rows, so the two left read 1 and 2 in Id
        ' order.
        registro.cbbComponente.Text = "Evaluación de Riesgos"
        Respuesta = DialogResult.Yes
        registro.btnEliminar.PerformClick()
        Dim numeros = Consulta("SELECT correlativo FROM DeficienciasControl ORDER BY Id").Rows.Cast(Of DataRow)().Select(Function(f) CInt(f(0)))
        Assert.Equal({1, 2}, numeros)
    End Sub

    <Fact>
    Public Sub LaEvaluacionDeUnPrincipioPideSusCamposSeGuardaYSeModifica()
        ' The constructor argument 1 is the idComponente stored with the row, which is checked at
        ' the end. Principle 2 is chosen in lookPrincipio.
        Dim f As New frmEvaluacionGeneralPrincipios(1)
        f.Show()
        f.lookPrincipio.EditValue = 2
        f.cmbPresente.SelectedItem = "SI"
        f.cmbFuncionamiento.SelectedItem = "MEDIO"
        f.txtExplicacionPresente.Text = "Presente según l'acta"
        f.txtExplicacionFuncion.Text = "Funciona en parte"
        ' This save lacks the conclusion, so it sets an error on txtExplicacion and writes no row.
        f.btnGuardar.PerformClick()
        Assert.Equal("Por favor ingrese la explicación en el campo indicado", f.ErrorProvider1.GetError(f.txtExplicacion))
        Assert.Equal(0, Consulta("SELECT * FROM PrincipioEvaluado").Rows.Count)
        f.txtExplicacion.Text = "Conclusión del auditor"
        f.btnGuardar.PerformClick()
        f.Close()

        ' A second form on the same principle loads the saved answers, and SI with MEDIO shows
        ' INTERMEDIO. Changing functioning to ALTO and saving updates the one row to AVANZADO
        ' instead of adding a second row.
        Dim otra As New frmEvaluacionGeneralPrincipios(1)
        otra.Show()
        otra.lookPrincipio.EditValue = 2
        Assert.Equal("MEDIO", otra.cmbFuncionamiento.SelectedItem)
        Assert.Equal("INTERMEDIO", otra.txtMadurez.Text)
        Assert.Equal("Presente según l'acta", otra.txtExplicacionPresente.Text)
        otra.cmbFuncionamiento.SelectedItem = "ALTO"
        otra.btnGuardar.PerformClick()
        Assert.Equal(Enumerable.Repeat("Se ha registrado correctamente la evaluación del Principio", 2), Mensajes)
        Dim filas = Consulta("SELECT idComponente, nivelMadurez FROM PrincipioEvaluado WHERE idPrincipio = 2").Rows
        Assert.Equal(1, Consulta("SELECT * FROM PrincipioEvaluado").Rows.Count)
        ' The integer columns come back as Long, so the expected values are written as Long.
        Assert.Equal(1L, filas(0)(0))
        Assert.Equal("AVANZADO", filas(0)(1))
    End Sub

    <Fact>
    Public Sub LaEvaluacionDeUnComponentePideSusCamposSeGuardaYSeModifica()
        ' The first save lacks txtExplicacionPresente, so it is refused with COMPLETAR on that box
        ' and a single missing-data message.
        Dim f As New frmEvaluacionGeneralComponentes(2)
        f.Show()
        f.cbPresente.SelectedItem = "SI"
        f.cbFuncion.SelectedItem = "Medio"
        f.txtExplicacion.Text = "Conclusión de l'auditor"
        f.txtExplicacionFuncionamiento.Text = "Funciona en parte"
        f.btnGuardar.PerformClick()
        Assert.Equal("COMPLETAR", f.ErrorProvider1.GetError(f.txtExplicacionPresente))
        Assert.Equal({"Se han detectado datos faltantes, favor completar según lo indicado"}, Mensajes)
        f.txtExplicacionPresente.Text = "Presente"
        f.btnGuardar.PerformClick()
        f.Close()

        ' Reopened, the screen loads Medio and the conclusion. Switching to Alto and saving
        ' overwrites the same row with AVANZADO and numeroNivel 4.
        Dim otra As New frmEvaluacionGeneralComponentes(2)
        otra.Show()
        Assert.Equal("Medio", otra.cbFuncion.SelectedItem)
        Assert.Equal("Conclusión de l'auditor", otra.txtExplicacion.Text)
        otra.cbFuncion.SelectedItem = "Alto"
        otra.btnGuardar.PerformClick()
        Assert.Equal("Se ha registrado satisfactoriamente la evaluación del Componente", Mensajes.Last())
        Dim filas = Consulta("SELECT NivelMadurez, Explicacion, numeroNivel FROM ComponenteEvaluado WHERE idComponente = 2").Rows
        Assert.Equal(1, Consulta("SELECT * FROM ComponenteEvaluado").Rows.Count)
        Assert.Equal("AVANZADO", filas(0)(0))
        Assert.Equal("Conclusión de l'auditor", filas(0)(1))
        Assert.Equal(4L, filas(0)(2))
    End Sub

    <Fact>
    Public Sub UnaDeficienciaAbiertaDesdeElRegistroGuardaSusCambios()
        Dim id = Deficiencia(1, 1, 1, "1")
        Dim registro As New frmAdminDeficiencias
        registro.Show()
        Dim cargada = ""
        ' btnVer opens this form loaded with the row's description and its grave flag. Saving a
        ' new description updates both the grid and the DeficienciasControl row.
        AlAbrir(Of frmFormularioDeficiencias)(Sub(f)
                                                  cargada = f.txtdescripcion.Text & " " & CStr(f.cbGrave.SelectedItem)
                                                  f.txtdescripcion.Text = "Sin firma de l'auditor"
                                                  f.btnGuardar.PerformClick()
                                              End Sub)
        registro.btnVer.PerformClick()
        Assert.Equal("Deficiencia 1 SI", cargada)
        Assert.Equal({"Deficiencia actualizada correctamente"}, Mensajes)
        Assert.Equal("Sin firma de l'auditor", registro.GridView1.GetRowCellDisplayText(0, "Descripción"))
        Assert.Equal("Sin firma de l'auditor", Consulta("SELECT descripcion FROM DeficienciasControl WHERE Id = " & id).Rows(0)(0))
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraElProgramaYSuVersion()
        Dim acerca As New frmAcercaDe
        acerca.Show()
        Assert.Equal(GLOBALES.NOMBRE_PROGRAMA, acerca.lblPrograma.Text)
        Assert.Equal("Versión 1.0.0.0", acerca.lblVersion.Text)
    End Sub

    ''' <summary>
    ''' Levels are assigned to components 1, 2 and so on in order, so three levels evaluate only
    ''' components 1 to 3.
    ''' </summary>
    Private Sub EvaluaComponentes(ParamArray niveles As String())
        For i = 0 To niveles.Length - 1
            EvaluaComponente(i + 1, niveles(i))
        Next
    End Sub

    <Fact>
    Public Sub LaEvaluacionGeneralSeGuardaYSeCargaDeNuevo()
        Dim general As New frmEvaluacionGeneral
        general.Show()
        ' With no general evaluation stored, cbOperaciones opens at NO.
        Assert.Equal("NO", general.cbOperaciones.SelectedItem)
        Dim servicio = ""
        ' btnBuscar opens frmSeleccionInstitucion. The handler picks the first ministry and the
        ' first service, and that service name is what lblInstitucion shows later.
        AlAbrir(Of frmSeleccionInstitucion)(Sub(f)
                                                f.cbMinisterio.SelectedIndex = 0
                                                f.cbServicio.SelectedIndex = 0
                                                servicio = CStr(f.cbServicio.SelectedItem)
                                                f.SimpleButton1.PerformClick()
                                            End Sub)
        general.btnBuscar.PerformClick()
        general.cbOperaciones.SelectedItem = "SI"
        general.txtFundamento.Text = "Fundamento de l'auditor"
        general.btnGuardar.PerformClick()
        Assert.Equal({"Evaluación guardada correctamente"}, Mensajes)
        general.Close()

        ' A new form loads the stored evaluation. Saving again modifies the single
        ' EvaluacionGeneral row rather than inserting a second one.
        Dim otra As New frmEvaluacionGeneral
        otra.Show()
        Assert.NotEqual("", servicio)
        Assert.Equal(servicio, otra.lblInstitucion.Text)
        Assert.Equal("SI", otra.cbOperaciones.SelectedItem)
        Assert.Equal("Fundamento de l'auditor", otra.txtFundamento.Text)
        otra.btnGuardar.PerformClick()
        Assert.Equal("Evaluación modificada correctamente", Mensajes.Last())
        Assert.Equal(1, Consulta("SELECT * FROM EvaluacionGeneral").Rows.Count)
    End Sub

    <Fact>
    Public Sub UnComponenteInexistenteLimitaLaMadurezGeneral()
        ' Components 1–4 are AVANZADO and 5 is INEXISTENTE. Answering SI, SI and Alto gives
        ' AVANZADO with a warning capped at INEXISTENTE; answering NO to cbFunciona drops the
        ' level to INEXISTENTE and clears the warning.
        EvaluaComponentes("AVANZADO", "AVANZADO", "AVANZADO", "AVANZADO", "INEXISTENTE")
        Dim general As New frmEvaluacionGeneral
        general.Show()
        Assert.Equal("INEXISTENTE", general.txtMadurez5.Text)
        general.cbFunciona.SelectedItem = "SI"
        general.cbEfectivo.SelectedItem = "SI"
        general.cbFuncionamiento.SelectedItem = "Alto"
        Assert.Equal("AVANZADO", general.txtMadurez.Text)
        Assert.Contains("no debe ser mayor a INEXISTENTE", general.lblMensajeCriterioUsuario1.Text)
        general.cbFunciona.SelectedItem = "NO"
        Assert.Equal("INEXISTENTE", general.txtMadurez.Text)
        Assert.Equal("", general.lblMensajeCriterioUsuario1.Text)
    End Sub

    <Fact>
    Public Sub ElReporteParaZalvinorPideTresComponentesYSeCifra()
        Dim reportes As New frmReportes
        reportes.Show()
        ' With no component evaluated, the tile is disabled and barMensaje is shown. Once
        ' components 1–3 are evaluated, the tile is enabled and the bar is hidden.
        Assert.False(reportes.tileReporteZALVINOR.Enabled)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, reportes.barMensaje.Visibility)
        reportes.Close()

        EvaluaComponentes("INICIAL", "INTERMEDIO", "AVANZADO")
        reportes = New frmReportes
        reportes.Show()
        Assert.True(reportes.tileReporteZALVINOR.Enabled)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, reportes.barMensaje.Visibility)
        ' ArchivoElegido has no extension; the report file is written with ".cryptsl" appended.
        ArchivoElegido = Path.Combine(Carpeta, "para-zalvinor")
        reportes.tileReporteZALVINOR.PerformClick()
        Assert.True(File.Exists(ArchivoElegido & ".cryptsl"))
    End Sub

    <Fact>
    Public Sub ElReporteCompletoSeGuardaDondeDiceElUsuario()
        Dim reportes As New frmReportes
        reportes.Show()
        ' Without a general evaluation that names the institution, the complete report is refused
        ' with this one message.
        reportes.tileReporteCompleto.PerformClick()
        Assert.Equal({"Debe ingresar la Institución desde la pantalla de 'Evaluación General'"}, Mensajes)

        Dim evaluacion As New EvaluacionGeneral With {.operaciones = "SI", .informacion = "SI", .cumplimiento = "SI", .madurez = "",
            .funcionamiento = "", .efectivo = "", .conclusion = "", .ministerio = "Ministerio", .servicio = "Servicio evaluado", .subServicio = ""}
        evaluacion.insertarEvaluacion()
        ArchivoElegido = Path.Combine(Carpeta, "reporte.xlsx")
        reportes.tileReporteCompleto.PerformClick()
        ' The report is built on BackgroundWorker1, so Espera polls, with 60 as its limit, until
        ' the worker is no longer busy before the file and the progress bar at 100 are checked.
        Espera(Function() Not reportes.BackgroundWorker1.IsBusy, 60)
        Assert.True(File.Exists(ArchivoElegido))
        Assert.Equal(100, reportes.ProgressBar1.Value)
        Assert.Contains("El reporte fue generado correctamente", Mensajes)
    End Sub

End Class
