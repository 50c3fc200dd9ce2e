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
    ''' <summary>The file each open or save dialog is answered with; Nothing cancels it.</summary>
    Protected ArchivoElegido As String
    Private WithEvents cierraMensajes As New Timer With {.Interval = 50, .Enabled = True}
    ''' <summary>How many ticks each message box has waited for the focus.</summary>
    Private ReadOnly esperandoFoco As New Dictionary(Of Form, Integer)

    Sub New()
        Directory.CreateDirectory(Carpeta)
        File.Copy(Path.Combine(My.Application.Info.DirectoryPath, "COSO3DB.db"), Path.Combine(Carpeta, "COSO3DB.db"))
        GLOBALES.RUTA_BASE = Carpeta
        GLOBALES.RUTA_MODIFICADA = True
        ' Mono's file dialogs keep their last folder and recent files in these two files and rewrite them without
        ' truncating, which leaves broken XML behind; each test starts without them.
        Dim casa = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        File.Delete(Path.Combine(casa, ".mono", "mwf_config"))
        File.Delete(Path.Combine(casa, ".recently-used"))
    End Sub

    Private Sub cierraMensajes_Tick(sender As Object, e As EventArgs) Handles cierraMensajes.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                ' A box is answered once it has the focus, as a person answers it, since the screens refresh when
                ' it hands the focus back; one that gets no focus is answered after two seconds.
                esperandoFoco(f) = If(esperandoFoco.ContainsKey(f), esperandoFoco(f), 0) + 1
                If f IsNot Form.ActiveForm AndAlso esperandoFoco(f) < 40 Then Continue For
                Dim texto = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mensajes.Add(If(texto Is Nothing, f.Text, CStr(texto.GetValue(f))))
                f.DialogResult = Respuesta
            ElseIf f.GetType().Name = "DialogForm" Then
                ' Mono's file dialogs: the file is typed into the dialog's name box and accepted.
                Dim campos = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                Dim dialogo = f.GetType().GetField("owner", campos).GetValue(f)
                If ArchivoElegido Is Nothing Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    GetType(FileDialog).GetField("fileNameComboBox", campos).GetValue(dialogo).Text = ArchivoElegido
                    GetType(FileDialog).GetField("openSaveButton", campos).GetValue(dialogo).PerformClick()
                End If
            End If
        Next
    End Sub

    ''' <summary>Runs a query on the test's database and gives back its first table, if any.</summary>
    Protected Function Consulta(sql As String) As DataTable
        Dim datos As New AccesoDatos
        datos.conectar()
        Return datos.QueryAccess(sql).Tables.Cast(Of DataTable)().FirstOrDefault()
    End Function

    ''' <summary>Runs accion on the next shown form of type T (a dialog opened by the code), then closes it.</summary>
    Protected Sub AlAbrir(Of T As Form)(accion As Action(Of T))
        Dim reloj As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler reloj.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                                   If f Is Nothing Then Return
                                   reloj.Dispose()
                                   accion(f)
                                   If Not f.IsDisposed Then f.Close()
                               End Sub
    End Sub

    ''' <summary>Runs the message loop, as the program's own does, until hecho holds or the seconds pass.</summary>
    Protected Shared Sub Espera(hecho As Func(Of Boolean), Optional segundos As Integer = 5)
        Dim limite = Date.Now.AddSeconds(segundos)
        Do Until hecho() OrElse Date.Now > limite
            Application.DoEvents()
            Application.RaiseIdle(EventArgs.Empty)
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Protected Function Deficiencia(idComponente As Integer, idPrincipio As Integer, idPunto As Integer, numero As String) As Integer
        Dim d As New DeficienciaControl With {.idComponente = idComponente, .idPrincipio = idPrincipio, .idPuntoInteres = idPunto,
            .descripcion = "Deficiencia " & numero, .correlativo = numero, .planFecha = "2026-12-31", .planMedidas = "Corregirla",
            .planResponsable = "Jefe de control", .esGrave = "SI", .consideracionGravedad = "Afecta objetivos"}
        d.AgregarDeficiencia()
        Return CInt(Consulta("SELECT max(Id) FROM DeficienciasControl").Rows(0)(0))
    End Function

    Protected Sub EvaluaPrincipio(idComponente As Integer, idPrincipio As Integer, nivel As String)
        Dim evaluacion As New EvaluacionPrincipios(idPrincipio) With {.idcomponente = idComponente, .Presente = "SI",
            .funcionamiento = "SI", .Explicacion = "Explicación de l'auditor", .nivelMadurezPrincipio = nivel}
        evaluacion.InsertarEvaluacionPrincipio()
    End Sub

    Protected Sub EvaluaComponente(idComponente As Integer, madurez As String)
        Dim evaluacion As New EvaluacionComponentes With {.idComponente = idComponente, .madurezComponente = madurez, .presente = "SI",
            .funcionamiento = "SI", .explicacionConclusion = "Conclusión " & idComponente, .presenteExplicacion = "", .funcionamientoExplicacion = ""}
        evaluacion.insertaEvaluarComponente()
    End Sub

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
