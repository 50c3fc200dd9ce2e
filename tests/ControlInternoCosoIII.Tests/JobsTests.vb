''' <summary>
''' The jobs that the seven added screens make reachable, run through the screens as the program
''' joins them: each dialog a screen opens is answered here while it is shown.
''' </summary>
Public Class JobsTests
    Inherits TestBase

    ''' <summary>Runs accion on the next shown form of type T (a dialog opened by the code), then closes it.</summary>
    Private Sub AlAbrir(Of T As Form)(accion As Action(Of T))
        Dim reloj As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler reloj.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   reloj.Dispose()
                                   accion(f)
                                   If Not f.IsDisposed Then f.Close()
                               End Sub
    End Sub

    Private Function Deficiencia(idComponente As Integer, idPrincipio As Integer, idPunto As Integer, numero As String) As Integer
        Dim d As New DeficienciaControl With {.idComponente = idComponente, .idPrincipio = idPrincipio, .idPuntoInteres = idPunto,
            .descripcion = "Deficiencia " & numero, .correlativo = numero, .planFecha = "2026-12-31", .planMedidas = "Corregirla",
            .planResponsable = "Jefe de control", .esGrave = "SI", .consideracionGravedad = "Afecta objetivos"}
        d.AgregarDeficiencia()
        Return CInt(Consulta("SELECT max(Id) FROM DeficienciasControl").Rows(0)(0))
    End Function

    Private Sub EvaluaPrincipio(idComponente As Integer, idPrincipio As Integer, nivel As String)
        Dim evaluacion As New EvaluacionPrincipios(idPrincipio) With {.idcomponente = idComponente, .Presente = "SI",
            .funcionamiento = "SI", .Explicacion = "Explicación del auditor", .nivelMadurezPrincipio = nivel}
        evaluacion.InsertarEvaluacionPrincipio()
    End Sub

    <Fact>
    Public Sub UnPuntoPendienteSeAgregaALaEvaluacionDelPrincipio()
        Dim admin As New frmAdminEvaluacionesPuntosInteres(2)
        admin.Show()
        Dim antes = 0, despues = 0, idPunto As Object = Nothing
        AlAbrir(Of frmSeleccionaPuntoInteres)(Sub(f)
                                                  antes = f.GridView1.RowCount
                                                  idPunto = f.GridView1.GetFocusedRowCellValue("Id")
                                                  f.btnAgregar.PerformClick()
                                                  despues = f.GridView1.RowCount
                                              End Sub)
        admin.btnAgregarEvaluacion.PerformClick()
        Assert.True(antes > 0)
        Assert.Equal(antes - 1, despues)
        Assert.Equal(1, Consulta("SELECT * FROM EvaluacionPuntoInteres WHERE idPuntoInteres = " & CInt(idPunto)).Rows.Count)
    End Sub

    <Fact>
    Public Sub ElDetalleDeUnPrincipioSeVeDesdeElComponente()
        EvaluaPrincipio(1, 3, "INTERMEDIO")
        Dim componente As New frmEvaluacionGeneralComponentes(1)
        componente.Show()
        Dim principio = "", madurez = ""
        AlAbrir(Of frmDetallePrincipioSeleccionado)(Sub(f)
                                                        principio = f.txtPrincipio.Text
                                                        madurez = f.txtMadurez.Text
                                                    End Sub)
        componente.controller.DetalleComponente1()
        Assert.Equal("Principio 3", principio)
        Assert.Equal("INTERMEDIO", madurez)
    End Sub

    <Fact>
    Public Sub LosComentariosDeUnaDeficienciaSeGuardanYAmbosSonObligatorios()
        Dim id = Deficiencia(1, 2, 6, "1")
        Dim componente As New frmEvaluacionGeneralComponentes(1)
        componente.Show()
        Dim errorSinTexto = ""
        AlAbrir(Of frmVistaDeficienciaPrincipio)(Sub(f)
                                                     f.btnGuardar.PerformClick()
                                                     errorSinTexto = f.ErrorProvider1.GetError(f.txtDeficiencia)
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
        Deficiencia(1, 1, 1, "1")
        Dim registro As New frmAdminDeficiencias
        registro.Show()
        Dim idPunto As Object = Nothing
        AlAbrir(Of frmAddDeficiencias)(Sub(f)
                                           f.lookComponente.EditValue = 2
                                           f.lookPrincipio.EditValue = 7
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
        Assert.Equal(1, Consulta("SELECT * FROM EvaluacionPuntoInteres WHERE idPuntoInteres = " & CInt(idPunto)).Rows.Count)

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
        registro.cbbComponente.Text = "Evaluación de Riesgos"
        Assert.Equal(1, registro.GridView1.RowCount)
        Assert.Equal("2", registro.GridView1.GetRowCellDisplayText(0, "N°"))
        registro.btnLimpiar.PerformClick()
        Assert.Equal(2, registro.GridView1.RowCount)
        Assert.Equal("", registro.cbbComponente.Text)
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraElProgramaYSuVersion()
        Dim acerca As New frmAcercaDe
        acerca.Show()
        Assert.Equal(GLOBALES.NOMBRE_PROGRAMA, acerca.lblPrograma.Text)
        Assert.Equal("Versión 1.0.0.0", acerca.lblVersion.Text)
    End Sub

    Private Sub EvaluaComponentes(ParamArray niveles As String())
        For i = 0 To niveles.Length - 1
            Dim c As New EvaluacionComponentes With {.idComponente = i + 1, .madurezComponente = niveles(i), .presente = "SI",
                .funcionamiento = "SI", .explicacionConclusion = "Conclusión " & (i + 1), .presenteExplicacion = "", .funcionamientoExplicacion = ""}
            c.insertaEvaluarComponente()
        Next
    End Sub

    <Fact>
    Public Sub LaEvaluacionGeneralSeGuardaYSeCargaDeNuevo()
        Dim general As New frmEvaluacionGeneral
        general.Show()
        Assert.Equal("NO", general.cbOperaciones.SelectedItem)
        Dim servicio = ""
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
        Assert.False(reportes.tileReporteZALVINOR.Enabled)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Always, reportes.barMensaje.Visibility)
        reportes.Close()

        EvaluaComponentes("INICIAL", "INTERMEDIO", "AVANZADO")
        reportes = New frmReportes
        reportes.Show()
        Assert.True(reportes.tileReporteZALVINOR.Enabled)
        Assert.Equal(DevExpress.XtraBars.BarItemVisibility.Never, reportes.barMensaje.Visibility)
        ArchivoElegido = Path.Combine(Carpeta, "para-zalvinor")
        reportes.tileReporteZALVINOR.PerformClick()
        Assert.True(File.Exists(ArchivoElegido & ".cryptsl"))
    End Sub

    <Fact>
    Public Sub ElReporteCompletoSeGuardaDondeDiceElUsuario()
        Dim reportes As New frmReportes
        reportes.Show()
        reportes.tileReporteCompleto.PerformClick()
        Assert.Equal({"Debe ingresar la Institución desde la pantalla de 'Evaluación General'"}, Mensajes)

        Dim evaluacion As New EvaluacionGeneral With {.operaciones = "SI", .informacion = "SI", .cumplimiento = "SI", .madurez = "",
            .funcionamiento = "", .efectivo = "", .conclusion = "", .ministerio = "Ministerio", .servicio = "Servicio evaluado", .subServicio = ""}
        evaluacion.insertarEvaluacion()
        ArchivoElegido = Path.Combine(Carpeta, "reporte.xlsx")
        reportes.tileReporteCompleto.PerformClick()
        Dim limite = Now.AddSeconds(60)
        While reportes.BackgroundWorker1.IsBusy AndAlso Now < limite
            Application.DoEvents()
        End While
        Assert.True(File.Exists(ArchivoElegido))
        Assert.Equal(100, reportes.ProgressBar1.Value)
        Assert.Contains("El reporte fue generado correctamente", Mensajes)
    End Sub

End Class
