' Stand-in for DevExpress.XtraGrid (DevExpress WinForms grid, a commercial library that no registry
' here serves), written from what the program calls and built on Windows Forms: a GridControl holds
' a read-only DataGridView that shows its GridView's rows through a DataView (ActiveFilterString is
' the DataView's RowFilter, row handles are positions in the DataView as shown).

Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits Panel
        Implements ISupportInitialize
        Private view As Views.Grid.GridView
        Private source As Object
        Friend ReadOnly Table As New DataGridView() With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .ReadOnly = True, .MultiSelect = False,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersWidth = 24,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .BackgroundColor = Color.White}
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            Controls.Add(Table)
            AddHandler Table.CellClick, Sub() OnClick(EventArgs.Empty)
            AddHandler Table.CellDoubleClick, Sub() OnDoubleClick(EventArgs.Empty)
            AddHandler Table.CurrentCellChanged, Sub()
                                                     If view IsNot Nothing AndAlso Table.CurrentRow IsNot Nothing Then view.FocusedRowHandle = Table.CurrentRow.Index
                                                 End Sub
        End Sub

        Public Property MainView As Views.Base.BaseView
            Get
                Return view
            End Get
            Set(value As Views.Base.BaseView)
                ' Any view that is not a GridView is dropped here, and MainView then reads back
                ' Nothing, whereas DevExpress accepts other view kinds such as a CardView.
                view = TryCast(value, Views.Grid.GridView)
                If view IsNot Nothing Then view.Attach(Me)
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                If view IsNot Nothing Then view.SetSource(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GridSplitContainer
        Inherits Panel
        Implements ISupportInitialize
        Public Property Grid As GridControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class GridColumn
        Inherits Component
        Friend View As Views.Grid.GridView
        Public Property Name As String
        Private fieldValue As String = ""
        Private captionValue As String = ""
        Private index As Integer = -1
        Private widthValue As Integer

        Public Property FieldName As String
            Get
                Return fieldValue
            End Get
            Set(value As String)
                fieldValue = value
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return If(captionValue = "", fieldValue, captionValue)
            End Get
            Set(value As String)
                captionValue = value
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return index
            End Get
            Set(value As Integer)
                index = value
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return index >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(value, Integer.MaxValue, -1)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return widthValue
            End Get
            Set(value As Integer)
                widthValue = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If View IsNot Nothing Then View.ShowColumns()
        End Sub
    End Class

    ''' <summary>Columns by position or by field name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly view As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            Me.view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(i As Integer, c As GridColumn)
            c.View = view
            MyBase.InsertItem(i, c)
            view.ShowColumns()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            view.ShowColumns()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    ''' <summary>
    ''' Editable and ReadOnly are never read, and the table is always read-only; in DevExpress a
    ''' GridView with Editable True lets the user edit cells.
    ''' </summary>
    Public Class OptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class OptionsView
        ''' <summary>
        ''' ShowGroupPanel is never read and no group panel is drawn, whereas DevExpress shows the
        ''' group panel above the rows by default.
        ''' </summary>
        Public Property ShowGroupPanel As Boolean = True
        ''' <summary>True stretches the columns over the grid's width; False keeps each column's width.</summary>
        Public Property ColumnAutoWidth As Boolean = True
        ''' <summary>True wraps each cell's text and makes each row as high as it needs.</summary>
        Public Property RowAutoHeight As Boolean
    End Class

    Public Class GridView
        Inherits Base.BaseView
        Private grid As GridControl
        Private rows As DataView
        Private filter As String = ""
        Friend FocusedRowHandle As Integer = -1
        Public ReadOnly Property Columns As Columns.GridColumnCollection
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior()
        Public ReadOnly Property OptionsView As New OptionsView()

        Public Sub New()
            Columns = New Columns.GridColumnCollection(Me)
        End Sub

        Public Property GridControl As GridControl
            Get
                Return grid
            End Get
            Set(value As GridControl)
                If value IsNot Nothing AndAlso value.MainView Is Nothing Then value.MainView = Me Else grid = value
            End Set
        End Property

        Friend Sub Attach(g As GridControl)
            grid = g
            SetSource(g.DataSource)
        End Sub

        ''' <summary>Binds a DataTable or DataView; a view with no columns makes them from the table.</summary>
        Friend Sub SetSource(source As Object)
            Dim t = TryCast(source, DataTable)
            Dim v = TryCast(source, DataView)
            ' Only a DataTable or DataView is bound; any other source that DevExpress would show,
            ' such as a list or a BindingSource, leaves the view with no rows.
            rows = If(t IsNot Nothing, New DataView(t), If(v IsNot Nothing, New DataView(v.Table, v.RowFilter, v.Sort, v.RowStateFilter), Nothing))
            If rows IsNot Nothing AndAlso Columns.Count = 0 Then
                For Each c As DataColumn In rows.Table.Columns
                    Columns.Add(New Columns.GridColumn() With {.FieldName = c.ColumnName, .VisibleIndex = Columns.Count})
                Next
            End If
            ApplyFilter()
        End Sub

        Friend Sub ShowColumns()
            If grid Is Nothing Then Return
            Dim shown = Columns.Where(Function(c) c.Visible AndAlso c.FieldName <> "").OrderBy(Function(c) c.VisibleIndex).ToList()
            grid.Table.DataSource = Nothing
            grid.Table.Columns.Clear()
            For Each c In shown
                Dim col As New DataGridViewTextBoxColumn() With {.Name = c.FieldName, .DataPropertyName = c.FieldName, .HeaderText = c.Caption}
                If c.Width > 0 Then col.Width = c.Width
                grid.Table.Columns.Add(col)
            Next
            grid.Table.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            grid.Table.DefaultCellStyle.WrapMode = If(OptionsView.RowAutoHeight, DataGridViewTriState.True, DataGridViewTriState.NotSet)
            grid.Table.AutoSizeRowsMode = If(OptionsView.RowAutoHeight, DataGridViewAutoSizeRowsMode.AllCells, DataGridViewAutoSizeRowsMode.None)
            grid.Table.DataSource = rows
        End Sub

        Private Sub ApplyFilter()
            If rows IsNot Nothing Then rows.RowFilter = filter
            FocusedRowHandle = If(RowCount > 0, 0, -1)
            ShowColumns()
        End Sub

        ''' <summary>A filter such as "[Componente] = 'x' AND [Principio] = 'y'".</summary>
        Public Property ActiveFilterString As String
            Get
                Return filter
            End Get
            Set(value As String)
                filter = If(value, "")
                ApplyFilter()
            End Set
        End Property

        Public Sub ClearColumnsFilter()
            ActiveFilterString = ""
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(rows Is Nothing, 0, rows.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                ' Rows are never grouped here, so DataRowCount is simply RowCount; in DevExpress
                ' RowCount also counts group rows.
                Return RowCount
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If rowHandle < 0 OrElse rowHandle >= RowCount OrElse Not rows.Table.Columns.Contains(fieldName) Then Return Nothing
            Return rows(rowHandle)(fieldName)
        End Function

        Public Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim v = GetRowCellValue(rowHandle, fieldName)
            ' The value's plain ToString is returned, with none of the column display formatting
            ' that DevExpress applies to the shown text.
            Return If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRow() As Object
            If FocusedRowHandle < 0 OrElse FocusedRowHandle >= RowCount Then Return Nothing
            Return rows(FocusedRowHandle)
        End Function

        Public Sub BestFitColumns()
            If grid Is Nothing OrElse grid.Table.ColumnCount = 0 Then Return
            grid.Table.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
            ' The fitted widths stay with the columns, so a later rebuild of the shown columns keeps them.
            Dim anchos = grid.Table.Columns.Cast(Of DataGridViewColumn)().ToDictionary(Function(c) c.Name, Function(c) c.Width)
            For Each c In Columns.Where(Function(x) anchos.ContainsKey(x.FieldName))
                c.Width = anchos(c.FieldName)
            Next
        End Sub
    End Class

End Namespace
