''' <summary>
''' Holds one component evaluation, plus the details of one evaluated principle and one control
''' deficiency, and moves them between these properties and the ComponenteEvaluado,
''' PrincipioEvaluado and DeficienciasControl tables through an AccesoDatos instance. Each read
''' builds SQL text into the shared query field, calls a connect method and then QueryAccess. It
''' then either returns the DataSet with display-ready Spanish column captions, or passes it to a
''' private mapping routine that copies the first row into properties and blanks them when no row
''' comes back. The insert and update methods read those same properties, so they must be set or
''' loaded first. The full-list load fills ListaCompletaComponentes with new instances, and each of
''' these can be written through copiaComponente, which connects with conectarBaseTemp instead of
''' conectar.
''' </summary>
Public Class EvaluacionComponentes

    ''' <summary>
    ''' Each instance, including every one built while loading the full list, creates its own
    ''' AccesoDatos, and all reads and writes go through it.
    ''' </summary>
    Private datos As AccesoDatos = New AccesoDatos
    ''' <summary>
    ''' Scratch holder for SQL text. Every data method overwrites it before running, so it only
    ''' reflects the last statement built.
    ''' </summary>
    Private query As String
    Private idvalue As Integer
    Private idComponenteValue As Integer
    Private idPrincipioValue As Integer
    ''' <summary>
    ''' principioNombreValue is written by both the principle load and the deficiency load, so it
    ''' holds the name from whichever of those ran last.
    ''' </summary>
    Private principioNombreValue As String
    Private principioDescripcionValue As String
    Private principioPresentevalue As String
    Private madurezComponentevalue As String
    Private principioFuncionamientovalue As String
    Private principioNivelMadurezvalue As String
    Private principioExplicacionvalue As String
    ''' <summary>
    ''' The deficiencia fields are filled only by mapeoDeficienciaPrincipio or its blanking routine.
    ''' No insert or update here reads them, nor the principio fields.
    ''' </summary>
    Private deficienciaGraveValue As String
    Private deficienciaDescripcionValue As String
    Private deficienciaCorrelativoValue As String
    Private explicacionConclusionValue As String
    Private presentevalue As String
    Private presenteExplicacionValue As String
    Private funcionamientoValue As String
    Private funcionamientoExplicacionValue As String
    Private numeroNivelValue As Integer
    Private deficienciaComentarioValue As String
    Private deficienciaRelacionadaValue As String

    ''' <summary>
    ''' Stays Nothing until seleccionaListaCompletaComponente runs, and each such load replaces it
    ''' with a fresh list.
    ''' </summary>
    Private ListaCompletaComponentesValue As List(Of EvaluacionComponentes)

    Public Property id As Integer
        Get
            Return idvalue
        End Get
        Set(value As Integer)
            idvalue = value
        End Set
    End Property

    Public Property idComponente As Integer
        Get
            Return idComponenteValue
        End Get
        Set(value As Integer)
            idComponenteValue = value
        End Set
    End Property
    Public Property idPrincipio As Integer
        Get
            Return idPrincipioValue
        End Get
        Set(value As Integer)
            idPrincipioValue = value
        End Set
    End Property
    Public Property madurezComponente As String
        Get
            Return madurezComponentevalue
        End Get
        Set(value As String)
            madurezComponentevalue = value
        End Set
    End Property
    Public Property explicacionConclusion As String
        Get
            Return explicacionConclusionValue
        End Get
        Set(value As String)
            explicacionConclusionValue = value
        End Set
    End Property

    Public Property presente As String
        Get
            Return presentevalue
        End Get
        Set(value As String)
            presentevalue = value
        End Set
    End Property
    Public Property presenteExplicacion As String
        Get
            Return presenteExplicacionValue
        End Get
        Set(value As String)
            presenteExplicacionValue = value
        End Set
    End Property
    Public Property funcionamiento As String
        Get
            Return funcionamientoValue
        End Get
        Set(value As String)
            funcionamientoValue = value
        End Set
    End Property
    Public Property funcionamientoExplicacion As String
        Get
            Return funcionamientoExplicacionValue
        End Get
        Set(value As String)
            funcionamientoExplicacionValue = value
        End Set
    End Property
    ''' <summary>
    ''' Loads default this to 1 when the column is null, whereas the text properties default to an
    ''' empty string.
    ''' </summary>
    Public Property numeroNivel As Integer
        Get
            Return numeroNivelValue
        End Get
        Set(value As Integer)
            numeroNivelValue = value
        End Set
    End Property

    Public Property principioNombre As String
        Get
            Return principioNombreValue
        End Get
        Set(value As String)
            principioNombreValue = value
        End Set
    End Property
    Public Property principioDescripcion As String
        Get
            Return principioDescripcionValue
        End Get
        Set(value As String)
            principioDescripcionValue = value
        End Set
    End Property
    Public Property principioPresente As String
        Get
            Return principioPresentevalue
        End Get
        Set(value As String)
            principioPresentevalue = value
        End Set
    End Property

    Public Property principioFuncionamiento As String
        Get
            Return principioFuncionamientovalue
        End Get
        Set(value As String)
            principioFuncionamientovalue = value
        End Set
    End Property
    Public Property principioNivelMadurez As String
        Get
            Return principioNivelMadurezvalue
        End Get
        Set(value As String)
            principioNivelMadurezvalue = value
        End Set
    End Property
    Public Property principioExplicacion As String
        Get
            Return principioExplicacionvalue
        End Get
        Set(value As String)
            principioExplicacionvalue = value
        End Set
    End Property
    Public Property deficienciaCorrelativo As String
        Get
            Return deficienciaCorrelativoValue
        End Get
        Set(value As String)
            deficienciaCorrelativoValue = value
        End Set
    End Property
    Public Property deficienciaDescripcion As String
        Get
            Return deficienciaDescripcionValue
        End Get
        Set(value As String)
            deficienciaDescripcionValue = value
        End Set
    End Property
    Public Property deficienciaGrave As String
        Get
            Return deficienciaGraveValue
        End Get
        Set(value As String)
            deficienciaGraveValue = value
        End Set
    End Property
    Public Property deficienciaComentario As String
        Get
            Return deficienciaComentarioValue
        End Get
        Set(value As String)
            deficienciaComentarioValue = value
        End Set
    End Property
    Public Property deficienciaRelacionada As String
        Get
            Return deficienciaRelacionadaValue
        End Get
        Set(value As String)
            deficienciaRelacionadaValue = value
        End Set
    End Property
    ''' <summary>
    ''' Each full-list load assigns a new List, so a reference taken before a reload keeps pointing
    ''' at the old contents.
    ''' </summary>
    Public Property ListaCompletaComponentes As List(Of EvaluacionComponentes)
        Get
            Return ListaCompletaComponentesValue
        End Get
        Set(value As List(Of EvaluacionComponentes))
            ListaCompletaComponentesValue = value
        End Set
    End Property

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal. For example,
    ''' it's becomes it''s, which the database reads back as it's. Nothing becomes an empty string,
    ''' so an unset property is stored as '' rather than NULL. Only text goes through here, while
    ''' ids and numeroNivel are concatenated directly.
    ''' </summary>
    Private Function textoSql(valor As String) As String
        If valor Is Nothing Then
            Return ""
        End If
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Returns every evaluated principle of one component, joined to its name and description, for
    ''' display. Id is selected last so that a chosen row's Id can be passed to
    ''' seleccionarPrincipioEvaluado. Because of the INNER JOIN, an evaluation whose idPrincipio has
    ''' no match in Principios is left out. The parameter is untyped and concatenated unquoted, so
    ''' it must render as a number.
    ''' </summary>
    Public Function seleccionaPrincipioEvaluado(idComponente) As DataSet
        Dim ds As New DataSet

        query = "SELECT Principios.nombreCorto as [Nombre], Principios.descripcion as [Descripción Principio], " + _
                "PrincipioEvaluado.presente as [Está Presente], PrincipioEvaluado.funciona as [Funcionamiento], PrincipioEvaluado.nivelMadurez  as [Nivel de Madurez Principio], PrincipioEvaluado.explicacion  as [Explicación/Conclusión],PrincipioEvaluado.Id " + _
                "FROM Principios " + _
                    "INNER JOIN PrincipioEvaluado ON Principios.Id = PrincipioEvaluado.idPrincipio " + _
                "WHERE PrincipioEvaluado.idComponente = " & idComponente & ""


        ' Every read and write in this class except copiaComponente calls conectar right before
        ' QueryAccess.
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function

    ''' <summary>
    ''' Runs the same select as seleccionaPrincipioEvaluado, filtered by the evaluation's own Id,
    ''' and loads the result into the principio properties instead of returning it.
    ''' </summary>
    Public Sub seleccionarPrincipioEvaluado(idPrincipioEvaluado As Integer)
        Dim ds As New DataSet

        query = "SELECT Principios.nombreCorto as [Nombre], Principios.descripcion as [Descripción Principio], " + _
                "PrincipioEvaluado.presente as [Está Presente], PrincipioEvaluado.funciona as [Funcionamiento], PrincipioEvaluado.nivelMadurez  as [Nivel de Madurez Principio], PrincipioEvaluado.explicacion  as [Explicación/Conclusión],PrincipioEvaluado.Id " + _
                "FROM Principios " + _
                    "INNER JOIN PrincipioEvaluado ON Principios.Id = PrincipioEvaluado.idPrincipio " + _
                    "WHERE PrincipioEvaluado.Id = " & idPrincipioEvaluado & ""

        datos.conectar()
        ds = datos.QueryAccess(query)
        mapeoPrincipioEvaluado(ds)
    End Sub

    ''' <summary>
    ''' Uses only the first row. Nombre and the description are assigned directly, but the four
    ''' evaluation columns are skipped when DBNull. A null there therefore leaves the property
    ''' holding whatever an earlier load put in it, rather than clearing it.
    ''' </summary>
    Private Sub mapeoPrincipioEvaluado(ds As DataSet)
        If ds.Tables(0).Rows.Count > 0 Then
            Dim fila = ds.Tables(0)(0)
            principioNombre = fila("Nombre")
            principioDescripcion = fila("Descripción Principio")
            If fila("Está Presente") IsNot DBNull.Value Then
                principioPresente = fila("Está Presente")
            End If
            If fila("Funcionamiento") IsNot DBNull.Value Then
                principioFuncionamiento = fila("Funcionamiento")
            End If
            If fila("Nivel de Madurez Principio") IsNot DBNull.Value Then
                principioNivelMadurez = fila("Nivel de Madurez Principio")
            End If
            If fila("Explicación/Conclusión") IsNot DBNull.Value Then
                principioExplicacion = fila("Explicación/Conclusión")
            End If

        Else
            ' With no matching row, all six principio properties become empty strings.
            mapeoPrincipioEvaluadoVacio()
        End If
    End Sub

    Private Sub mapeoPrincipioEvaluadoVacio()
        principioNombre = ""
        principioDescripcion = ""
        principioPresente = ""
        principioFuncionamiento = ""
        principioNivelMadurez = ""
        principioExplicacion = ""
    End Sub
    ''' <summary>
    ''' Lists the deficiencies recorded for one component, each with the short name of its
    ''' principle. As with the principle list, the trailing Id is what
    ''' seleccionarDeficienciaPrincipio expects, and the INNER JOIN drops deficiencies whose
    ''' principle is absent from Principios.
    ''' </summary>
    Public Function verDeficienciasPrincipio(idComponente) As DataSet
        Dim ds As New DataSet

        query = "SELECT Principios.NombreCorto as [Principio], DeficienciasControl.correlativo as [N°], DeficienciasControl.Descripcion as [Descripción de deficiencias], DeficienciasControl.esGrave as [Es una Deficiencia Grave], " + _
                "DeficienciasControl.comentarios as [Comentarios/Controles compensatorios], DeficienciasControl.deficienciarelacionada as [Deficiencias relacionada con otro principio], DeficienciasControl.Id " + _
                "FROM DeficienciasControl " + _
                "INNER JOIN Principios ON DeficienciasControl.idPrincipio = Principios.Id " + _
                "WHERE DeficienciasControl.idComponente = " & idComponente & ""


        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function

    ''' <summary>
    ''' Loads one deficiency by its own Id into the deficiencia properties and principioNombre,
    ''' replacing any name set by seleccionarPrincipioEvaluado.
    ''' </summary>
    Public Sub seleccionarDeficienciaPrincipio(idDefecienciaControl As Integer)
        Dim ds As New DataSet

        query = "SELECT Principios.NombreCorto as [Principio], DeficienciasControl.correlativo as [N°], DeficienciasControl.Descripcion as [Descripción de deficiencias], DeficienciasControl.esGrave as [Es una Deficiencia Grave], " + _
                "DeficienciasControl.comentarios as [Comentarios/Controles compensatorios], DeficienciasControl.deficienciarelacionada as [Deficiencias relacionada con otro principio], DeficienciasControl.Id " + _
                "FROM DeficienciasControl " + _
                "INNER JOIN Principios ON DeficienciasControl.idPrincipio = Principios.Id " + _
                "WHERE DeficienciasControl.Id = " & idDefecienciaControl & ""

        datos.conectar()
        ds = datos.QueryAccess(query)
        mapeoDeficienciaPrincipio(ds)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the principle mapping. It reads the first row only, assigns the
    ''' name and correlativo directly, and skips the other four on DBNull, so those keep any value
    ''' from a previous load.
    ''' </summary>
    Private Sub mapeoDeficienciaPrincipio(ds As DataSet)
        If ds.Tables(0).Rows.Count > 0 Then
            Dim fila = ds.Tables(0)(0)
            principioNombre = fila("Principio")
            deficienciaCorrelativo = fila("N°")
            If fila("Descripción de deficiencias") IsNot DBNull.Value Then
                deficienciaDescripcion = fila("Descripción de deficiencias")
            End If
            If fila("Es una Deficiencia Grave") IsNot DBNull.Value Then
                deficienciaGrave = fila("Es una Deficiencia Grave")
            End If
            If fila("Comentarios/Controles compensatorios") IsNot DBNull.Value Then
                deficienciaComentario = fila("Comentarios/Controles compensatorios")
            End If
            If fila("Deficiencias relacionada con otro principio") IsNot DBNull.Value Then
                deficienciaRelacionada = fila("Deficiencias relacionada con otro principio")
            End If

        Else
            ' With no matching row, principioNombre and the five deficiencia properties become
            ' empty strings.
            mapeoDeficienciaPrincipioVacio()
        End If
    End Sub

    Private Sub mapeoDeficienciaPrincipioVacio()
        principioNombre = ""
        deficienciaCorrelativo = ""
        deficienciaDescripcion = ""
        deficienciaGrave = ""
        deficienciaComentario = ""
        deficienciaRelacionada = ""


    End Sub

    ''' <summary>
    ''' numeroNivel is written as a quoted literal like the text columns. Failures are reported only
    ''' through the message box, and the method returns normally either way.
    ''' </summary>
    Public Sub insertaEvaluarComponente()
        Try
            ' idComponente goes in unquoted while every text value passes through textoSql. The
            ' column list and the VALUES list must stay in the same order, with numeroNivel
            ' seventh. Nothing here checks whether a row for this component already exists.
            query = "INSERT INTO ComponenteEvaluado (idComponente,NivelMadurez,Explicacion,Presente,PresenteExplicacion,Funcionamiento,numeroNivel,FuncionamientoExplicacion) " + _
                "VALUES (" & idComponente.ToString & " , '" & textoSql(madurezComponente) & "' , '" & textoSql(explicacionConclusion) & "' , '" & textoSql(presente) & "' , '" & textoSql(presenteExplicacion) & "' , '" & textoSql(funcionamiento) & "' ,'" & numeroNivel & "' ,'" & textoSql(funcionamientoExplicacion) & "')"
            datos.conectar()
            datos.QueryAccess(query)
            MsgBox("Se ha registrado satisfactoriamente la evaluación del Componente", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Error al Insertar la Evaluación " + ex.Message)
        End Try
    End Sub

    Public Sub actualizaEvaluacionComponente()
        Try
            ' Sets every evaluation column from the current properties on all rows whose
            ' idComponente matches. The method does not check how many rows changed before showing
            ' the success message.
            query = "UPDATE ComponenteEvaluado " + _
                  "SET NivelMadurez = '" & textoSql(madurezComponente) & "', Explicacion = '" & textoSql(explicacionConclusion) & "', Presente = '" & textoSql(presente) & "', PresenteExplicacion = '" & textoSql(presenteExplicacion) & "', funcionamiento = '" & textoSql(funcionamiento) & "', funcionamientoExplicacion = '" & textoSql(funcionamientoExplicacion) & "', numeroNivel = '" & numeroNivel & "' " + _
                  "WHERE idComponente = " & idComponente & ""
            datos.conectar()
            datos.QueryAccess(query)
            MsgBox("Se ha registrado satisfactoriamente la evaluación del Componente", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Error al Insertar la Evaluación " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the evaluation of one component into this instance's main properties. The parameter is
    ''' untyped and concatenated unquoted, and it is never copied into idComponente, which changes
    ''' only when a row is found.
    ''' </summary>
    Public Sub seleccionaComponente(idComponenteSeleccionado)
        Dim ds As New DataSet

        query = "SELECT ComponenteEvaluado.explicacion, ComponenteEvaluado.nivelMadurez, ComponenteEvaluado.presente, " + _
                "ComponenteEvaluado.presenteExplicacion, ComponenteEvaluado.funcionamiento, ComponenteEvaluado.funcionamientoExplicacion,ComponenteEvaluado.idComponente,ComponenteEvaluado.numeroNivel " + _
                "FROM ComponenteEvaluado " + _
                "WHERE " + _
                 " ComponenteEvaluado.idComponente = " & idComponenteSeleccionado & ""

        datos.conectar()
        ds = datos.QueryAccess(query)
        mapeoDatos(ds)
    End Sub

    ''' <summary>
    ''' Unlike the principle and deficiency mappings, every nullable column is reset here, so
    ''' nothing stale survives a reload. For example, a row with presente NULL and numeroNivel NULL
    ''' gives presente = "" and numeroNivel = 1.
    ''' </summary>
    Private Sub mapeoDatos(ds As DataSet)
        If ds.Tables(0).Rows.Count > 0 Then
            Dim fila = ds.Tables(0)(0)
            idComponente = fila("idComponente")
            If fila("explicacion") Is DBNull.Value Then
                explicacionConclusion = ""
            Else
                explicacionConclusion = fila("explicacion")
            End If
            If fila("nivelMadurez") Is DBNull.Value Then
                madurezComponente = ""
            Else
                madurezComponente = fila("nivelMadurez")
            End If
            If fila("presente") Is DBNull.Value Then
                presente = ""
            Else
                presente = fila("presente")
            End If
            If fila("presenteExplicacion") Is DBNull.Value Then
                presenteExplicacion = ""
            Else
                presenteExplicacion = fila("presenteExplicacion")
            End If
            If fila("funcionamiento") Is DBNull.Value Then
                funcionamiento = ""
            Else
                funcionamiento = fila("funcionamiento")
            End If
            If fila("funcionamientoExplicacion") Is DBNull.Value Then
                funcionamientoExplicacion = ""
            Else
                funcionamientoExplicacion = fila("funcionamientoExplicacion")
            End If
            If fila("numeroNivel") Is DBNull.Value Then
                numeroNivel = 1
            Else
                numeroNivel = fila("numeroNivel")
            End If
        Else
            mapeoSinDatos()
        End If
    End Sub


    ''' <summary>
    ''' Clears only the text fields. idComponente and numeroNivel keep their current values.
    ''' </summary>
    Private Sub mapeoSinDatos()
        explicacionConclusion = ""
        madurezComponente = ""
        presente = ""
        presenteExplicacion = ""
        funcionamiento = ""
        funcionamientoExplicacion = ""
    End Sub

    ''' <summary>
    ''' Reads every row of ComponenteEvaluado with no filter and no ORDER BY, so the list follows
    ''' whatever order the database returns.
    ''' </summary>
    Public Sub seleccionaListaCompletaComponente()
        Dim ds As New DataSet

        query = "SELECT ComponenteEvaluado.idComponente, ComponenteEvaluado.NivelMadurez, ComponenteEvaluado.Explicacion, ComponenteEvaluado.Presente, ComponenteEvaluado.PresenteExplicacion, ComponenteEvaluado.Funcionamiento, ComponenteEvaluado.FuncionamientoExplicacion, ComponenteEvaluado.numeroNivel  FROM ComponenteEvaluado"
        datos.conectar()
        ds = datos.QueryAccess(query)
        mapeoCompletoListaDatos(ds)
    End Sub


    Private Sub mapeoCompletoListaDatos(ds As DataSet)
        ' The list is created before the row check, so an empty table leaves an empty list rather
        ' than Nothing.
        ListaCompletaComponentes = New List(Of EvaluacionComponentes)
        If ds.Tables(0).Rows.Count > 0 Then
            For Each fila In ds.Tables(0).Rows
                ' Each row becomes a separate instance with the same defaults as mapeoDatos: ""
                ' for null text and 1 for null numeroNivel. The SELECT names NivelMadurez and
                ' Explicacion while the lookups use lowercase. DataRow name lookup falls back to a
                ' case-insensitive match, so any renamed column must stay equal apart from case.
                Dim componente As New EvaluacionComponentes
                componente.idComponente = fila("idComponente")

                If fila("nivelMadurez") Is DBNull.Value Then
                    componente.madurezComponente = ""
                Else
                    componente.madurezComponente = fila("nivelMadurez")
                End If
                If fila("explicacion") Is DBNull.Value Then
                    componente.explicacionConclusion = ""
                Else
                    componente.explicacionConclusion = fila("explicacion")
                End If
                If fila("presente") Is DBNull.Value Then
                    componente.presente = ""
                Else
                    componente.presente = fila("presente")
                End If
                If fila("presenteExplicacion") Is DBNull.Value Then
                    componente.presenteExplicacion = ""
                Else
                    componente.presenteExplicacion = fila("presenteExplicacion")
                End If
                If fila("funcionamiento") Is DBNull.Value Then
                    componente.funcionamiento = ""
                Else
                    componente.funcionamiento = fila("funcionamiento")
                End If
                If fila("funcionamientoExplicacion") Is DBNull.Value Then
                    componente.funcionamientoExplicacion = ""
                Else
                    componente.funcionamientoExplicacion = fila("funcionamientoExplicacion")
                End If
                If fila("numeroNivel") Is DBNull.Value Then
                    componente.numeroNivel = 1
                Else
                    componente.numeroNivel = fila("numeroNivel")
                End If
                ListaCompletaComponentes.Add(componente)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Writes this instance's evaluation with the same INSERT as insertaEvaluarComponente, but
    ''' after conectarBaseTemp rather than conectar. It reports the outcome through its return value
    ''' instead of a success message, though a failure still shows a message box before returning
    ''' False. Each item of ListaCompletaComponentes carries every property this statement reads.
    ''' </summary>
    Public Function copiaComponente() As Boolean
        Try
            query = "INSERT INTO ComponenteEvaluado (idComponente,NivelMadurez,Explicacion,Presente,PresenteExplicacion,Funcionamiento,numeroNivel,FuncionamientoExplicacion) " + _
                "VALUES (" & idComponente.ToString & " , '" & textoSql(madurezComponente) & "' , '" & textoSql(explicacionConclusion) & "' , '" & textoSql(presente) & "' , '" & textoSql(presenteExplicacion) & "' , '" & textoSql(funcionamiento) & "' ,'" & numeroNivel & "' ,'" & textoSql(funcionamientoExplicacion) & "')"
            datos.conectarBaseTemp()
            datos.QueryAccess(query)
        Catch ex As Exception
            MsgBox("Error al Insertar la Evaluación " + ex.Message)
            Return False
        End Try
        ' Reached only when neither the connect call nor the query threw.
        Return True
    End Function
End Class
