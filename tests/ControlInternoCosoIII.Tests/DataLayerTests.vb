''' <summary>
''' Checks the program's data layer against the database file in the test folder. The areas covered
''' are backing up the base beside the user's data, the COSO rows the base ships with, saving and
''' reloading principle evaluations and deficiencies, an encrypt and decrypt round trip, and copying
''' user rows into a new base. The tests write through the program's own classes and read back with
''' the inherited Consulta or AccesoDatos, so each assertion checks what actually reached the
''' tables. Both copy tests call reemplazaArchivoTMPBase in a Finally, so that step runs even when
''' an assertion throws.
''' </summary>
Public Class DataLayerTests
    Inherits TestBase

    <Fact>
    Public Sub LaBaseSeCopiaDosCarpetasSobreLosDatosDelUsuario()
        ' RUTA_BASE sits three folders below Carpeta (Empresa, Producto, 1.0), and the assertion
        ' below expects the backup two folders up, in Empresa with "Base Coso" as its folder.
        Dim usuario = Path.Combine(Carpeta, "Empresa", "Producto", "1.0")
        GLOBALES.RUTA_BASE = usuario
        GLOBALES.RUTA_MODIFICADA = False
        AdministracionBD.respladoBase()
        Assert.True(File.Exists(Path.Combine(Carpeta, "Empresa", "Base Coso", "COSO3DB.db")))
        ' The five components are checked after respladoBase, so the backup must leave the base
        ' readable through Consulta.
        Assert.Equal(5, Consulta("SELECT * FROM Componentes").Rows.Count)
    End Sub

    <Fact>
    Public Sub LaBaseEnviadaTieneLosDatosDelMarcoCoso()
        Assert.Equal(17, Consulta("SELECT * FROM Principios").Rows.Count)
        ' Only points with estado = 0 are counted; the user point made in a later test carries
        ' estado = 1 and would not change this count.
        Assert.Equal(84, Consulta("SELECT * FROM PuntoInteres WHERE estado = 0").Rows.Count)
        Assert.Equal(1, New AccesoDatos().obtieneVersionBase())
    End Sub

    <Fact>
    Public Sub ElComponenteCuentaSusPrincipiosEvaluados()
        Assert.Equal("0%", Componente.porcentajeEvaluacionPrincipios(3))
        EvaluaPrincipio(3, 10, "INICIAL")
        EvaluaPrincipio(3, 11, "AVANZADO")
        ' Component 3 holds principles 10 to 12, since evaluating 12 completes it; two of three
        ' evaluated gives 66.7%, shown as "67%".
        Assert.Equal("67%", Componente.porcentajeEvaluacionPrincipios(3))
        Assert.False(Componente.tieneTodosLosPrincipiosEvaluados(3))
        EvaluaPrincipio(3, 12, "INICIAL")
        Assert.True(Componente.tieneTodosLosPrincipiosEvaluados(3))
        ' Evaluating every principle does not by itself raise the component's own evaluated
        ' percentage, which stays "0%".
        Assert.Equal("0%", Componente.porcentajeComponenteEvaluado(3))
    End Sub

    <Fact>
    Public Sub LaEvaluacionDeUnPrincipioSeGuardaYSeCarga()
        ' An id of 0 is what an evaluation object gives when principle 4 has no saved evaluation.
        Assert.Equal(0, New EvaluacionPrincipios(4).id)
        EvaluaPrincipio(1, 4, "INTERMEDIO")
        Dim cargada As New EvaluacionPrincipios(4)
        Assert.NotEqual(0, cargada.id)
        Assert.Equal("INTERMEDIO", cargada.nivelMadurezPrincipio)
        ' The explanation holds a single quote, so this checks that the text survives the save and
        ' the reload unchanged.
        Assert.Equal("Explicación de l'auditor", cargada.Explicacion)
        cargada.nivelMadurezPrincipio = "AVANZADO"
        cargada.ActualizaEvaluacionPrincipio()
        Assert.Equal("AVANZADO", New EvaluacionPrincipios(4).nivelMadurezPrincipio)
    End Sub

    <Fact>
    Public Sub UnaDeficienciaAgregadaApareceEnElRegistro()
        Dim deficiencia As New DeficienciaControl With {.idComponente = 2, .idPrincipio = 7, .idPuntoInteres = 33,
            .descripcion = "Falta matriz de riesgos", .correlativo = "1", .planFecha = "2026-12-31", .planMedidas = "Elaborarla",
            .planResponsable = "Jefe de control", .esGrave = "SI", .consideracionGravedad = "Afecta objetivos"}
        Assert.True(deficiencia.AgregarDeficiencia())
        Dim registro = deficiencia.selectAll().Tables(0)
        Assert.Equal(1, registro.Rows.Count)
        Assert.Equal("Falta matriz de riesgos", registro.Rows(0)("Descripción"))
        Assert.Equal("SI", registro.Rows(0)("es Grave"))
        ' With one deficiency in an empty register, numeromaximo gives 1.
        Assert.Equal("1", New AccesoDatos().numeromaximo().ToString())
    End Sub

    <Fact>
    Public Sub ElArchivoCifradoDevuelveLosMismosBytes()
        Dim original = Path.Combine(Carpeta, "COSO3DB.db")
        Dim copia = Path.Combine(Carpeta, "copia.db")
        File.Copy(original, copia)
        encriptador.encriptarArchivo(copia, True, "clave de prueba", ".coso", copia & ".coso")
        ' The True passed to encriptarArchivo removes the plain file once it is encrypted;
        ' decryption below passes False and writes back to that freed path.
        Assert.False(File.Exists(copia))
        Assert.NotEqual(File.ReadAllBytes(original), File.ReadAllBytes(copia & ".coso"))
        encriptador.desencriptarArchivo(copia & ".coso", False, "clave de prueba", copia)
        Assert.Equal(File.ReadAllBytes(original), File.ReadAllBytes(copia))
    End Sub

    <Fact>
    Public Sub LaCopiaDeLaBaseLlevaLasFilasDelUsuario()
        Dim punto As New PuntoInteres With {.nombre = "Punto propio", .descripcion = "Creado por el usuario", .estado = 1, .idPrincipio = 2}
        punto.AgregarPuntoInteres()
        EvaluaPrincipio(1, 2, "INICIAL")
        Try
            Call New CopiaBase().CopiarBaseCompleta()
            Dim nueva As New AccesoDatos
            nueva.conectarBaseTemp()
            Assert.Equal(1, nueva.QueryAccess("SELECT * FROM PrincipioEvaluado WHERE idPrincipio = 2").Tables(0).Rows.Count)
            Assert.Equal(1, nueva.QueryAccess("SELECT * FROM PuntoInteres WHERE nombreCorto = 'Punto propio'").Tables(0).Rows.Count)
            Assert.Contains("Se han Actualizados los Registros", Mensajes)
        Finally
            AdministracionBD.reemplazaArchivoTMPBase()
        End Try
    End Sub

    <Fact>
    Public Sub UnaCopiaQueFallaNoSeDaPorBuena()
        ' A base of another version, here one without a column the copy reads.
        Consulta("ALTER TABLE DeficienciasControl DROP COLUMN Referencia")
        Try
            Call New CopiaBase().CopiarBaseCompleta()
            Assert.Contains("No fue posible actualizar todos los Registros", Mensajes)
            Assert.DoesNotContain("Se han Actualizados los Registros", Mensajes)
        Finally
            AdministracionBD.reemplazaArchivoTMPBase()
        End Try
    End Sub

End Class
