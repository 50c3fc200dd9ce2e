Imports System.Data.SQLite

Public Class AdministracionBD
    ''' <summary>
    ''' Shared by the table-deletion methods: each one calls conectar before running its query and
    ''' overwrites the shared query text.
    ''' </summary>
    Shared datos As New AccesoDatos
    Shared query As String

    ''' <summary>
    ''' The path rewrite runs only once, guarded by GLOBALES.RUTA_MODIFICADA. After that, the
    ''' working database is created from the bundled template only when it is missing, so an
    ''' existing database is never overwritten here.
    ''' </summary>
    Shared Sub respladoBase()
        If Not GLOBALES.RUTA_MODIFICADA Then
            Dim RutaSinNombreBase As String = GLOBALES.RUTA_BASE
            Dim pos As Integer
            ' InStrRev is 1-based, so pos - 1 is the separator's 0-based index and Remove drops it
            ' and everything after it. Two passes strip two segments: C:\App\bin\COSO3DB.db
            ' becomes C:\App\bin, then C:\App, then C:\App\Base Coso. A path with fewer than two
            ' separators makes Remove throw.
            pos = InStrRev(RutaSinNombreBase, IO.Path.DirectorySeparatorChar)
            RutaSinNombreBase = RutaSinNombreBase.Remove(pos - 1)

            pos = InStrRev(RutaSinNombreBase, IO.Path.DirectorySeparatorChar)
            RutaSinNombreBase = RutaSinNombreBase.Remove(pos - 1)

            GLOBALES.RUTA_BASE = RutaSinNombreBase & "\" & "Base Coso"

            My.Computer.FileSystem.CreateDirectory(GLOBALES.RUTA_BASE)
            GLOBALES.RUTA_MODIFICADA = True
        End If

        If Not My.Computer.FileSystem.FileExists(GLOBALES.RUTA_BASE & "\" & "COSO3DB.db") Then
            respaldaArchivoBase()
        End If
    End Sub

    Private Shared Sub respaldaArchivoBase()
        Dim origen, destino As String
        origen = My.Application.Info.DirectoryPath & "\" & "COSO3DBTMP.db"
        destino = GLOBALES.RUTA_BASE & "\" & "COSO3DB.db"

        System.IO.File.Copy(origen, destino, True)
    End Sub

    ''' <summary>
    ''' Unlike respladoBase, this overwrites the working database with the application-folder
    ''' template unconditionally.
    ''' </summary>
    Shared Sub reemplazaArchivoBase()
        Dim origen, destino As String
        origen = My.Application.Info.DirectoryPath & "\" & "COSO3DBTMP.db"
        destino = GLOBALES.RUTA_BASE & "\" & "COSO3DB.db"

        System.IO.File.Copy(origen, destino, True)
    End Sub

    ''' <summary>
    ''' Copies in the opposite direction to reemplazaArchivoBase, with both files in the application
    ''' folder.
    ''' </summary>
    Shared Sub reemplazaArchivoTMPBase()
        Dim origen, destino As String
        origen = My.Application.Info.DirectoryPath & "\" & "COSO3DB.db"
        destino = My.Application.Info.DirectoryPath & "\" & "COSO3DBTMP.db"

        System.IO.File.Copy(origen, destino, True)
    End Sub

    ''' <summary>
    ''' Snapshots COSO3DB.db beside itself as COSO3DBTemp.db in the given folder, overwriting any
    ''' earlier snapshot.
    ''' </summary>
    Shared Sub copiaTMPArchivoBase(ByVal usoRuta As String)
        Dim origen, destino As String
        origen = usoRuta & "\" & "COSO3DB.db"
        destino = usoRuta & "\" & "COSO3DBTemp.db"

        System.IO.File.Copy(origen, destino, True)
    End Sub

    Shared Sub borrarBaseCompleta()
        eliminarTablaComponenteEva()

        eliminarTablaEvaluacionGral()

        eliminarTablaDeficiencia()

        eliminarTablaEvalPunto()

        eliminarTablaPrincipio()

        eliminarTablaPunto()
    End Sub

    Private Shared Sub eliminarTablaComponenteEva()
        query = "DELETE FROM ComponenteEvaluado"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

    Private Shared Sub eliminarTablaEvaluacionGral()
        query = "DELETE  FROM  EvaluacionGeneral"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

    Private Shared Sub eliminarTablaDeficiencia()
        query = "DELETE  FROM DeficienciasControl"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

    Private Shared Sub eliminarTablaEvalPunto()
        query = "DELETE  FROM  EvaluacionPuntoInteres"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

    Private Shared Sub eliminarTablaPrincipio()
        query = "DELETE  FROM PrincipioEvaluado"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

    Private Shared Sub eliminarTablaPunto()
        ' Ids up to 84 survive the wipe; CopiaBase.copiarPuntoInteres copies back only ids above
        ' the same threshold.
        query = "DELETE FROM PuntoInteres WHERE PuntoInteres.Id>84"
        datos.conectar()
        datos.QueryAccess(query)
    End Sub

End Class
