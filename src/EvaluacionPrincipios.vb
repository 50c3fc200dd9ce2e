''' <summary>
''' Loads, edits and stores one row of the PrincipioEvaluado table, and reads the related points of
''' interest and deficiencies, through an AccesoDatos instance that both constructors create. Every
''' database method writes its SQL text into the shared query field, calls datos.conectar
''' (copiarPrincipio calls conectarBaseTemp instead) and then passes the text to datos.QueryAccess.
''' The constructor that takes a principle id copies the first matching row into the properties, and
''' ActualizaEvaluacionPrincipio later writes them back by id; the two insert methods write the
''' current property values as a new row. The select methods fill one of three list properties
''' through private mapping routines that turn DBNull into an empty string, a default word or an
''' untouched default.
''' </summary>
Public Class EvaluacionPrincipios
    Private datos As AccesoDatos
    ''' <summary>
    ''' Scratch buffer for the SQL text; each database method overwrites it just before use, so it
    ''' never carries a statement from one call to the next.
    ''' </summary>
    Private query As String
    ''' <summary>
    ''' Primary key of the loaded PrincipioEvaluado row; mapearSinEvaluacion sets it to 0 when no
    ''' row was found.
    ''' </summary>
    Private idValue As Integer
    Private idcomponentevalue As Integer
    Private idPrincipioValue As Integer
    Private idPuntointeresValue As Integer
    Private puntoInteresValue As String
    Private nivelMadurezPuntoInteresValue As String
    Private nivelMadurezPrincipioValue As String
    Private explicacionValue As String
    Private presenteValue As String
    Private presenteExplicacionValue As String
    Private funcionandoValue As String
    Private funcionandoExplicacionValue As String
    Private correlativoValue As String
    Private nombreCortoValue As String
    Private nombrePrincipioValue As String
    ''' <summary>
    ''' Filled only by seleccionaPrincipiosEvaluados, with one new item per joined row; it stays
    ''' Nothing until that method runs.
    ''' </summary>
    Private evaluacionesPrincipiosValue As List(Of EvaluacionPrincipios)
    ''' <summary>
    ''' Filled only by seleccionarEvaluacionPuntos; every call replaces the list instead of
    ''' appending to it.
    ''' </summary>
    Private evaluacionesPuntosValue As List(Of EvaluacionPuntoInteres)
    ''' <summary>
    ''' Filled only by seleccionarListaCompletaPrincipios, holding every PrincipioEvaluado row with
    ''' no filter.
    ''' </summary>
    Private listaCompletaPrincipiosValue As List(Of EvaluacionPrincipios)

    Public Property id() As Integer
        Get

            Return idValue

        End Get
        Set(ByVal value As Integer)
            idValue = value
        End Set
    End Property
    Public Property idcomponente() As Integer
        Get

            Return idcomponentevalue

        End Get
        Set(ByVal value As Integer)
            idcomponentevalue = value
        End Set
    End Property
    Public Property idprincipio() As Integer
        Get

            Return idPrincipioValue

        End Get
        Set(ByVal value As Integer)
            idPrincipioValue = value

        End Set
    End Property
    Public Property idpuntointeres() As Integer
        Get

            Return idPuntointeresValue

        End Get
        Set(ByVal value As Integer)
            idPuntointeresValue = value

        End Set
    End Property
    Public Property puntoInteres() As String
        Get

            Return puntoInteresValue

        End Get
        Set(ByVal value As String)
            puntoInteresValue = value

        End Set
    End Property
    Public Property nivelMadurezPuntoInteres() As String
        Get

            Return nivelMadurezPuntoInteresValue

        End Get
        Set(ByVal value As String)
            nivelMadurezPuntoInteresValue = value

        End Set
    End Property
    Public Property nivelMadurezPrincipio() As String
        Get

            Return nivelMadurezPrincipioValue

        End Get
        Set(ByVal value As String)
            nivelMadurezPrincipioValue = value

        End Set
    End Property
    Public Property Explicacion() As String
        Get

            Return explicacionValue

        End Get
        Set(ByVal value As String)
            explicacionValue = value

        End Set
    End Property
    Public Property Presente() As String
        Get

            Return presenteValue

        End Get
        Set(ByVal value As String)
            presenteValue = value

        End Set
    End Property
    Public Property PresenteExplicacion() As String
        Get

            Return presenteExplicacionValue

        End Get
        Set(ByVal value As String)
            presenteExplicacionValue = value

        End Set
    End Property
    Public Property funcionamiento() As String
        Get

            Return funcionandoValue

        End Get
        Set(ByVal value As String)
            funcionandoValue = value

        End Set
    End Property
    Public Property FuncionamientoExplicacion() As String
        Get

            Return funcionandoExplicacionValue

        End Get
        Set(ByVal value As String)
            funcionandoExplicacionValue = value

        End Set
    End Property
    ''' <summary>
    ''' The property is Integer while its backing field is a String, so each read and write goes
    ''' through VB's implicit conversion between the two.
    ''' </summary>
    Public Property correlativo() As Integer
        Get

            Return correlativoValue

        End Get
        Set(ByVal value As Integer)
            correlativoValue = value
        End Set

    End Property
    Public Property nombreCorto() As String
        Get
            Return nombreCortoValue
        End Get
        Set(ByVal value As String)
            nombreCortoValue = value

        End Set

    End Property
    Public Property nombrePrincipio() As String
        Get
            Return nombrePrincipioValue
        End Get
        Set(ByVal value As String)
            nombrePrincipioValue = value

        End Set

    End Property
    Public Property evaluacionesPrincipios() As List(Of EvaluacionPrincipios)
        Get

            Return evaluacionesPrincipiosValue

        End Get
        Set(ByVal value As List(Of EvaluacionPrincipios))
            evaluacionesPrincipiosValue = value
        End Set
    End Property
    Public Property evaluacionesPuntos() As List(Of EvaluacionPuntoInteres)
        Get

            Return evaluacionesPuntosValue

        End Get
        Set(ByVal value As List(Of EvaluacionPuntoInteres))
            evaluacionesPuntosValue = value
        End Set
    End Property
    Public Property listaCompletaPrincipios() As List(Of EvaluacionPrincipios)
        Get

            Return listaCompletaPrincipiosValue

        End Get
        Set(ByVal value As List(Of EvaluacionPrincipios))
            listaCompletaPrincipiosValue = value
        End Set
    End Property
    ''' <summary>
    ''' Creates an empty instance with only the data access object ready; no row is read until a
    ''' select method or property setter is used.
    ''' </summary>
    Public Sub New()
        datos = New AccesoDatos
    End Sub
    ''' <summary>
    ''' The parameter has no declared type and arrives as Object. The steps must run in this order:
    ''' idprincipio has to be set before obtenerEvaluacionPrincipio builds its WHERE clause, and
    ''' mapearCampos then fills the rest of the fields from the result or from blank defaults.
    ''' </summary>
    Public Sub New(ByVal idPrincipio)
        datos = New AccesoDatos
        Me.idprincipio = idPrincipio
        Dim ds As DataSet = obtenerEvaluacionPrincipio()
        mapearCampos(ds)
    End Sub
    ''' <summary>
    ''' Doubles each single quote so the value stays inside its SQL string literal, for example
    ''' O'Neil becomes O''Neil. A Nothing value passes through unchanged, and VB string
    ''' concatenation then treats it as an empty string, so the column receives ''.
    ''' </summary>
    Private Function escaparTexto(ByVal valor As String) As String
        If valor Is Nothing Then
            Return valor
        End If
        Return valor.Replace("'", "''")
    End Function
    ''' <summary>
    ''' Uses an implicit join in the WHERE clause to link each point evaluation to its point of
    ''' interest, keeping only the points of the given principle. The bracketed aliases become the
    ''' DataSet column names that callers see, and the DataSet is returned as is, with no mapping
    ''' step.
    ''' </summary>
    Public Function obtenerPuntosInteresParaEvaluar(ByVal idPrincipioActual As Integer) As DataSet
        Dim evaluacionesActuales As DataSet = New DataSet
        query = "SELECT PuntoInteres.Id,  PuntoInteres.nombreCorto as [Punto de Interes], " + " EvaluacionPuntoInteres.NivelMadurez as [Nivel de Madurez], " + " EvaluacionPuntoInteres.Id as [id_evaluacion]," _
        + " EvaluacionPuntoInteres.resumenControles as [Resumen controles]," _
        + " EvaluacionPuntoInteres.referencias as [Referencias] " _
         + "FROM EvaluacionPuntoInteres, puntoInteres " _
            + " WHERE EvaluacionPuntoInteres.idPuntoInteres = puntoInteres.Id " _
            + " AND  PuntoInteres.idPrincipio = " + idPrincipioActual.ToString()

        datos.conectar()
        evaluacionesActuales = datos.QueryAccess(query)

        Return evaluacionesActuales
    End Function

    ''' <summary>
    ''' Reads the idprincipio property, not a parameter, so the instance must already hold a
    ''' principle id, for example from the constructor. The return type is not declared, so callers
    ''' receive the DataSet as Object.
    ''' </summary>
    Public Function TraeDeficienciasDelPrincipio()

        Dim misDeficiencias As DataSet = New DataSet
        query = "SELECT DeficienciasControl.Id, DeficienciasControl.idComponente, DeficienciasControl.idPrincipio, DeficienciasControl.idPuntoInteres," _
        + "DeficienciasControl.correlativo AS [N°] ," _
        + " DeficienciasControl.NivelMadurez AS [Nivel de Madurez]," _
        + " DeficienciasControl.Resumen AS [Resumen de los controles para llevar a la práctica]," _
        + " DeficienciasControl.Referencia AS [Referencias Específicas],PuntoInteres.nombreCorto AS [Puntos de Interés del Principio] ," _
        + " DeficienciasControl.Descripcion as [Deficiencia de control], " _
        + "DeficienciasControl.esGrave AS [Es una deficiencia de control interno Grave], " _
        + "DeficienciasControl.comentarios AS [Comentarios/Controles Compensatorios]," _
        + " DeficienciasControl.deficienciarelacionada AS [Describir las deficiencias] " _
        + "FROM PuntoInteres " _
        + "INNER JOIN DeficienciasControl " _
        + "ON PuntoInteres.Id = DeficienciasControl.idPuntoInteres " _
        + "WHERE DeficienciasControl.idPrincipio =" & idprincipio & ""

        ' The aliases containing spaces and symbols such as N° are the column names of the
        ' returned table; any code that reads the table by those names depends on them staying the
        ' same.
        datos.conectar()
        misDeficiencias = datos.QueryAccess(query)
        Return misDeficiencias

    End Function
    ''' <summary>
    ''' Updates the row whose key is the id property, so it relies on id having been filled by
    ''' mapearCampos. When the load found nothing, id is 0 and the WHERE clause targets Id = 0. Only
    ''' the text fields and the maturity level are written, each one passed through escaparTexto.
    ''' </summary>
    Public Function ActualizaEvaluacionPrincipio()
        Dim misDatos As DataSet = New DataSet
        query = "UPDATE PrincipioEvaluado " _
        + "SET explicacion = '" + escaparTexto(Explicacion) + "', presente = '" + escaparTexto(Presente) + "'," _
        + " explicacionPresente = '" + escaparTexto(PresenteExplicacion) + "'," _
        + " funciona = '" + escaparTexto(funcionamiento) + "'," _
        + " explicacionFuncionamiento = '" + escaparTexto(FuncionamientoExplicacion) + "'," _
        + " nivelMadurez = '" + escaparTexto(nivelMadurezPrincipio) + "' " _
        + " WHERE Id = " & id & ""
        datos.conectar()
        misDatos = datos.QueryAccess(query)
        Return misDatos
    End Function
    ''' <summary>
    ''' Numeric ids are written unquoted and every text field is quoted and escaped. The statement
    ''' lists no Id column, so the key comes from the database, and the id property is not updated
    ''' after the insert.
    ''' </summary>
    Public Function InsertarEvaluacionPrincipio() As Boolean
        Try
            query = "INSERT INTO PrincipioEvaluado (idComponente,idPrincipio,explicacion,presente,explicacionPresente,funciona,explicacionFuncionamiento,nivelMadurez)" _
            + " VALUES (" + idcomponente.ToString + " , " _
            + idprincipio.ToString + " , '" + escaparTexto(Explicacion) + "' , '" _
            + escaparTexto(Presente) + "' , '" + escaparTexto(PresenteExplicacion) + "' , '" _
            + escaparTexto(funcionamiento) + "' , '" + escaparTexto(FuncionamientoExplicacion) _
             + "' ,'" + escaparTexto(nivelMadurezPrincipio) + "')"
            datos.conectar()
            datos.QueryAccess(query)
        Catch ex As Exception
            ' The exception is shown here, and False tells the caller that nothing was saved.
            MsgBox("Error al Insertar la Evaluación " + ex.Message)
            Return False
        End Try
        Return True
    End Function
    Private Function obtenerEvaluacionPrincipio() As DataSet

        Try
            ' Filters only on idprincipio, so if several components have evaluated the same
            ' principle there are several matching rows, and mapearCampos keeps whichever comes
            ' first.
            query = "SELECT Id, idComponente,idPrincipio,explicacion,presente,explicacionPresente,funciona,explicacionFuncionamiento,nivelMadurez FROM PrincipioEvaluado WHERE idPrincipio = " + idprincipio.ToString()
            datos.conectar()
            Dim ds As DataSet = datos.QueryAccess(query)
            Return ds
        Catch ex As Exception
            MsgBox("Error al obtener la Evaluación del Principio " + ex.Message)
            ' Returning Nothing after the error is shown lets mapearCampos fall back to the blank
            ' defaults instead of failing on a missing DataSet.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Copies only row 0 of the first table. DataTable column lookup ignores case when the name is
    ''' unique, so "Presente" still finds the selected column presente.
    ''' </summary>
    Private Sub mapearCampos(ByVal ds As DataSet)
        ' AndAlso short-circuits, so the table is never touched when obtenerEvaluacionPrincipio
        ' returned Nothing; a null DataSet and an empty result both lead to the blank state.
        If (ds IsNot Nothing AndAlso ds.Tables(0).Rows.Count <> 0) Then
            id = ds.Tables(0).Rows(0).Item("Id")
            idcomponente = ds.Tables(0).Rows(0).Item("idComponente")
            Explicacion = ds.Tables(0).Rows(0).Item("explicacion")
            Presente = ds.Tables(0).Rows(0).Item("Presente")
            PresenteExplicacion = ds.Tables(0).Rows(0).Item("explicacionPresente")
            funcionamiento = ds.Tables(0).Rows(0).Item("funciona")
            FuncionamientoExplicacion = ds.Tables(0).Rows(0).Item("explicacionFuncionamiento")
            nivelMadurezPrincipio = ds.Tables(0).Rows(0).Item("nivelMadurez")
        Else
            Me.mapearSinEvaluacion()
        End If

    End Sub
    ''' <summary>
    ''' Sets the blank state: id and idcomponente become 0 and every text field becomes an empty
    ''' string, so the later SQL building receives strings rather than Nothing.
    ''' </summary>
    Private Sub mapearSinEvaluacion()
        id = 0
        idcomponente = 0
        Explicacion = ""
        Presente = ""
        PresenteExplicacion = ""
        funcionamiento = ""
        FuncionamientoExplicacion = ""
        nivelMadurezPrincipio = ""

    End Sub
    ''' <summary>
    ''' The parameter is untyped and is joined into the SQL through the &amp; operator. Every column
    ''' is aliased, and mapeoPrincipios reads the row by those aliases, so an alias renamed here has
    ''' to be renamed there as well.
    ''' </summary>
    Public Sub seleccionaPrincipiosEvaluados(ByVal idComponente)
        Dim misEvaluaciones As DataSet = New DataSet
        query = "SELECT Principios.nombreCorto as [Nombre], Principios.descripcion as [Descripción Principio], PrincipioEvaluado.presente as [Está Presente]," _
            + "PrincipioEvaluado.explicacionPresente as [Explicacion Presente], PrincipioEvaluado.funciona as [Funcionamiento]," _
            + "PrincipioEvaluado.explicacionFuncionamiento as [Explicacion Funcionamiento] ," _
            + " PrincipioEvaluado.nivelMadurez" _
            + "  as [Nivel de Madurez Principio], PrincipioEvaluado.explicacion" _
            + "  as [Explicación/Conclusión],PrincipioEvaluado.Id" _
            + " FROM Principios INNER JOIN PrincipioEvaluado" _
            + " ON Principios.Id = PrincipioEvaluado.idPrincipio WHERE PrincipioEvaluado.idComponente = " & idComponente & ""

        datos.conectar()
        misEvaluaciones = datos.QueryAccess(query)
        mapeoPrincipios(misEvaluaciones)
    End Sub
    ''' <summary>
    ''' Builds a new list on each call, so any earlier result is dropped. Each DBNull text column
    ''' becomes an empty string, except the maturity level, which becomes "INEXISTENTE". Each item
    ''' is created through the parameterless constructor and gets its own AccesoDatos object.
    ''' </summary>
    Private Sub mapeoPrincipios(ByVal ds As DataSet)
        evaluacionesPrincipios = New List(Of EvaluacionPrincipios)
        If (ds.Tables(0).Rows.Count <> 0) Then
            For Each row As DataRow In ds.Tables(0).Rows
                Dim evp As New EvaluacionPrincipios
                With evp
                    ' The value comes from the column selected as PrincipioEvaluado.Id, which is
                    ' the last column of the query.
                    .idprincipio = row("Id")
                    If (row("Nombre") Is DBNull.Value) Then
                        .nombreCorto = ""
                    Else
                        .nombreCorto = row("Nombre")
                    End If
                    If (row("Descripción Principio") Is DBNull.Value) Then
                        .nombrePrincipio = ""
                    Else
                        .nombrePrincipio = row("Descripción Principio")
                    End If
                    If (row("Está Presente") Is DBNull.Value) Then
                        .Presente = ""
                    Else
                        .Presente = row("Está Presente")
                    End If
                    If (row("Funcionamiento") Is DBNull.Value) Then
                        .funcionamiento = ""
                    Else
                        .funcionamiento = row("Funcionamiento")
                    End If
                    If (row("Nivel de Madurez Principio") Is DBNull.Value) Then
                        .nivelMadurezPrincipio = "INEXISTENTE"
                    Else
                        .nivelMadurezPrincipio = row("Nivel de Madurez Principio")
                    End If
                    If (row("Explicación/Conclusión") Is DBNull.Value) Then
                        .Explicacion = ""
                    Else
                        .Explicacion = row("Explicación/Conclusión")
                    End If
                    If (row("Explicacion Presente") Is DBNull.Value) Then
                        .PresenteExplicacion = ""
                    Else
                        .PresenteExplicacion = row("Explicacion Presente")
                    End If
                    If (row("Explicacion Funcionamiento") Is DBNull.Value) Then
                        .FuncionamientoExplicacion = ""
                    Else
                        .FuncionamientoExplicacion = row("Explicacion Funcionamiento")
                    End If

                End With
                evaluacionesPrincipios.Add(evp)
            Next

        End If

    End Sub
    ''' <summary>
    ''' Access requires parentheses around multiple joins, which is why the FROM clause nests them.
    ''' The chain runs from point evaluation to point of interest to principle, and the component
    ''' filter is applied to principios.idComponente.
    ''' </summary>
    Public Sub seleccionarEvaluacionPuntos(ByVal idComponenteSelect As Integer)
        query = "SELECT puntoInteres.idPrincipio,EvaluacionPuntoInteres.idPuntoInteres," _
            + "EvaluacionPuntoInteres.Id as [id_evaluacion],PuntoInteres.nombreCorto as [Punto de Interes]," _
            + " EvaluacionPuntoInteres.Presente,EvaluacionPuntoInteres.Funcionamiento," _
            + " EvaluacionPuntoInteres.NivelMadurez as [Nivel de Madurez]," _
            + " EvaluacionPuntoInteres.resumenControles as [Resumen controles]," _
            + " EvaluacionPuntoInteres.referencias as [Referencias] " _
         + "FROM (( EvaluacionPuntoInteres" _
           + " INNER JOIN puntoInteres  " _
           + "ON EvaluacionPuntoInteres.idPuntoInteres = puntoInteres.Id " _
         + " ) INNER JOIN principios ON puntoInteres.idPrincipio  =principios.ID) WHERE principios.idComponente=" + idComponenteSelect.ToString + " "

        datos.conectar()
        Dim ds As DataSet = datos.QueryAccess(query)
        mapeoPuntos(ds)
    End Sub

    ''' <summary>
    ''' The row variable has no type, so each field access is late-bound. The alias id_evaluacion
    ''' becomes the item's id, and the lowercase idpuntointeres still matches the selected
    ''' idPuntoInteres column because the lookup ignores case.
    ''' </summary>
    Private Sub mapeoPuntos(ByVal ds As DataSet)
        evaluacionesPuntos = New List(Of EvaluacionPuntoInteres)

        Dim epi As EvaluacionPuntoInteres
        If (ds.Tables(0).Rows.Count > 0) Then
            For Each row In ds.Tables(0).Rows
                epi = New EvaluacionPuntoInteres()
                ' The id, the principle, the point and the point name are copied without a DBNull
                ' check, unlike the optional columns below.
                epi.id = row("id_evaluacion")
                epi.idPrincipio = row("idPrincipio")
                epi.idPuntoInteres = row("idpuntointeres")
                epi.nombrePunto = row("Punto de Interes")
                ' An optional column that is DBNull is simply skipped, so that property keeps
                ' whatever default EvaluacionPuntoInteres gives it, instead of becoming an empty
                ' string as in mapeoPrincipios.
                If Not row("Presente") Is DBNull.Value Then
                    epi.presente = row("Presente")
                End If
                If Not row("Funcionamiento") Is DBNull.Value Then
                    epi.funcionamiento = row("Funcionamiento")
                End If
                If Not row("Nivel de Madurez") Is DBNull.Value Then
                    epi.nivelMadurez = row("Nivel de Madurez")
                End If
                If Not row("Resumen controles") Is DBNull.Value Then
                    epi.resumenControles = row("Resumen controles")
                End If
                If Not row("Referencias") Is DBNull.Value Then
                    epi.referencias = row("Referencias")
                End If

                evaluacionesPuntos.Add(epi)
            Next
        End If


    End Sub

    ''' <summary>
    ''' Selects every PrincipioEvaluado row with no WHERE clause and without the Id column, so the
    ''' items in listaCompletaPrincipios keep id at 0.
    ''' </summary>
    Public Sub seleccionarListaCompletaPrincipios()
        query = "SELECT PrincipioEvaluado.idComponente, PrincipioEvaluado.idPrincipio, " _
            + "PrincipioEvaluado.explicacion, " _
            + "PrincipioEvaluado.presente, PrincipioEvaluado.explicacionPresente, PrincipioEvaluado.funciona, PrincipioEvaluado.explicacionFuncionamiento," _
            + " PrincipioEvaluado.nivelMadurez " _
         + " FROM PrincipioEvaluado"


        datos.conectar()
        Dim ds As DataSet = datos.QueryAccess(query)
        mapeoListaPrincipios(ds)
    End Sub
    ''' <summary>
    ''' Each column is checked separately for DBNull. A null value leaves that property at its
    ''' default, which for the strings is Nothing, so escaparTexto and the string concatenation
    ''' later write it as ''.
    ''' </summary>
    Private Sub mapeoListaPrincipios(ByVal ds As DataSet)
        listaCompletaPrincipios = New List(Of EvaluacionPrincipios)

        Dim evp As EvaluacionPrincipios
        If (ds.Tables(0).Rows.Count > 0) Then
            For Each row In ds.Tables(0).Rows
                evp = New EvaluacionPrincipios()
                If Not row("idComponente") Is DBNull.Value Then
                    evp.idcomponente = row("idComponente")
                End If
                If Not row("idPrincipio") Is DBNull.Value Then
                    evp.idprincipio = row("idPrincipio")
                End If
                If Not row("explicacion") Is DBNull.Value Then
                    evp.Explicacion = row("explicacion")
                End If
                If Not row("presente") Is DBNull.Value Then
                    evp.Presente = row("presente")
                End If
                If Not row("explicacionPresente") Is DBNull.Value Then
                    evp.PresenteExplicacion = row("explicacionPresente")
                End If
                If Not row("funciona") Is DBNull.Value Then
                    evp.funcionamiento = row("funciona")
                End If
                If Not row("explicacionFuncionamiento") Is DBNull.Value Then
                    evp.FuncionamientoExplicacion = row("explicacionFuncionamiento")
                End If
                If Not row("nivelMadurez") Is DBNull.Value Then
                    evp.nivelMadurezPrincipio = row("nivelMadurez")
                End If

                listaCompletaPrincipios.Add(evp)
            Next
        End If


    End Sub
    ''' <summary>
    ''' Writes the same INSERT as InsertarEvaluacionPrincipio but opens the connection through
    ''' conectarBaseTemp. Every column this statement needs is selected by
    ''' seleccionarListaCompletaPrincipios, so an item from listaCompletaPrincipios can be written
    ''' without further loading.
    ''' </summary>
    Public Function copiarPrincipio() As Boolean
        Try
            query = "INSERT INTO PrincipioEvaluado (idComponente,idPrincipio,explicacion,presente,explicacionPresente,funciona,explicacionFuncionamiento,nivelMadurez)" _
            + " VALUES (" + idcomponente.ToString + " , " _
            + idprincipio.ToString + " , '" + escaparTexto(Explicacion) + "' , '" _
            + escaparTexto(Presente) + "' , '" + escaparTexto(PresenteExplicacion) + "' , '" _
            + escaparTexto(funcionamiento) + "' , '" + escaparTexto(FuncionamientoExplicacion) _
             + "' ,'" + escaparTexto(nivelMadurezPrincipio) + "')"
            datos.conectarBaseTemp()
            datos.QueryAccess(query)
        Catch ex As Exception
            MsgBox("Error al Insertar la Evaluación " + ex.Message)
            Return False
        End Try
        Return True
    End Function

End Class
