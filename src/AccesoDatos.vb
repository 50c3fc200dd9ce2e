' Wraps SQLite access for the app's database file and a temporary copy in the application folder.
' One shared connection field is replaced by conectar or conectarBaseTemp, and QueryAccess and
' query then open and close it around each statement. A connect method must therefore run before
' either of them. The helper functions pick the target file first and then read single values
' through these paths.
Imports System.Data.SQLite
Public Class AccesoDatos

    ''' <summary>
    ''' Holds the connection for whichever file was chosen last; every connect call replaces it.
    ''' </summary>
    Dim conConexion As SQLiteConnection

    Public Sub conectar()

        ' Runs before each connection to the main file, so every numeromaximo and
        ' obtieneVersionBase call triggers it.
        AdministracionBD.respladoBase()
        Dim strCadenaConexion As String = "Data Source=" & GLOBALES.RUTA_BASE & "\" & "COSO3DB.db;Version=3;New=False;Compress=True;"

        Try
            conConexion = New SQLiteConnection(strCadenaConexion)

        Catch exc As Exception
            MsgBox("Error en conectar :" & exc.Message)
        End Try
    End Sub

    Public Sub conectarBaseTemp()
        ' Unlike conectar, this skips AdministracionBD.respladoBase and points at the application
        ' folder instead of GLOBALES.RUTA_BASE.
        Dim strCadenaConexion As String = "Data Source=" & My.Application.Info.DirectoryPath & "\" & "COSO3DBTMP.db;Version=3;New=False;Compress=True;"
        Try
            conConexion = New SQLiteConnection(strCadenaConexion)

        Catch exc As Exception
            MsgBox("Error en conectar :" & exc.Message)
        End Try

    End Sub

    Public Function QueryAccess(ByVal consulta As String) As DataSet
        Dim ds As DataSet = New DataSet

        Try
            ' Opening and closing on every call means no connection stays open between queries.
            conConexion.Open()
            Dim DataAdapter1 As New SQLiteDataAdapter(consulta, conConexion)
            DataAdapter1.Fill(ds)
            DataAdapter1.Dispose()
            conConexion.Close()
        Catch exc As Exception
            MsgBox("Error en operación de lectura :" & exc.Message & " QUERY: " & consulta, MsgBoxStyle.Critical)
            conConexion.Close()
            ' The failure goes on to the caller, which would otherwise read a DataSet with no tables.
            Throw
        End Try

        Return ds

    End Function

    'Genérica que recibe un query y trata de ejecutarlo
    Public Function query(enviar_mensajes As Boolean, ByVal consulta As String) As Boolean
        Try
            conConexion.Open()

            Dim comm As New SQLiteCommand(consulta, conConexion)
            Dim numeroRegistros As Integer
            numeroRegistros = comm.ExecuteNonQuery
            comm.Dispose()
            conConexion.Close()

            If enviar_mensajes = True Then
                ' An Integer compared with Nothing is compared with 0, so an UPDATE matching no
                ' rows reports failure here. Without messages, the same case returns True.
                If numeroRegistros <> Nothing Then
                    MsgBox("La operación fue realizada correctamente", MsgBoxStyle.Information)
                    Return True
                Else
                    MsgBox("No fué posible realizar la operación solicitada: " & consulta)
                    Return False
                End If
            Else
                Return True
            End If
        Catch exc As Exception
            conConexion.Close()
            If (enviar_mensajes) Then
                MsgBox("No fué posible realizar la operación solicitada query: " & exc.Message)
            End If
            Return False


        End Try
    End Function

    ''' <summary>
    ''' No return type is declared, so callers get an Object holding a String.
    ''' </summary>
    Public Function numeromaximo()

        Dim Gcmd As New SQLiteCommand
        Dim numero_maximo As String
        Dim Gdr As SQLiteDataReader
        Dim consulta As String

        conectar()
        conConexion.Open()
        consulta = "SELECT MAX (DeficienciasControl.correlativo) AS Mayor FROM DeficienciasControl"

        Gcmd = New SQLiteCommand(consulta, conConexion)

        Gdr = Gcmd.ExecuteReader
        Gdr.Read()

        ' With an empty table, MAX yields NULL, which becomes an empty string. VB treats that as
        ' equal to Nothing, so the result turns into 0; for correlativos 1, 5 and 7 it is "7".
        numero_maximo = Gdr.Item(0).ToString()

        If numero_maximo = Nothing Then
            numero_maximo = 0
        End If

        Gdr.Close()
        conConexion.Close()

        Return numero_maximo

    End Function

    Public Function obtieneVersionBase() As Integer
        Dim consulta As String = "SELECT CosoApp.versionBase FROM CosoApp"
        conectar()

        Dim ds As DataSet
        ds = QueryAccess(consulta)
        ' Reads the first column of the first row, so CosoApp must have at least one row. A NULL
        ' version gives 0.
        If Not ds.Tables(0)(0)(0) Is DBNull.Value Then
            Return CInt(ds.Tables(0)(0)(0))
        End If
        Return 0
    End Function

    Public Function obtieneVersionBaseNueva() As Integer
        Dim consulta As String = "SELECT CosoApp.versionBase FROM CosoApp"
        ' Reads the same value as obtieneVersionBase, but from the temporary file.
        conectarBaseTemp()

        Dim ds As DataSet
        ds = QueryAccess(consulta)
        If Not ds.Tables(0)(0)(0) Is DBNull.Value Then
            Return CInt(ds.Tables(0)(0)(0))
        End If
        Return 0
    End Function


End Class
