''' <summary>
''' Reads, writes and counts evaluation records in a database reached through AccesoDatos. The
''' instance properties are the shared state. seleccionaEvaluacion and
''' seleccionaEvaluacionesComponentes fill them from the EvaluacionGeneral and ComponenteEvaluado
''' tables through the private mapping methods. insertarEvaluacion, actualizaEvaluacionGeneral and
''' copiarEvaluacionGral read the same properties back into SQL text built by concatenation, with
''' each value passed through textoSQL. The shared obtieneTotal functions are independent and run
''' single count queries. Every instance method calls a connect method on datos right before
''' QueryAccess, so that call decides where its statement runs.
''' </summary>
Public Class EvaluacionGeneral
    ''' <summary>
    ''' One AccesoDatos shared by all instance methods. Each method connects it again before its own
    ''' query, so no method relies on a connection opened by an earlier call.
    ''' </summary>
    Private datos As AccesoDatos = New AccesoDatos
    ''' <summary>
    ''' Holds the SQL text of the statement being run. Every instance method overwrites it first, so
    ''' between calls it holds only the last statement built.
    ''' </summary>
    Private query As String

    ''' <summary>
    ''' Set only by mapeoDatos and mapeoSinDatos. actualizaEvaluacionGeneral puts it in its WHERE
    ''' clause, so an update targets the row loaded last. After an empty load it is 0.
    ''' </summary>
    Public Property id() As Integer
    Public Property operaciones() As String
    Public Property informacion() As String
    Public Property cumplimiento() As String
    Public Property madurez() As String
    Public Property conclusion() As String
    Public Property funcionamiento() As String
    Public Property efectivo() As String
    ''' <summary>
    ''' Stays Nothing until seleccionaEvaluacionesComponentes runs. Each load assigns a new list
    ''' rather than adding to the old one.
    ''' </summary>
    Public Property evaluaComponentes() As List(Of EvaluacionComponentes)
    Public Property ministerio() As String
    Public Property servicio() As String
    Public Property subServicio() As String


    ''' <summary>
    ''' Replaces every scalar property. This method does not catch errors, so a failed query
    ''' propagates to the caller.
    ''' </summary>
    Public Sub seleccionaEvaluacion()
        Dim ds As DataSet = New DataSet
        ' mapeoDatos looks these columns up by name. Renaming or dropping one here makes the
        ' matching lookup fail when the row is read.
        query = "SELECT EvaluacionGeneral.Operaciones, EvaluacionGeneral.Informacion, EvaluacionGeneral.Cumplimiento, EvaluacionGeneral.MadurezSistema, " &
            "EvaluacionGeneral.FuncionanJuntos, EvaluacionGeneral.esEfectivo, EvaluacionGeneral.Fundamentos,EvaluacionGeneral.Id," &
            "EvaluacionGeneral.Ministerio,EvaluacionGeneral.Servicio,EvaluacionGeneral.Subservicio FROM EvaluacionGeneral"
        datos.conectar()
        ds = datos.QueryAccess(query)
        ' mapeoDatos reads Tables(0), so QueryAccess must return a DataSet with at least one
        ' table, even when it holds no rows.
        mapeoDatos(ds)
    End Sub
    Public Sub seleccionaEvaluacionesComponentes()
        Dim ds As DataSet = New DataSet
        ' The column names must match the ROW(...) lookups in mapeoComponentesEvalua. The rows are
        ' mapped in the order the database returns them, because there is no ORDER BY.
        query = "SELECT ComponenteEvaluado.idComponente, ComponenteEvaluado.NivelMadurez, ComponenteEvaluado.Presente, ComponenteEvaluado.Funcionamiento, " &
            "ComponenteEvaluado.Explicacion, ComponenteEvaluado.numeroNivel FROM ComponenteEvaluado"
        datos.conectar()
        ds = datos.QueryAccess(query)
        mapeoComponentesEvalua(ds)
    End Sub

    Public Sub insertarEvaluacion()
        ' Errors are shown in a message box and not rethrown, so callers cannot tell whether the
        ' insert succeeded.
        Try
            ' Each column pairs with the VALUES item in the same position, for example
            ' MadurezSistema with madurez and Fundamentos with conclusion. Id is not listed, so
            ' its value comes from the table's own definition.
            query = "INSERT INTO EvaluacionGeneral (Operaciones,Informacion,Cumplimiento,MadurezSistema,FuncionanJuntos,esEfectivo,Fundamentos,Ministerio,Servicio,Subservicio) " &
            "VALUES ('" + textoSQL(operaciones) + "' , '" + textoSQL(informacion) + "' , '" + textoSQL(cumplimiento) + "' , '" + textoSQL(madurez) + "' , '" + textoSQL(funcionamiento) + "' , '" + textoSQL(efectivo) + "' ,'" + textoSQL(conclusion) + "' ,'" + textoSQL(ministerio) + "' ,'" + textoSQL(servicio) + "' ,'" + textoSQL(subServicio) + "' )"
            datos.conectar()
            datos.QueryAccess(query)
        Catch ex As Exception
            MsgBox("Error al Insertar la Evaluación " & ex.Message)
        End Try
    End Sub

    Public Sub actualizaEvaluacionGeneral()
        Try
            ' All ten text columns are written every time, so a property left empty overwrites the
            ' stored text with an empty string. id is an Integer and is concatenated without
            ' quotes.
            query = "UPDATE EvaluacionGeneral SET Operaciones = '" + textoSQL(operaciones) + "', Informacion = '" + textoSQL(informacion) + "', Cumplimiento = '" + textoSQL(cumplimiento) + "', " &
                "MadurezSistema = '" + textoSQL(madurez) + "', FuncionanJuntos = '" + textoSQL(funcionamiento) + "', esEfectivo = '" + textoSQL(efectivo) + "', Fundamentos = '" + textoSQL(conclusion) + "', Ministerio = '" + textoSQL(ministerio) + "', Servicio = '" + textoSQL(servicio) + "', Subservicio = '" + textoSQL(subServicio) + "' " &
                "WHERE id = " & id & " "

            datos.conectar()
            datos.QueryAccess(query)
        Catch ex As Exception
            MsgBox("Error en actualizaEvaluacionGeneral " & ex.Message)
        End Try
    End Sub
    Private Sub mapeoDatos(ds As DataSet)
        ' Only the first returned row is mapped. The query has no WHERE or ORDER BY, so with
        ' several rows, which one is read depends on the database. Id is read without a DBNull
        ' check, unlike the text columns.
        If ds.Tables(0).Rows.Count() <> 0 Then
            id = ds.Tables(0)(0)("Id")
            ' A NULL column becomes an empty string, so callers never get Nothing from these
            ' properties after a load.
            If ds.Tables(0)(0)("Operaciones") Is DBNull.Value Then
                operaciones = ""
            Else
                operaciones = ds.Tables(0)(0)("Operaciones")
            End If

            If ds.Tables(0)(0)("Informacion") Is DBNull.Value Then
                informacion = ""
            Else
                informacion = ds.Tables(0)(0)("Informacion")
            End If

            If ds.Tables(0)(0)("Cumplimiento") Is DBNull.Value Then
                cumplimiento = ""
            Else
                cumplimiento = ds.Tables(0)(0)("Cumplimiento")
            End If

            If ds.Tables(0)(0)("MadurezSistema") Is DBNull.Value Then
                madurez = ""
            Else
                madurez = ds.Tables(0)(0)("MadurezSistema")
            End If

            If ds.Tables(0)(0)("Fundamentos") Is DBNull.Value Then
                conclusion = ""
            Else
                conclusion = ds.Tables(0)(0)("Fundamentos")
            End If

            If ds.Tables(0)(0)("FuncionanJuntos") Is DBNull.Value Then
                funcionamiento = ""
            Else
                funcionamiento = ds.Tables(0)(0)("FuncionanJuntos")
            End If

            If ds.Tables(0)(0)("esEfectivo") Is DBNull.Value Then
                efectivo = ""
            Else
                efectivo = ds.Tables(0)(0)("esEfectivo")
            End If

            If ds.Tables(0)(0)("Ministerio") Is DBNull.Value Then
                ministerio = ""
            Else
                ministerio = ds.Tables(0)(0)("Ministerio")
            End If

            If ds.Tables(0)(0)("Servicio") Is DBNull.Value Then
                servicio = ""
            Else
                servicio = ds.Tables(0)(0)("Servicio")
            End If

            If ds.Tables(0)(0)("Subservicio") Is DBNull.Value Then
                subServicio = ""
            Else
                subServicio = ds.Tables(0)(0)("Subservicio")
            End If

        Else
            ' With an empty table, id is 0 and every text property is empty.
            mapeoSinDatos()
        End If
    End Sub
    ''' <summary>
    ''' Leaves evaluaComponentes untouched. Only the scalar properties are reset.
    ''' </summary>
    Private Sub mapeoSinDatos()
        id = 0
        operaciones = ""
        informacion = ""
        cumplimiento = ""
        madurez = ""
        conclusion = ""
        funcionamiento = ""
        efectivo = ""
        ministerio = ""
        servicio = ""
        subServicio = ""
    End Sub
    Private Sub mapeoComponentesEvalua(ds As DataSet)
        Dim ComponentesEvaluados As EvaluacionComponentes
        ' The list holds only the rows that exist. If the table lacks some component ids, they are
        ' not added here, unlike the empty-table case.
        If ds.Tables(0).Rows.Count() <> 0 Then
            ' Replaces any earlier list. For example, a table with rows for components 1 and 3
            ' gives a list of two items, while an empty table gives the five defaults.
            evaluaComponentes = New List(Of EvaluacionComponentes)
            For Each ROW As DataRow In ds.Tables(0).Rows
                ComponentesEvaluados = New EvaluacionComponentes
                With ComponentesEvaluados
                    ' There is no DBNull check here. A NULL idComponente fails the conversion, and
                    ' the exception reaches the caller of seleccionaEvaluacionesComponentes
                    ' because no Try surrounds it.
                    .idComponente = ROW("idComponente")
                    If ROW("NivelMadurez") Is DBNull.Value Then
                        ' A NULL text column becomes "Sin Evaluar", the same text used for
                        ' components with no row at all.
                        .madurezComponente = "Sin Evaluar"
                    Else
                        .madurezComponente = ROW("NivelMadurez")
                    End If
                    If ROW("Presente") Is DBNull.Value Then
                        .presente = "Sin Evaluar"
                    Else
                        .presente = ROW("Presente")
                    End If
                    If ROW("Funcionamiento") Is DBNull.Value Then
                        .funcionamiento = "Sin Evaluar"
                    Else
                        .funcionamiento = ROW("Funcionamiento")
                    End If
                    If ROW("Explicacion") Is DBNull.Value Then
                        .explicacionConclusion = "Sin Evaluar"
                    Else
                        .explicacionConclusion = ROW("Explicacion")
                    End If
                    If ROW("numeroNivel") Is DBNull.Value Then
                        ' A NULL level defaults to 1, matching the default in
                        ' mapeoSINComponentesEvalua.
                        .numeroNivel = 1
                    Else
                        ' The cell value is an Object and is converted implicitly to the
                        ' property's type.
                        .numeroNivel = ROW("numeroNivel")
                    End If
                End With

                evaluaComponentes.Add(ComponentesEvaluados)
            Next
        Else
            ' A table with no rows still yields a full list of five components, so code reading
            ' evaluaComponentes after a load always finds items to show.
            mapeoSINComponentesEvalua()
        End If
    End Sub
    ''' <summary>
    ''' Builds five unevaluated components with ids 1 to 5, each at level 1.
    ''' </summary>
    Private Sub mapeoSINComponentesEvalua()
        ' Creates a new list, so any list from an earlier load is discarded rather than extended.
        evaluaComponentes = New List(Of EvaluacionComponentes)
        Dim ComponentesEvaluados As EvaluacionComponentes
        ' The ids 1 to 5 are hard-coded here. Loaded rows are not limited to these ids.
        For idComp As Integer = 1 To 5
            ComponentesEvaluados = New EvaluacionComponentes
            With ComponentesEvaluados
                .idComponente = idComp
                .madurezComponente = "Sin Evaluar"
                .presente = "Sin Evaluar"
                .funcionamiento = "Sin Evaluar"
                .explicacionConclusion = "Sin Evaluar"
                .numeroNivel = 1
            End With

            evaluaComponentes.Add(ComponentesEvaluados)
        Next
    End Sub
    ''' <summary>
    ''' count(*) without GROUP BY always returns exactly one row, so cell (0)(0)(0) always exists.
    ''' An empty table yields 0. Each counter creates its own AccesoDatos instead of using the
    ''' instance field.
    ''' </summary>
    Public Shared Function obtieneTotalComponente() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [ComponenteEvaluado]  FROM ComponenteEvaluado"
        datos.conectar()
        ds = datos.QueryAccess(query)
        ' Tables(0)(0)(0) is the first column of the first row, which is the count. The Object is
        ' converted implicitly to Integer on return.
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Follows the same steps as obtieneTotalComponente. The bracketed alias only names the column,
    ''' since the value is read by position.
    ''' </summary>
    Public Shared Function obtieneTotalDeficiencias() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [DeficienciasControl]  FROM DeficienciasControl"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Counts every EvaluacionGeneral row. seleccionaEvaluacion, by contrast, maps just one row
    ''' even when this returns more than 1.
    ''' </summary>
    Public Shared Function obtieneTotalEvaluacionGral() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [EvaluacionGeneral]  FROM EvaluacionGeneral"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Follows the same pattern, with a fresh AccesoDatos, so calling it does not change the
    ''' connection of any instance's datos field.
    ''' </summary>
    Public Shared Function obtieneTotalPuntos() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [EvaluacionPuntoInteres]  FROM EvaluacionPuntoInteres"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Follows the same pattern, and an empty PrincipioEvaluado table returns 0.
    ''' </summary>
    Public Shared Function obtieneTotalPrincipios() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [PrincipioEvaluado]  FROM PrincipioEvaluado"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Follows the same pattern, and its only input is the PuntoInteres table.
    ''' </summary>
    Public Shared Function obtieneTotalInteres() As Integer
        Dim ds As DataSet
        Dim datos As AccesoDatos = New AccesoDatos
        Dim query As String
        query = "SELECT count(*) as [PuntoInteres]  FROM PuntoInteres"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds.Tables(0)(0)(0)
    End Function

    ''' <summary>
    ''' Uses the same INSERT as insertarEvaluacion, but on the connection opened by
    ''' conectarBaseTemp. It returns False only when an exception is caught, after the message box
    ''' is shown. Otherwise it returns True.
    ''' </summary>
    Public Function copiarEvaluacionGral() As Boolean
        Try
            query = "INSERT INTO EvaluacionGeneral (Operaciones,Informacion,Cumplimiento,MadurezSistema,FuncionanJuntos,esEfectivo,Fundamentos,Ministerio,Servicio,Subservicio) " &
            "VALUES ('" + textoSQL(operaciones) + "' , '" + textoSQL(informacion) + "' , '" + textoSQL(cumplimiento) + "' , '" + textoSQL(madurez) + "' , '" + textoSQL(funcionamiento) + "' , '" + textoSQL(efectivo) + "' ,'" + textoSQL(conclusion) + "' ,'" + textoSQL(ministerio) + "' ,'" + textoSQL(servicio) + "' ,'" + textoSQL(subServicio) + "' )"
            ' The connect call is the only step that differs from insertarEvaluacion. Later
            ' instance methods call conectar again before their own queries.
            datos.conectarBaseTemp()
            datos.QueryAccess(query)
        Catch ex As Exception
            MsgBox("Error en copiarEvaluacionGral " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Doubles single quotes so the value stays inside its '...' literal. For example, O'Brien
    ''' becomes O''Brien. Nothing else in the text is escaped.
    ''' </summary>
    Private Shared Function textoSQL(valor As String) As String
        ' Uses the Visual Basic Replace function, which replaces every occurrence and not just the
        ' first, so a value holding two quotes gets both of them doubled.
        Return Replace(valor, "'", "''")
    End Function
End Class
