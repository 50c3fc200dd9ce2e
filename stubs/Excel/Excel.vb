' Stand-in for Microsoft.Office.Interop.Excel (Excel driven through COM), which cannot be had here.
' Only the members Institucion.vb and Reportes.vb call; ClosedXML reads, edits and writes the files.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    ' Excel itself: its open workbooks, and Cells on the active sheet of the active workbook.
    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Dim libro = Workbooks.abiertos.Last().libro
                Dim hoja = If(libro.Worksheets.FirstOrDefault(Function(h) h.TabActive), libro.Worksheet(1))
                Return New Range(hoja.Cell(row, column), Nothing)
            End Get
        End Property

        Public Sub Quit()
            For Each libro In Workbooks.abiertos.ToArray()
                libro.Close()
            Next
        End Sub
    End Class

    Public Class Workbooks
        Friend ReadOnly abiertos As New List(Of Workbook)

        ' The file is read whole into memory, so it stays unlocked; only SaveAs writes a file.
        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            Dim libro As New Workbook(Me, New XLWorkbook(New IO.MemoryStream(IO.File.ReadAllBytes(Filename))))
            abiertos.Add(libro)
            Return libro
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly lista As Workbooks
        Friend ReadOnly libro As XLWorkbook

        Friend Sub New(lista As Workbooks, libro As XLWorkbook)
            Me.lista = lista
            Me.libro = libro
        End Sub

        Public ReadOnly Property Worksheets(name As String) As Worksheet
            Get
                Return New Worksheet(libro.Worksheet(name))
            End Get
        End Property

        ' As Excel, a name without extension is saved as an .xlsx workbook.
        Public Sub SaveAs(Filename As String)
            libro.SaveAs(If(IO.Path.GetExtension(Filename) = "", Filename & ".xlsx", Filename))
        End Sub

        ' Changes not saved with SaveAs are dropped, as Close(False) does in Excel.
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            libro.Dispose()
            lista.abiertos.Remove(Me)
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly hoja As IXLWorksheet

        Friend Sub New(hoja As IXLWorksheet)
            Me.hoja = hoja
        End Sub

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Range
            Get
                Return New Range(hoja.Cell(row, column), Nothing)
            End Get
        End Property

        Public ReadOnly Property Rows(row As Integer) As Range
            Get
                Return New Range(Nothing, hoja.Row(row))
            End Get
        End Property
    End Class

    ' A single cell (Cells) or a whole row (Rows).
    Public Class Range
        Private Shared portapapeles As IXLRow
        Private ReadOnly celda As IXLCell
        Private ReadOnly fila As IXLRow

        Friend Sub New(celda As IXLCell, fila As IXLRow)
            Me.celda = celda
            Me.fila = fila
        End Sub

        ' As Excel: Nothing for an empty cell, Double for numbers, Date for dates, else the text.
        Public Property Value As Object
            Get
                Dim v = celda.Value
                If v.IsBlank Then Return Nothing
                If v.IsNumber Then Return v.GetNumber()
                If v.IsBoolean Then Return v.GetBoolean()
                If v.IsDateTime Then Return v.GetDateTime()
                Return v.ToString()
            End Get
            Set(value As Object)
                celda.Value = XLCellValue.FromObject(value)
            End Set
        End Property

        ' Value2 is Value with dates as serial numbers.
        Public Property Value2 As Object
            Get
                Return If(TypeOf Value Is Date, CDate(Value).ToOADate(), Value)
            End Get
            Set(value As Object)
                Me.Value = value
            End Set
        End Property

        Public Property NumberFormat As String
            Get
                Return celda.Style.NumberFormat.Format
            End Get
            Set(value As String)
                celda.Style.NumberFormat.Format = value
            End Set
        End Property

        Public Sub Copy()
            portapapeles = fila
        End Sub

        ' Pastes the copied row here with its values and formatting.
        Public Sub PasteSpecial()
            portapapeles.CopyTo(fila)
        End Sub
    End Class

End Namespace
