''' <summary>
''' Holds one deficiency record from the DeficienciasControl table in its properties, and builds SQL
''' text to read, insert, update, delete and copy such records. Each method runs its SQL through the
''' instance's AccesoDatos object, calling conectar (or conectarBaseTemp when copying) right before
''' QueryAccess. Several queries filter on properties instead of arguments, so idComponente,
''' idPrincipio or id must be set before calling verPrincipio, verPuntoInteres,
''' verPuntoInteresCompleto, ActualizarCorrelativos or ActualizarDeficiencia. Reads work in two
''' steps, a select and then a mapping: seleccionaDeficiencia fills this instance, and the two list
''' selectors fill listaCompletaDeficiencias with new instances. Most methods write their SQL into
''' the shared query field, which holds only the text of the latest such call.
''' </summary>
Public Class DeficienciaControl

    ''' <summary>
    ''' Each DeficienciaControl gets its own AccesoDatos, including every item created by the list
    ''' mappings.
    ''' </summary>
    Dim datos As New AccesoDatos()
    ''' <summary>
    ''' Scratch field for SQL text, overwritten by most methods. selectAll and the selecciona
    ''' methods use locals, so they leave it unchanged.
    ''' </summary>
    Dim query As String

    ''' <summary>
    ''' Key of the row. ActualizarCorrelativos and ActualizarDeficiencia use it in their WHERE
    ''' clause. The single-row mapping sets it to 0 when no row matches.
    ''' </summary>
    Property id As Integer
    Property idComponente As Integer
    Property idPrincipio As Integer
    Property idPuntoInteres As Integer
    ''' <summary>
    ''' Stored as text but placed unquoted in both INSERT statements, so it must hold a numeric
    ''' literal: "3" yields ..., 3 , ... in the VALUES list.
    ''' </summary>
    Property correlativo As String
    Property componente As String
    Property principio As String
    Property interes As String
    Property descripcion As String
    Property consideracionGravedad As String
    Property esGrave As String
    Property planMedidas As String
    Property planFecha As String
    Property planResponsable As String
    Property comentarioControlCompensacion As String
    Property descripcionRelacionOtroPrincipio As String
    Property nivelMadurez As String
    ''' <summary>
    ''' Each list mapping replaces this with a new list, so results never pile up across calls.
    ''' </summary>
    Property listaCompletaDeficiencias As List(Of DeficienciaControl)
    Property resumen As String
    Property referencia As String

    ''' <summary>
    ''' The local query shadows the field, so this call does not change the field's text.
    ''' </summary>
    Public Function selectAll() As DataSet

        Dim result As DataSet = New DataSet
        Dim query As String = "select * from VerDeficienciasControlInterno"
        datos.conectar()
        result = datos.QueryAccess(query)
        Return result
    End Function
    ''' <summary>
    ''' Deletes by the argument, not the id property. An id of 7 produces DELETE from
    ''' DeficienciasControl where Id = 7. QueryAccess's result is returned unchanged.
    ''' </summary>
    Public Function EliminaDeficiencia(id As Integer) As DataSet
        Dim ds As DataSet
        query = "DELETE from DeficienciasControl where Id = " & id
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds

    End Function
    Public Function verComponente() As DataSet
        Dim ds As New DataSet
        query = "Select * from ver_Componente"
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    Public Function verPrincipio() As DataSet
        ' Filters on the idComponente property. Left at its default of 0, the query asks for
        ' Componentes.id = 0. The result has the columns id and Principio.
        query = "SELECT Principios.id, Principios.nombreCorto as Principio FROM Componentes INNER JOIN Principios ON Componentes.Id = Principios.idComponente Where Componentes.id = " & idComponente

        Dim ds As New DataSet
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    Public Function verPuntoInteres() As DataSet
        Dim ds As New DataSet
        ' Filters on the idPrincipio property. The alias is bracketed because it contains a space.
        query = "SELECT PuntoInteres.id, PuntoInteres.nombreCorto as [Punto de Interés] FROM PuntoInteres INNER JOIN  Principios ON PuntoInteres.idPrincipio = Principios.Id Where Principios.id = " & idPrincipio
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    Public Function verPuntoInteresCompleto() As DataSet
        Dim ds As New DataSet
        ' Same filter as verPuntoInteres, plus estado and Descripción, sorted by PuntoInteres.id
        ' so the order stays the same between calls.
        query = "SELECT puntoInteres.Id, puntoInteres.estado, PuntoInteres.nombreCorto as [Punto de Interés], PuntoInteres.descripcion as [Descripción] FROM PuntoInteres INNER JOIN  Principios ON PuntoInteres.idPrincipio = Principios.Id Where Principios.id = " & idPrincipio & " ORDER BY PuntoInteres.id"
        datos.conectar()
        ds = datos.QueryAccess(query)

        Return ds
    End Function
    ''' <summary>
    ''' Inserts a new row from the properties and reports the outcome as a Boolean. Any exception
    ''' from escaping, connecting or running the statement is shown in a message box and becomes
    ''' False, so callers never see the exception. Comentarios and DeficienciaRelacionada are not
    ''' written here; copiaDeficiencia writes them.
    ''' </summary>
    Public Function AgregarDeficiencia() As Boolean

        Try
            ' Escaped copies for the SQL text, so the properties keep what was typed.
            Dim descripcion As String = Replace(Me.descripcion, "'", "''")
            Dim planMedidas As String = Replace(Me.planMedidas, "'", "''")
            Dim planResponsable As String = Replace(Me.planResponsable, "'", "''")
            Dim consideracionGravedad As String = Replace(Me.consideracionGravedad, "'", "''")
            Dim planFecha As String = Replace(Me.planFecha, "'", "''")
            Dim esGrave As String = Replace(Me.esGrave, "'", "''")
            ' Text values are wrapped in single quotes after each embedded quote is doubled, so
            ' it's becomes 'it''s'. The three ids go in through ToString, and correlativo goes in
            ' without quotes.
            query = "INSERT INTO DeficienciasControl  (idComponente, idPrincipio, idPuntoInteres, descripcion,correlativo,  planFecha  , planMedidas, planResponsable, esGrave , consideracionGravedad )values ( " & idComponente.ToString() & " , " & idPrincipio.ToString() & " , " & idPuntoInteres.ToString() & " , '" & descripcion & "' , " & correlativo & " , '" & planFecha & "' , '" & planMedidas & "' , '" & planResponsable & "' , '" & esGrave & "' , '" & consideracionGravedad & "')"
            datos.conectar()
            datos.QueryAccess(query)

        Catch ex As Exception
            MsgBox("Error al Insertar Deficiencia " & ex.Message)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The new number comes from the argument and the row comes from the id property. With
    ''' correlativo 4 and id 12 the statement reads SET correlativo = 4 WHERE Id = 12. The parameter
    ''' shadows the string property of the same name.
    ''' </summary>
    Public Function ActualizarCorrelativos(correlativo As Integer) As DataSet
        query = "UPDATE DeficienciasControl SET correlativo = " & correlativo & " WHERE Id = " & id
        datos.conectar()
        Dim result As DataSet = datos.QueryAccess(query)
        Return result
    End Function

    Public Function ActualizarDeficiencia() As DataSet
        ' Rewrites eight text columns of the row picked by the id property, each escaped inline by
        ' doubling single quotes. The component, principle and point-of-interest ids and
        ' correlativo stay as they are.
        query = "UPDATE DeficienciasControl SET descripcion = '" & Replace(descripcion, "'", "''") & "' ,ConsideracionGravedad = '" & Replace(consideracionGravedad, "'", "''") & "' ,esGrave = '" & Replace(esGrave, "'", "''") & "' ,planMedidas = '" & Replace(planMedidas, "'", "''") & "' ,planFecha = '" & Replace(planFecha, "'", "''") & "' ,planResponsable = '" & Replace(planResponsable, "'", "''") & "' ,Comentarios = '" & Replace(comentarioControlCompensacion, "'", "''") & "', DeficienciaRelacionada = '" & Replace(descripcionRelacionOtroPrincipio, "'", "''") & "' WHERE Id = " & id
        datos.conectar()
        Dim result As DataSet = datos.QueryAccess(query)
        Return result
    End Function

    ''' <summary>
    ''' This method and the next two return distinct display names only for items that at least one
    ''' deficiency points to. Because the joins are inner, components, principles or points without
    ''' deficiencies are left out.
    ''' </summary>
    Public Function TraeComponentes() As DataSet
        Dim ds As New DataSet
        query = "SELECT DISTINCT Componentes.Componente FROM DeficienciasControl INNER JOIN Componentes ON DeficienciasControl.idComponente = Componentes.id "
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    Public Function TraePrincipios() As DataSet
        Dim ds As New DataSet
        query = "SELECT DISTINCT Principios.nombreCorto AS Principio FROM DeficienciasControl INNER JOIN Principios ON DeficienciasControl.idPrincipio = Principios.id "
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    Public Function TraePuntosInteres() As DataSet
        Dim ds As New DataSet
        query = "SELECT DISTINCT PuntoInteres.nombreCorto AS [Punto de Interés]FROM DeficienciasControl INNER JOIN PuntoInteres ON DeficienciasControl.idPuntoInteres = PuntoInteres.id "
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function
    ''' <summary>
    ''' Reads esGrave straight from the table without a join. DISTINCT collapses repeats, and if
    ''' NULLs are present they come back as a single row.
    ''' </summary>
    Public Function TraeGravedad() As DataSet
        Dim ds As New DataSet
        query = "SELECT DISTINCT DeficienciasControl.esGrave FROM DeficienciasControl "
        datos.conectar()
        ds = datos.QueryAccess(query)
        Return ds
    End Function


    ''' <summary>
    ''' Loads one deficiency by id into this instance. The SELECT aliases (Descripción, N°, es
    ''' Grave, and so on) are exactly the keys mapeoDeficiencia reads, so renaming an alias on one
    ''' side breaks the other.
    ''' </summary>
    Public Sub seleccionaDeficiencia(idDeficienciaSeleccionada As Integer)
        Dim queryLocal As String
        Dim ds As New DataSet
        ' The joins require the principle to belong to the deficiency's component and the point of
        ' interest to belong to its principle. A deficiency whose ids don't chain that way returns
        ' no row and is treated as absent.
        queryLocal = "SELECT DeficienciasControl.Id, Componentes.Componente AS Componente, Principios.nombreCorto AS Principio,  PuntoInteres.nombreCorto AS [Punto de Interes], DeficienciasControl.correlativo AS N°,  DeficienciasControl.descripcion AS Descripción, DeficienciasControl.ConsideracionGravedad AS [Consideraciones acerca de la gravedad],  DeficienciasControl.esGrave AS [es Grave], DeficienciasControl.planMedidas AS [Medidas Correctivas],  strftime(DeficienciasControl.planFecha) AS Fecha, DeficienciasControl.planResponsable AS Responsables,  DeficienciasControl.Comentarios,DeficienciasControl.DeficienciaRelacionada " & " FROM ((Componentes INNER JOIN DeficienciasControl ON Componentes.Id = DeficienciasControl.idComponente)  INNER JOIN Principios ON (Componentes.Id = Principios.idComponente) AND (DeficienciasControl.idPrincipio = Principios.Id)) INNER JOIN PuntoInteres ON (Principios.Id = PuntoInteres.idPrincipio) AND (DeficienciasControl.idPuntoInteres = PuntoInteres.Id)  WHERE DeficienciasControl.Id=" & idDeficienciaSeleccionada
        datos.conectar()
        ds = datos.QueryAccess(queryLocal)
        mapeoDeficiencia(ds)

    End Sub

    ''' <summary>
    ''' Only the first row is read. A NULL column is skipped, so its property keeps whatever it held
    ''' before, possibly a value from an earlier selection. Only an empty result clears everything,
    ''' through mapeoSinDeficiencia. The three foreign-key ids are never set here.
    ''' </summary>
    Private Sub mapeoDeficiencia(ds As DataSet)
        If ds.Tables(0).Rows.Count > 0 Then
            id = ds.Tables(0)(0)("Id")
            If Not (ds.Tables(0)(0)("Componente") Is DBNull.Value) Then componente = ds.Tables(0)(0)("Componente")
            If Not (ds.Tables(0)(0)("Principio") Is DBNull.Value) Then principio = ds.Tables(0)(0)("Principio")
            If Not (ds.Tables(0)(0)("Punto de Interes") Is DBNull.Value) Then interes = ds.Tables(0)(0)("Punto de Interes")
            If Not (ds.Tables(0)(0)("N°") Is DBNull.Value) Then correlativo = ds.Tables(0)(0)("N°")
            If Not (ds.Tables(0)(0)("Descripción") Is DBNull.Value) Then descripcion = ds.Tables(0)(0)("Descripción")
            If Not (ds.Tables(0)(0)("Consideraciones acerca de la gravedad") Is DBNull.Value) Then consideracionGravedad = ds.Tables(0)(0)("Consideraciones acerca de la gravedad")
            If Not (ds.Tables(0)(0)("es Grave") Is DBNull.Value) Then esGrave = ds.Tables(0)(0)("es Grave")
            If Not (ds.Tables(0)(0)("Medidas Correctivas") Is DBNull.Value) Then planMedidas = ds.Tables(0)(0)("Medidas Correctivas")
            If Not (ds.Tables(0)(0)("Fecha") Is DBNull.Value) Then planFecha = ds.Tables(0)(0)("Fecha")
            If Not (ds.Tables(0)(0)("Responsables") Is DBNull.Value) Then planResponsable = ds.Tables(0)(0)("Responsables")
            If Not (ds.Tables(0)(0)("Comentarios") Is DBNull.Value) Then comentarioControlCompensacion = ds.Tables(0)(0)("Comentarios")
            If Not (ds.Tables(0)(0)("DeficienciaRelacionada") Is DBNull.Value) Then descripcionRelacionOtroPrincipio = ds.Tables(0)(0)("DeficienciaRelacionada")
        Else
            mapeoSinDeficiencia()
        End If
    End Sub

    ''' <summary>
    ''' Resets id to 0 and the displayed text fields to empty strings. The three foreign-key ids,
    ''' nivelMadurez, resumen, referencia and the list keep their values.
    ''' </summary>
    Private Sub mapeoSinDeficiencia()
        id = 0
        componente = ""
        principio = ""
        interes = ""
        correlativo = ""
        descripcion = ""
        consideracionGravedad = ""
        esGrave = ""
        planMedidas = ""
        planFecha = ""
        planResponsable = ""
        comentarioControlCompensacion = ""
        descripcionRelacionOtroPrincipio = ""
    End Sub

    ''' <summary>
    ''' Runs the same joined SELECT as seleccionaDeficiencia without the WHERE clause, and fills
    ''' listaCompletaDeficiencias instead of this instance.
    ''' </summary>
    Public Sub seleccionaListaDeficiencias()
        Dim queryLocal As String
        Dim ds As New DataSet
        queryLocal = "SELECT DeficienciasControl.Id, Componentes.Componente AS Componente, Principios.nombreCorto AS Principio,  PuntoInteres.nombreCorto AS [Punto de Interes], DeficienciasControl.correlativo AS N°,  DeficienciasControl.descripcion AS Descripción, DeficienciasControl.ConsideracionGravedad AS [Consideraciones acerca de la gravedad],  DeficienciasControl.esGrave AS [es Grave], DeficienciasControl.planMedidas AS [Medidas Correctivas],  strftime(DeficienciasControl.planFecha) AS Fecha, DeficienciasControl.planResponsable AS Responsables,  DeficienciasControl.Comentarios,DeficienciasControl.DeficienciaRelacionada " & " FROM ((Componentes INNER JOIN DeficienciasControl ON Componentes.Id = DeficienciasControl.idComponente)  INNER JOIN Principios ON (Componentes.Id = Principios.idComponente) AND (DeficienciasControl.idPrincipio = Principios.Id)) INNER JOIN PuntoInteres ON (Principios.Id = PuntoInteres.idPrincipio) AND (DeficienciasControl.idPuntoInteres = PuntoInteres.Id) "
        datos.conectar()
        ds = datos.QueryAccess(queryLocal)
        mapeoListaDeficiencia(ds)
    End Sub

    ''' <summary>
    ''' With zero rows the list ends up empty, not Nothing. Each item is a fresh instance, so a NULL
    ''' column leaves its property at Nothing instead of carrying over a value.
    ''' </summary>
    Private Sub mapeoListaDeficiencia(ds As DataSet)
        Dim deficiencia As DeficienciaControl
        listaCompletaDeficiencias = New List(Of DeficienciaControl)
        If ds.Tables(0).Rows.Count > 0 Then
            For Each fila In ds.Tables(0).Rows
                deficiencia = New DeficienciaControl
                deficiencia.id = fila("Id")
                If Not (fila("Componente") Is DBNull.Value) Then deficiencia.componente = fila("Componente")
                If Not (fila("Principio") Is DBNull.Value) Then deficiencia.principio = fila("Principio")
                If Not (fila("Punto de Interes") Is DBNull.Value) Then deficiencia.interes = fila("Punto de Interes")
                If Not (fila("N°") Is DBNull.Value) Then deficiencia.correlativo = fila("N°")
                If Not (fila("Descripción") Is DBNull.Value) Then deficiencia.descripcion = fila("Descripción")
                If Not (fila("Consideraciones acerca de la gravedad") Is DBNull.Value) Then deficiencia.consideracionGravedad = fila("Consideraciones acerca de la gravedad")
                If Not (fila("es Grave") Is DBNull.Value) Then deficiencia.esGrave = fila("es Grave")
                If Not (fila("Medidas Correctivas") Is DBNull.Value) Then deficiencia.planMedidas = fila("Medidas Correctivas")
                If Not (fila("Fecha") Is DBNull.Value) Then deficiencia.planFecha = fila("Fecha")
                If Not (fila("Responsables") Is DBNull.Value) Then deficiencia.planResponsable = fila("Responsables")
                If Not (fila("Comentarios") Is DBNull.Value) Then deficiencia.comentarioControlCompensacion = fila("Comentarios")
                If Not (fila("DeficienciaRelacionada") Is DBNull.Value) Then deficiencia.descripcionRelacionOtroPrincipio = fila("DeficienciaRelacionada")
                listaCompletaDeficiencias.Add(deficiencia)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads raw columns straight from DeficienciasControl with no joins, so rows appear even when
    ''' their ids don't resolve. It adds the foreign keys plus NivelMadurez, Resumen and Referencia,
    ''' which the joined queries omit. The record Id is not selected, so each item's id stays 0.
    ''' </summary>
    Public Sub seleccionaListaCompletaDeficiencias()
        Dim queryLocal As String
        Dim ds As New DataSet
        queryLocal = "SELECT DeficienciasControl.idComponente, DeficienciasControl.idPrincipio, DeficienciasControl.idPuntoInteres, DeficienciasControl.descripcion, DeficienciasControl.correlativo,strftime(DeficienciasControl.planFecha) AS planFecha, DeficienciasControl.planMedidas, DeficienciasControl.planResponsable, DeficienciasControl.esGrave, DeficienciasControl.ConsideracionGravedad, DeficienciasControl.NivelMadurez, DeficienciasControl.Resumen, DeficienciasControl.Referencia, DeficienciasControl.Comentarios, DeficienciasControl.DeficienciaRelacionada " & " FROM DeficienciasControl"
        datos.conectar()
        ds = datos.QueryAccess(queryLocal)
        mapeoCompletoListaDeficiencia(ds)
    End Sub

    ''' <summary>
    ''' Keys here are raw column names. consideracionGravedad is looked up in a different case from
    ''' the ConsideracionGravedad in the SELECT; DataRow name lookup falls back to a
    ''' case-insensitive match, so it still resolves.
    ''' </summary>
    Private Sub mapeoCompletoListaDeficiencia(ds As DataSet)
        Dim deficiencia As DeficienciaControl
        listaCompletaDeficiencias = New List(Of DeficienciaControl)
        If ds.Tables(0).Rows.Count > 0 Then
            For Each fila In ds.Tables(0).Rows
                deficiencia = New DeficienciaControl
                If Not (fila("idComponente") Is DBNull.Value) Then deficiencia.idComponente = fila("idComponente")
                If Not (fila("idPrincipio") Is DBNull.Value) Then deficiencia.idPrincipio = fila("idPrincipio")
                If Not (fila("idPuntoInteres") Is DBNull.Value) Then deficiencia.idPuntoInteres = fila("idPuntoInteres")
                If Not (fila("descripcion") Is DBNull.Value) Then deficiencia.descripcion = fila("descripcion")
                If Not (fila("correlativo") Is DBNull.Value) Then deficiencia.correlativo = fila("correlativo")
                If Not (fila("planFecha") Is DBNull.Value) Then deficiencia.planFecha = fila("planFecha")
                If Not (fila("planMedidas") Is DBNull.Value) Then deficiencia.planMedidas = fila("planMedidas")
                If Not (fila("planResponsable") Is DBNull.Value) Then deficiencia.planResponsable = fila("planResponsable")
                If Not (fila("esGrave") Is DBNull.Value) Then deficiencia.esGrave = fila("esGrave")
                If Not (fila("consideracionGravedad") Is DBNull.Value) Then deficiencia.consideracionGravedad = fila("consideracionGravedad")
                If Not (fila("NivelMadurez") Is DBNull.Value) Then deficiencia.nivelMadurez = fila("NivelMadurez")
                If Not (fila("Resumen") Is DBNull.Value) Then deficiencia.resumen = fila("Resumen")
                If Not (fila("Referencia") Is DBNull.Value) Then deficiencia.referencia = fila("Referencia")
                If Not (fila("Comentarios") Is DBNull.Value) Then deficiencia.comentarioControlCompensacion = fila("Comentarios")
                If Not (fila("DeficienciaRelacionada") Is DBNull.Value) Then deficiencia.descripcionRelacionOtroPrincipio = fila("DeficienciaRelacionada")
                listaCompletaDeficiencias.Add(deficiencia)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes this instance as a new row through conectarBaseTemp instead of conectar, and includes
    ''' Comentarios and DeficienciaRelacionada. Items built by seleccionaListaCompletaDeficiencias
    ''' carry every column this insert reads. nivelMadurez, resumen and referencia are not written.
    ''' Exceptions become a message box and False, as in AgregarDeficiencia.
    ''' </summary>
    Public Function copiaDeficiencia() As Boolean
        Try
            ' Escaped copies for the SQL text, so the properties keep what was read.
            Dim descripcion As String = Replace(Me.descripcion, "'", "''")
            Dim planMedidas As String = Replace(Me.planMedidas, "'", "''")
            Dim planResponsable As String = Replace(Me.planResponsable, "'", "''")
            Dim consideracionGravedad As String = Replace(Me.consideracionGravedad, "'", "''")
            Dim planFecha As String = Replace(Me.planFecha, "'", "''")
            Dim esGrave As String = Replace(Me.esGrave, "'", "''")
            Dim comentarioControlCompensacion As String = Replace(Me.comentarioControlCompensacion, "'", "''")
            Dim descripcionRelacionOtroPrincipio As String = Replace(Me.descripcionRelacionOtroPrincipio, "'", "''")
            ' Same quoting rules as AgregarDeficiencia's statement, with two extra quoted text
            ' columns; correlativo again goes in unquoted.
            query = "INSERT INTO DeficienciasControl  (idComponente, idPrincipio, idPuntoInteres, descripcion,correlativo, " &
                "planFecha  , planMedidas, planResponsable, esGrave , consideracionGravedad,Comentarios,DeficienciaRelacionada )values ( " &
                idComponente.ToString() & " , " & idPrincipio.ToString() & " , " & idPuntoInteres.ToString() & " , '" & descripcion & "' , " & correlativo & " , '" & planFecha & "' , '" & planMedidas & "' , '" & planResponsable & "' , '" & esGrave & "' , '" &
                consideracionGravedad & "' , '" & comentarioControlCompensacion & "' , '" & descripcionRelacionOtroPrincipio & "')"

            datos.conectarBaseTemp()
            datos.QueryAccess(query)

        Catch ex As Exception
            MsgBox("Error al Insertar Deficiencia " & ex.Message)
            Return False
        End Try
        Return True
    End Function
End Class
