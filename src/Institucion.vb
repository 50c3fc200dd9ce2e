' Reads ministries, their services and their subservices from a workbook embedded as a resource,
' through Excel interop. oExcel, oBook, oSheet and archivoTemporal are shared by every lookup: the
' first lookup opens the workbook, and later ones reuse it. The caller must call cierraExcel to
' quit Excel and delete the temp file. Ministries are in column 1, each ministry's services sit
' under its header in row 1, and subservices sit under service headers in row 58.
Imports System.IO
Imports Microsoft.Office.Interop

Public Class Institucion

    Dim listaMinisterios As List(Of Ministerio)
    Dim listaServicios As List(Of Servicio)
    Dim listaSubservicios As List(Of SubServicio)

    Dim oExcel As Excel.Application
    Dim oBook As Excel.Workbook
    Dim oSheet As Excel.Worksheet
    Dim archivoTemporal As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Opens the embedded workbook only once and reuses it until cierraExcel. The resource is
    ''' written to a temp file so Excel can open it from disk, and cierraExcel deletes it. An error
    ''' is shown and Excel released, which leaves oSheet Nothing until a later call opens it.
    ''' </summary>
    Private Sub abreExcel()
        Try
            If oExcel Is Nothing Then
                archivoTemporal = System.IO.Path.GetTempFileName()
                File.WriteAllBytes(archivoTemporal, My.Resources.Instituciones_actualizadas_para_formatos)
                oExcel = New Excel.Application
                oBook = oExcel.Workbooks.Open(archivoTemporal, , False)
                oSheet = oBook.Worksheets("Instituciones")
            End If

        Catch ex As Exception
            MsgBox("No fue posible abrir el listado de Instituciones " & ex.Message)
            cierraExcel()
        End Try
    End Sub

    ''' <summary>
    ''' Closes without saving and quits Excel. It then drops the references and runs the collector
    ''' twice so the COM wrappers are released before the temp file is deleted. archivoTemporal is
    ''' not cleared, and File.Delete does not throw when the file is already gone.
    ''' </summary>
    Public Sub cierraExcel()
        If oBook IsNot Nothing Then oBook.Close(False)

        oSheet = Nothing
        oBook = Nothing
        If oExcel IsNot Nothing Then oExcel.Quit()
        oExcel = Nothing
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        If archivoTemporal IsNot Nothing Then File.Delete(archivoTemporal)
    End Sub

    Public Function ObtieneMinisterios() As List(Of Ministerio)
        abreExcel()
        listaMinisterios = New List(Of Ministerio)
        ' A failed open yields an empty list rather than Nothing.
        If oSheet Is Nothing Then Return listaMinisterios
        Dim ministerio As Ministerio
        ' Rows 2 to 26 are read unconditionally, so blank cells still add a Ministerio with no
        ' name.
        For i = 2 To 26
            ministerio = New Ministerio
            Dim oRangeMinisterio As Excel.Range = oSheet.Cells(i, 1)
            ministerio.nombreMinisterio = oRangeMinisterio.Value
            listaMinisterios.Add(ministerio)
        Next
        Return listaMinisterios
    End Function


    Public Function obtieneServicios(ByVal nomMinisterio) As List(Of Servicio)

        abreExcel()
        Try
            Dim servicio As Servicio
            Dim numCol As Integer = 1
            Dim columnaMin As Integer = 0
            ' Row 1 holds the ministry headers. If none matches, columnaMin stays 0, Cells(i, 0)
            ' throws, and the catch makes the function return Nothing. The same happens when the
            ' sheet never opened.
            For numCol = 1 To 27
                Dim oRangeMinisterio As Excel.Range = oSheet.Cells(1, numCol)
                If Trim(nomMinisterio) = Trim(oRangeMinisterio.Value) Then
                    columnaMin = numCol
                    Exit For
                End If
            Next

            listaServicios = New List(Of Servicio)
            ' Reading stops at the first empty cell, so at most 48 services are returned.
            For i = 2 To 49
                Dim oRange As Excel.Range = oSheet.Cells(i, columnaMin)
                If (oRange.Value Is Nothing) Then
                    Return listaServicios
                End If
                servicio = New Servicio
                servicio.nombreServicio = oRange.Value
                listaServicios.Add(servicio)
            Next
            Return listaServicios

        Catch ex As Exception
        End Try
        Return Nothing
    End Function


    Public Function obtieneSubServicios(ByVal nomServicio) As List(Of SubServicio)

        abreExcel()
        Try
            Dim subservicio As SubServicio
            Dim numCol As Integer = 1
            Dim columnaServicio As Integer = 0
            ' Row 58 holds the service headers; this first pass compares them as written.
            For numCol = 1 To 79
                Dim oRangeServicio As Excel.Range = oSheet.Cells(58, numCol)
                If Trim(nomServicio) = Trim(oRangeServicio.Value) Then
                    columnaServicio = numCol
                    Exit For
                End If

            Next
            ' This second pass compares with hyphens turned into spaces, so a header A-B matches
            ' the name A B. Any match here overrides the first pass.
            For numCol = 1 To 79
                Dim oRangeServicio As Excel.Range = oSheet.Cells(58, numCol)
                If (Trim(nomServicio) = Trim(Replace(oRangeServicio.Value, "-", " "))) Then
                    columnaServicio = numCol
                    Exit For
                End If
            Next

            listaSubservicios = New List(Of SubServicio)
            ' With no match, columnaServicio stays 0 and the function returns Nothing, not an
            ' empty list.
            If (columnaServicio > 0) Then
                ' Reads rows 59 to 149 and stops at the first empty cell, so at most 91
                ' subservices are returned.
                For i = 59 To 149
                    Dim oRange As Excel.Range = oSheet.Cells(i, columnaServicio)
                    If (oRange.Value Is Nothing) Then
                        Return listaSubservicios
                    End If
                    subservicio = New SubServicio
                    subservicio.nombreSubservicio = oRange.Value
                    listaSubservicios.Add(subservicio)
                Next
                Return listaSubservicios

            End If ' de If (columnaServicio > 0)

        Catch ex As Exception
        End Try
        Return Nothing
    End Function


End Class
