''' <summary>
''' Reads and writes principle and point-of-interest records by building SQL text and running it
''' through AccesoDatos, where each query first calls conectar (or conectarBaseTemp when copying)
''' and then QueryAccess, reading the first table of the returned DataSet. Principio fills its name
''' and description from one row by id and offers shared queries that list a principle's points of
''' interest or those with no evaluation row. PuntoInteres loads one row or every row into
''' listaCompletaPuntos, counts deficiencies, and inserts, deletes or copies records. Row mapping
''' skips DBNull columns, so those properties keep their defaults.
''' </summary>
Public Class Principio

  Public Property id As Integer
  Public Property nombre As String
  Public Property descripcion As String
  Public Property numero As Integer
  Public Property puntoInteresLista As List(Of PuntoInteres)

  Public Sub New()

  End Sub

  Public Sub New(idPrincipio)
    ' CInt turns the untyped argument into a number before it is joined into the text, so
    ' idPrincipio 7 yields "... where id = 7".
    Dim query As String = "select Id, nombreCorto, descripcion, idComponente  from Principios where id = " & CInt(idPrincipio)
    Dim ds As DataSet
    Dim acceso As New AccesoDatos
    acceso.conectar()
    ds = acceso.QueryAccess(query)
    ' Set before mapping because mapearCampos resets id to 0 when no row comes back.
    Me.id = idPrincipio
    Call mapearCampos(ds)
  End Sub

  Private Sub mapearCampos(ds As DataSet)  ' DESDE TABLA

    ' An id with no row takes the empty branch; a NULL column is read as "".
    If Not ds.Tables(0).Rows.Count = 0 Then
      Me.nombre = ds.Tables(0)(0).Item("nombreCorto").ToString()

      Me.descripcion = ds.Tables(0)(0).Item("descripcion").ToString()

    Else
      Me.id = 0
      Me.nombre = ""
      Me.descripcion = ""

    End If


  End Sub


  Public Shared Function selectPuntosInteres(idPrincipio) As DataSet

    ' The alias makes the second column of the returned table appear as "Punto de Interes"; the
    ' argument is untyped and joined as text.
    Dim query As String = "select id, nombreCorto as [Punto de Interes] from PuntoInteres where idPrincipio = " & idPrincipio.ToString
    Dim ds As DataSet
    Dim acceso As New AccesoDatos
    acceso.conectar()
    ds = acceso.QueryAccess(query)
    Return ds

  End Function

  Public Shared Function obtenerNombreCortoPrincipio(ByVal idPrincipio As Integer) As String
    ' A zero id returns an empty name without querying, as does an id with no row.
    If idPrincipio = 0 Then
      Return ""
    Else
      Dim ds As New DataSet
      Dim query As String = "SELECT nombreCorto  FROM Principios WHERE (((Id)= " & idPrincipio & " )) "
      Dim acceso As New AccesoDatos
      acceso.conectar()
      ds = acceso.QueryAccess(query)
      If ds.Tables(0).Rows.Count = 0 Then Return ""
      Dim nombre As String = ds.Tables(0)(0).Item("nombreCorto")
      Return nombre
    End If
  End Function


  Public Function cuentaPuntosInteresSinEvaluar() As Integer
    Dim ds As New DataSet
    ' Depends on Me.id, so the instance must be loaded or have id set first. Only evaluation rows
    ' whose NivelMadurez equals the empty string are counted; in SQL a NULL value does not match =
    ' ''.
    Dim query As String = "SELECT COUNT(*)  FROM EvaluacionPuntoInteres, puntoInteres  WHERE EvaluacionPuntoInteres.idPuntoInteres = puntoInteres.Id  AND  PuntoInteres.idPrincipio = " & Me.id & " AND EvaluacionPuntoInteres.NivelMadurez = '' "
    Dim acceso As New AccesoDatos
    acceso.conectar()
    ds = acceso.QueryAccess(query)
    ' COUNT(*) always returns exactly one row, so reading the first cell is sound even when
    ' nothing matches.
    Return CInt(ds.Tables(0)(0).Item(0))
  End Function


  Public Shared Function selectPuntosInteresPendientesEvaluar(idPrincipio) As DataSet

    ' The left join with the null test keeps only points that have no evaluation row at all,
    ' unlike cuentaPuntosInteresSinEvaluar, which counts existing rows with an empty maturity.
    Dim query As String = "select PuntoInteres.Id, PuntoInteres.nombreCorto as [Punto de Interes] " &
                          "FROM PuntoInteres left JOIN EvaluacionPuntoInteres ON PuntoInteres.Id = EvaluacionPuntoInteres.idPuntoInteres  " &
                          "WHERE EvaluacionPuntoInteres.idPuntoInteres is null and PuntoInteres.idPrincipio=" & idPrincipio.ToString & " "
    Dim ds As DataSet
    Dim acceso As New AccesoDatos
    acceso.conectar()
    ds = acceso.QueryAccess(query)
    Return ds

  End Function

End Class


Public Class PuntoInteres

  ''' <summary>
  ''' Connection object reused by the instance methods; query holds the most recent SQL text they
  ''' built.
  ''' </summary>
  Private datos As AccesoDatos
  Private query As String
  Private idComponenteValue As Integer
  Private idPuntoInteresValue As Integer

  Public Property id As Integer
  Public Property idPrincipio As Integer
  Public Property nombre As String
  Public Property descripcion As String
  Public Property estado As Integer

  Public Property listaCompletaPuntos As List(Of PuntoInteres)


  Public Sub New()
    datos = New AccesoDatos
  End Sub


  Public Sub New(ByVal idPuntoInteres)
    datos = New AccesoDatos
    Dim ds As New DataSet
    Dim query As String
    Dim acceso As New AccesoDatos
    Me.id = CInt(idPuntoInteres)
    query = "SELECT Id, nombreCorto, descripcion, idPrincipio,estado FROM PuntoInteres WHERE id= " & Me.id
    acceso.conectar()
    ds = acceso.QueryAccess(query)
    ' With no row, id keeps the requested value while nombre and descripcion become empty.
    Call mapearCampos(ds)
  End Sub

  Public Function countDeficiencias() As Integer
    Try
      Me.query = "SELECT count(*) from DeficienciasControl where idPuntoInteres = " & Me.id
      Me.datos.conectar()
      Dim ds = Me.datos.QueryAccess(Me.query)
      Return CInt(ds.Tables(0)(0).Item(0))
    Catch ex As Exception
      ' On failure the error goes to a message box and 0 is returned, the same value as a point
      ' with no deficiencies.
      MsgBox("Error al contar deficiencias de control del Punto de Interés " & ex.Message)
      Return 0
    End Try
  End Function
  Public Sub registrarPuntoInteresEnEvaluacion()
    ' Needs id to be set, since the evaluation is built from Me.id alone.
    Dim obj As New EvaluacionPuntoInteres(Me.id)
    obj.guardar()
  End Sub

  Public Sub AgregarPuntoInteres()
    Try
      ' Single quotes are doubled in the text fields, so O'Neil is written as 'O''Neil'. The new
      ' row's id is not read back into Me.id.
      Me.query = "INSERT INTO PuntoInteres  (nombreCorto, descripcion, estado, idPrincipio)values ( '" & Replace(Me.nombre, "'", "''") & "' , '" & Replace(Me.descripcion, "'", "''") & "', " & Me.estado.ToString & ", " & Me.idPrincipio.ToString & ")"
      Me.datos.conectar()
      Me.datos.QueryAccess(Me.query)
    Catch ex As Exception
      MsgBox("Error al Insertar Punto de Interés " & ex.Message)
    End Try
  End Sub

  Public Function EliminaPuntoInteres(id As Integer) As DataSet
    ' Deletes by the parameter, not by Me.id.
    Me.query = "DELETE from PuntoInteres where Id= " & id
    Me.datos.conectar()
    Dim ds As DataSet
    ds = Me.datos.QueryAccess(Me.query)
    Return ds
  End Function

  ''' <summary>
  ''' Each column is copied only when it is not DBNull, so a NULL leaves the property's current
  ''' value.
  ''' </summary>
  Private Sub mapearCampos(ds As DataSet)  ' DESDE TABLA
    If Not ds.Tables(0).Rows.Count = 0 Then
      If Not ds.Tables(0)(0).Item("Id") Is DBNull.Value Then Me.id = ds.Tables(0)(0).Item("Id")
      If Not ds.Tables(0)(0).Item("nombreCorto") Is DBNull.Value Then Me.nombre = ds.Tables(0)(0).Item("nombreCorto")
      If Not ds.Tables(0)(0).Item("descripcion") Is DBNull.Value Then Me.descripcion = ds.Tables(0)(0).Item("descripcion")
      If Not ds.Tables(0)(0).Item("idPrincipio") Is DBNull.Value Then Me.idPrincipio = ds.Tables(0)(0).Item("idPrincipio")
      If Not ds.Tables(0)(0).Item("estado") Is DBNull.Value Then Me.estado = ds.Tables(0)(0).Item("estado")
    Else
      Me.nombre = ""
      Me.descripcion = ""
    End If
  End Sub

  Public Function copiaPuntoInteres() As Boolean
    Try
      ' Same insert as AgregarPuntoInteres but sent through conectarBaseTemp; returns False only
      ' when an exception is caught.
      Me.query = "INSERT INTO PuntoInteres  (nombreCorto, descripcion, estado, idPrincipio)values ( '" & Replace(Me.nombre, "'", "''") & "' , '" & Replace(Me.descripcion, "'", "''") & "', " & Me.estado.ToString & ", " & Me.idPrincipio.ToString & ")"
      Me.datos.conectarBaseTemp()
      Me.datos.QueryAccess(Me.query)
    Catch ex As Exception
      MsgBox("Error al Insertar Punto de Interés " & ex.Message)
      Return False
    End Try
    Return True
  End Function

  Public Sub seleccionaPuntos()
    Dim ds As New DataSet
    ' No filter, so every point of interest is loaded.
    Dim query As String = "SELECT Id, nombreCorto, descripcion, idPrincipio,estado FROM PuntoInteres  "

    ' This local datos hides the field of the same name.
    Dim datos As New AccesoDatos
    datos.conectar()
    ds = datos.QueryAccess(query)
    mapearListaPuntos(ds)
  End Sub

  Private Sub mapearListaPuntos(ds As DataSet)
    ' The list is replaced on each call; a result with no tables leaves it empty rather than
    ' Nothing.
    Me.listaCompletaPuntos = New List(Of PuntoInteres)
    If Not ds.Tables.Count = 0 Then
      For Each item In ds.Tables(0).Rows
        Dim obj = New PuntoInteres
        If Not item("Id") Is DBNull.Value Then obj.id = item("Id")
        If Not item("nombreCorto") Is DBNull.Value Then obj.nombre = item("nombreCorto")
        If Not item("descripcion") Is DBNull.Value Then obj.descripcion = item("descripcion")
        If Not item("idPrincipio") Is DBNull.Value Then obj.idPrincipio = item("idPrincipio")
        If Not item("estado") Is DBNull.Value Then obj.estado = item("estado")
        Me.listaCompletaPuntos.Add(obj)
      Next
    End If
  End Sub

End Class
