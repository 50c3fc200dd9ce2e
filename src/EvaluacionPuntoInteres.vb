''' <summary>
''' Loads, saves, deletes and copies rows of the EvaluacionPuntoInteres table through AccesoDatos,
''' one evaluation per instance. The idPuntoInteres constructor reads that point's row and fills the
''' fields from it, or resets them with id 0 when there is no row. guardar then inserts when id is 0
''' and updates by Id otherwise. Text values go through escapar before they are joined into the SQL.
''' seleccionaListaCompletaEvaluaciones loads the whole table into listaCompletaEvaluaciones as new
''' instances whose id is never set.
''' </summary>
Public Class EvaluacionPuntoInteres

    Public Property id As Integer
    Public Property nombrePunto As String
    Public Property referencias As String
    Public Property resumenControles As String
    Public Property funcionamiento As String
    Public Property presente As String
    Public Property nivelMadurez As String
    Public Property idPuntoInteres As Integer
    Public Property idPrincipio As Integer

    ''' <summary>
    ''' Nothing until seleccionaListaCompletaEvaluaciones runs; each call replaces it with a new
    ''' list.
    ''' </summary>
    Public Property listaCompletaEvaluaciones As List(Of EvaluacionPuntoInteres)

    Public Sub New()

    End Sub

    Public Sub New(ByVal idPuntoInteres As Integer)
        ' Constructor Codigo Interno
        Dim ds As New DataSet
        Dim conex As New AccesoDatos
        Dim sSql As String
        Me.idPuntoInteres = idPuntoInteres
        ' Id is selected so that a later guardar updates this exact row.
        sSql = "SELECT Id, idPuntoInteres, NivelMadurez, Funcionamiento, Presente, ResumenControles, Referencias  FROM EvaluacionPuntoInteres WHERE (((idPuntoInteres)= " & Me.idPuntoInteres & " )) "
        conex.conectar()
        ds = conex.QueryAccess(sSql)

        ' When the point has no evaluation, id ends at 0, so the first guardar on this object is
        ' an INSERT.
        mapearCampos(ds)
    End Sub

    Private Sub mapearCampos(ds As DataSet)

        ' Only the first row is read. Further rows for the same idPuntoInteres are ignored. NULL
        ' text columns become "".
        If (ds.Tables(0).Rows.Count() <> 0) Then
            Me.id = ds.Tables(0)(0)("Id")
            Me.nivelMadurez = ds.Tables(0)(0)("NivelMadurez").ToString()
            Me.funcionamiento = ds.Tables(0)(0)("Funcionamiento").ToString()
            Me.presente = ds.Tables(0)(0)("Presente").ToString()
            Me.resumenControles = ds.Tables(0)(0)("ResumenControles").ToString()
            Me.referencias = ds.Tables(0)(0)("Referencias").ToString()
        Else
            mapearSinEvaluacion()
        End If

    End Sub

    ''' <summary>
    ''' idPuntoInteres is left as the caller set it, so a later INSERT still links the new row to
    ''' that point.
    ''' </summary>
    Private Sub mapearSinEvaluacion()
        Me.id = 0
        Me.nivelMadurez = ""
        Me.funcionamiento = ""
        Me.presente = ""
        Me.resumenControles = ""
        Me.referencias = ""
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value fits inside a SQL string literal: it's becomes it''s.
    ''' </summary>
    Private Function escapar(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function


    ''' <summary>
    ''' The function has no declared return type, so the DataSet comes back as Object. id is not
    ''' read back after an INSERT, so a second guardar on the same object inserts again.
    ''' </summary>
    Public Function guardar()
        Dim ds As New DataSet
        Dim conex As New AccesoDatos
        Dim sSql As String
        ' si no tengo id, es un INSERT porque es nuevo
        If (Me.id = 0) Then

            sSql = "INSERT INTO EvaluacionPuntoInteres (idPuntoInteres, NivelMadurez, presente, " & _
      "  Funcionamiento, ResumenControles, Referencias) VALUES (" & idPuntoInteres & ", '" & _
      escapar(Me.nivelMadurez) & "', '" & escapar(Me.presente) & "', '" & _
      escapar(Me.funcionamiento) & "', '" & escapar(Me.resumenControles) & "', '" & escapar(Me.referencias) & "')"

        Else
            ' Only the five text columns change; idPuntoInteres keeps its stored value.
            sSql = "UPDATE  EvaluacionPuntoInteres SET  NivelMadurez = '" & escapar(Me.nivelMadurez) & "', " & _
            "Funcionamiento = '" & escapar(Me.funcionamiento) & "', Presente = '" & escapar(Me.presente) & "', " & _
            "ResumenControles = '" & escapar(Me.resumenControles) & "', Referencias = '" & _
            escapar(Me.referencias) & "' WHERE Id = " & Me.id
        End If
        conex.conectar()
        ds = conex.QueryAccess(sSql)

        Return ds

    End Function

    ''' <summary>
    ''' Any exception from connecting or running the DELETE is caught and reported as False.
    ''' </summary>
    Public Function eliminar() As Boolean
        Try
            Dim conex As New AccesoDatos
            Dim sSql As String
            sSql = " DELETE FROM EvaluacionPuntoInteres WHERE Id = " & Me.id
            conex.conectar()
            conex.QueryAccess(sSql)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    Public Sub seleccionaListaCompletaEvaluaciones()

        Dim ds As DataSet
        Dim conex As New AccesoDatos
        Dim sSql As String

        ' Id is not selected, so every listed object keeps id 0, and guardar on one of them would
        ' insert.
        sSql = "SELECT " & _
            "EvaluacionPuntoInteres.idPuntoInteres, " & _
            "EvaluacionPuntoInteres.NivelMadurez, " & _
            "EvaluacionPuntoInteres.Presente, " & _
            "EvaluacionPuntoInteres.Funcionamiento, " & _
            "EvaluacionPuntoInteres.ResumenControles, " & _
            "EvaluacionPuntoInteres.Referencias " & _
            " FROM EvaluacionPuntoInteres"

        conex.conectar()
        ds = conex.QueryAccess(sSql)
        mapeoCompletoListaDatos(ds)

    End Sub

    Private Sub mapeoCompletoListaDatos(ds As DataSet)

        listaCompletaEvaluaciones = New List(Of EvaluacionPuntoInteres)
        Dim objeto As EvaluacionPuntoInteres
        If ds.Tables(0).Rows.Count > 0 Then
            For Each dr In ds.Tables(0).Rows
                objeto = New EvaluacionPuntoInteres
                ' A NULL idPuntoInteres leaves the property at 0; NULL text columns become empty
                ' strings.
                If (Not dr("idPuntoInteres") Is DBNull.Value) Then
                    objeto.idPuntoInteres = dr("idPuntoInteres")
                End If
                If (dr("NivelMadurez") Is DBNull.Value) Then
                    objeto.nivelMadurez = ""
                Else
                    objeto.nivelMadurez = dr("NivelMadurez")
                End If
                If (dr("Presente") Is DBNull.Value) Then
                    objeto.presente = ""
                Else
                    objeto.presente = dr("Presente")
                End If
                If (dr("Funcionamiento") Is DBNull.Value) Then
                    objeto.funcionamiento = ""
                Else
                    objeto.funcionamiento = dr("Funcionamiento")
                End If
                If (dr("ResumenControles") Is DBNull.Value) Then
                    objeto.resumenControles = ""
                Else
                    objeto.resumenControles = dr("ResumenControles")
                End If
                If (dr("Referencias") Is DBNull.Value) Then
                    objeto.referencias = ""
                Else
                    objeto.referencias = dr("Referencias")
                End If
                listaCompletaEvaluaciones.Add(objeto)
            Next
        End If



    End Sub

    ''' <summary>
    ''' Sends the same INSERT as the new-row branch of guardar, but over conectarBaseTemp instead of
    ''' conectar; id is neither sent nor changed.
    ''' </summary>
    Public Sub copiarPunto()
        Dim conex As New AccesoDatos
        Dim sSql As String

        sSql = "INSERT INTO EvaluacionPuntoInteres (idPuntoInteres, NivelMadurez, presente, " & _
        "  Funcionamiento, ResumenControles, Referencias) VALUES (" & idPuntoInteres & ", '" & _
        escapar(Me.nivelMadurez) & "', '" & escapar(Me.presente) & "', '" & _
        escapar(Me.funcionamiento) & "', '" & escapar(Me.resumenControles) & "', '" & escapar(Me.referencias) & "')"

        conex.conectarBaseTemp()
        conex.QueryAccess(sSql)

    End Sub

End Class
