''' <summary>
''' Each test runs against its own copy of the shipped database, placed where
''' AdministracionBD.respladoBase would have placed it, and closes the message boxes the code shows.
''' </summary>
Public MustInherit Class TestBase
    Implements IDisposable

    Protected ReadOnly Carpeta As String = Path.Combine(Path.GetTempPath(), "coso-" & Guid.NewGuid().ToString("N"))
    ''' <summary>The text of every message box shown during the test, in order.</summary>
    Protected ReadOnly Mensajes As New List(Of String)
    ''' <summary>The button each message box is answered with.</summary>
    Protected Respuesta As DialogResult = DialogResult.OK
    Private WithEvents cierraMensajes As New Timer With {.Interval = 50, .Enabled = True}

    Sub New()
        Directory.CreateDirectory(Carpeta)
        File.Copy(Path.Combine(My.Application.Info.DirectoryPath, "COSO3DB.db"), Path.Combine(Carpeta, "COSO3DB.db"))
        GLOBALES.RUTA_BASE = Carpeta
        GLOBALES.RUTA_MODIFICADA = True
    End Sub

    Private Sub cierraMensajes_Tick(sender As Object, e As EventArgs) Handles cierraMensajes.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                Dim texto = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(If(texto Is Nothing, f.Text, CStr(texto.GetValue(f))))
                f.DialogResult = Respuesta
            End If
        Next
    End Sub

    ''' <summary>Runs a query on the test's database and gives back its first table.</summary>
    Protected Function Consulta(sql As String) As DataTable
        Dim datos As New AccesoDatos
        datos.conectar()
        Return datos.QueryAccess(sql).Tables(0)
    End Function

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        cierraMensajes.Dispose()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Data.SQLite.SQLiteConnection.ClearAllPools()
        Try
            Directory.Delete(Carpeta, True)
        Catch ex As IOException
        End Try
    End Sub

End Class
