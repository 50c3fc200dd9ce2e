''' <summary>
''' Drives the main screen and its controller against the test base. Component buttons and their
''' percentage labels follow the evaluations saved, an old base version is upgraded while keeping
''' its rows, an exported base imports back, and clearing the base leaves only the framework's
''' points of interest. Tests set Respuesta before the calls whose outcome depends on it and check
''' the texts collected in Mensajes. Tests that open a child screen register its handler with
''' AlAbrir before pressing the button that opens it, and use Espera to poll until the form reaches
''' the state being checked.
''' </summary>
Public Class HomeTests
    Inherits TestBase

    <Fact>
    Public Sub LaPantallaPrincipalMuestraElAvanceDeCadaComponente()
        ' Both principles of component 5 and the component itself are saved, so component 5 is
        ' enabled at 100%; component 1 has nothing saved and stays disabled at 0%.
        EvaluaPrincipio(5, 16, "AVANZADO")
        EvaluaPrincipio(5, 17, "AVANZADO")
        EvaluaComponente(5, "AVANZADO")
        Dim home As New frmHome
        home.Show()
        Application.DoEvents()
        home.controller.activarBotonesComponentes()
        home.controller.porcentajeEvaluacionPrincipios()
        home.controller.porcentajeEvaluacionComponentes()
        home.controller.mostrarEvaluacionCompletada()
        Assert.Equal(GLOBALES.NOMBRE_PROGRAMA, home.Text)
        Assert.Equal("", home.TextEdit1.Text)
        Assert.True(home.btncompo5.Enabled)
        Assert.False(home.btncompo1.Enabled)
        Assert.EndsWith("100%", home.btnprinci5.Text)
        Assert.EndsWith("0%", home.btnprinci1.Text)
        Assert.EndsWith("100%", home.btncompo5.Text)
        Assert.Equal(DevExpress.XtraLayout.Utils.LayoutVisibility.Always, home.LayoutControlItem20.Visibility)
        Assert.NotNull(home.PictureEdit5.Image)
    End Sub

    <Fact>
    Public Sub UnaBaseAntiguaSeActualizaConservandoSusFilas()
        ' Setting versionBase to 0 makes the base look old, so constructing controllerFrmHome runs
        ' the upgrade. Afterwards the version reads 1 and the principle saved beforehand keeps its
        ' level.
        Consulta("UPDATE CosoApp SET versionBase = 0")
        EvaluaPrincipio(1, 1, "INICIAL")
        Try
            Dim controlador As New controllerFrmHome
            Assert.Equal(1, New AccesoDatos().obtieneVersionBase())
            Assert.Equal("INICIAL", New EvaluacionPrincipios(1).nivelMadurezPrincipio)
            Assert.Contains("Se han Actualizados los Registros", Mensajes)
        Finally
            ' reemplazaArchivoTMPBase runs even when an assertion fails.
            AdministracionBD.reemplazaArchivoTMPBase()
        End Try
    End Sub

    <Fact>
    Public Sub LaBaseExportadaSeImportaDeNuevo()
        EvaluaPrincipio(1, 3, "INTERMEDIO")
        Dim controlador As New controllerFrmHome
        ' exportarBase gets a path with no extension and writes the file with ".coso" appended;
        ' importarBase is later given the full name.
        ArchivoElegido = Path.Combine(Carpeta, "respaldo")
        controlador.exportarBase()
        Assert.True(File.Exists(ArchivoElegido & ".coso"))
        ' Every PrincipioEvaluado row is deleted, so the level read after the import can only come
        ' from the exported file.
        Consulta("DELETE FROM PrincipioEvaluado")
        ArchivoElegido &= ".coso"
        Respuesta = DialogResult.No
        controlador.importarBase()
        Assert.Equal("INTERMEDIO", New EvaluacionPrincipios(3).nivelMadurezPrincipio)
        Assert.Contains("El archivo fué Importado correctamente.", Mensajes)
    End Sub

    <Fact>
    Public Sub BorrarLaBaseDejaSoloElMarcoCoso()
        EvaluaPrincipio(1, 5, "INICIAL")
        Dim punto As New PuntoInteres With {.nombre = "Propio", .descripcion = "Del usuario", .estado = 1, .idPrincipio = 5}
        punto.AgregarPuntoInteres()
        Dim home As New frmHome
        home.controller.frm = home
        ' With Respuesta at No, borrarBase leaves the one evaluated principle in place. With Yes
        ' it clears every evaluation, and 84 points of interest remain.
        Respuesta = DialogResult.No
        home.controller.borrarBase()
        Assert.Equal(1, EvaluacionGeneral.obtieneTotalPrincipios())
        Respuesta = DialogResult.Yes
        home.controller.borrarBase()
        Assert.Equal(0, EvaluacionGeneral.obtieneTotalPrincipios())
        Assert.Equal(84, EvaluacionGeneral.obtieneTotalInteres())
    End Sub

    <Fact>
    Public Sub AlCerrarLaEvaluacionDeUnPrincipioLaPantallaPrincipalMuestraSuAvance()
        Dim home As New frmHome
        home.Show()
        Espera(Function() Form.ActiveForm Is home)
        ' The handler evaluates principle 1 when the screen opens. Component 1 has five
        ' principles, so one evaluated principle out of five gives the 20% the button must show.
        AlAbrir(Of frmEvaluacionGeneralPrincipios)(Sub(f)
                                                       f.lookPrincipio.EditValue = 1
                                                       f.cmbPresente.SelectedItem = "SI"
                                                       f.cmbFuncionamiento.SelectedItem = "ALTO"
                                                       f.txtExplicacionPresente.Text = "Presente"
                                                       f.txtExplicacionFuncion.Text = "Funciona"
                                                       f.txtExplicacion.Text = "Conclusión"
                                                       f.btnGuardar.PerformClick()
                                                   End Sub)
        home.btnprinci1.PerformClick()
        Espera(Function() home.btnprinci1.Text.EndsWith("20%"))
        Assert.Equal({"Se ha registrado correctamente la evaluación del Principio"}, Mensajes)
        Assert.EndsWith("20%", home.btnprinci1.Text)
    End Sub

    <Fact>
    Public Sub BorrarLaBaseDespuesDeUnComponenteRefrescaLosCinco()
        ' All principles of components 4 (13–15) and 5 (16–17) are evaluated, so both component
        ' buttons become enabled.
        For Each p In {13, 14, 15}
            EvaluaPrincipio(4, p, "AVANZADO")
        Next
        EvaluaPrincipio(5, 16, "AVANZADO")
        EvaluaPrincipio(5, 17, "AVANZADO")
        EvaluaComponente(4, "AVANZADO")
        EvaluaComponente(5, "AVANZADO")
        Dim home As New frmHome
        home.Show()
        Espera(Function() home.btncompo5.Enabled)
        ' The empty handler lets the component screen opened from btncompo4 pass unchanged. The
        ' point of the test is that clearing the base afterwards resets all five buttons, not only
        ' the one last used.
        AlAbrir(Of frmEvaluacionGeneralComponentes)(Sub(f)
                                                    End Sub)
        home.btncompo4.PerformClick()
        Respuesta = DialogResult.Yes
        home.barBorrar.PerformClick()
        Espera(Function() Not home.btncompo5.Enabled)
        Assert.Contains("Base de datos borrada correctamente", Mensajes)
        For Each boton In {home.btncompo1, home.btncompo2, home.btncompo3, home.btncompo4, home.btncompo5}
            Assert.False(boton.Enabled)
            Assert.EndsWith(" 0%", boton.Text)
        Next
    End Sub

End Class
