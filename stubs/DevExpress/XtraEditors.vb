' Stand-in for DevExpress.XtraEditors (DevExpress WinForms editors, a commercial library that no
' registry here serves), written from what the program calls and built on Windows Forms: each
' editor is the Windows Forms control that does the same work (TextBox, ComboBox, PictureBox, ...).

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
        Ellipsis
        Glyph
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class LookUpColumnInfo
        Public Property FieldName As String
        Public Property Visible As Boolean = True

        Public Sub New(fieldName As String)
            Me.FieldName = fieldName
        End Sub
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Property SkinName As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The Properties of an editor; ReadOnly, border and appearance reach the control.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize
        Friend ReadOnly Owner As Control
        Private ro As Boolean
        Private border As BorderStyles
        Public ReadOnly Property Appearance As AppearanceObject
        ''' <summary>
        ''' Has no target control, so colours and font set here change nothing on screen, unlike
        ''' DevExpress, which uses them while the editor is read-only.
        ''' </summary>
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property AutoHeight As Boolean = True

        Public Sub New(owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public Property [ReadOnly] As Boolean
            Get
                Return ro
            End Get
            Set(value As Boolean)
                ro = value
                ' Only text boxes take this setting here, so a LookUpEdit stays changeable by the
                ' user, unlike DevExpress, where read-only stops user changes; ComboBoxEdit blocks
                ' input itself.
                If TypeOf Owner Is TextBoxBase Then DirectCast(Owner, TextBoxBase).ReadOnly = value
            End Set
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return border
            End Get
            Set(value As BorderStyles)
                border = value
                Dim b = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.Fixed3D)
                If TypeOf Owner Is TextBoxBase Then DirectCast(Owner, TextBoxBase).BorderStyle = b
                If TypeOf Owner Is PictureBox Then DirectCast(Owner, PictureBox).BorderStyle = b
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class MaskProperties
        Public Property BeepOnError As Boolean
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Mask As New MaskProperties()
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItem(Nothing)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem
        Private style As TextEditStyles

        Public Sub New(owner As ComboBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return DirectCast(Owner, ComboBox).Items
            End Get
        End Property

        ''' <summary>DisableTextEditor and HideTextEditor make the combo pick-only.</summary>
        Public Property TextEditStyle As TextEditStyles
            Get
                Return style
            End Get
            Set(value As TextEditStyles)
                style = value
                DirectCast(Owner, ComboBox).DropDownStyle = If(value = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            End Set
        End Property
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItem
        Private source As Object
        Private display As String = ""
        Private value As String = ""
        ''' <summary>
        ''' Kept only as a list, so the drop-down shows just the display text, unlike DevExpress,
        ''' which shows these columns in the popup.
        ''' </summary>
        Public ReadOnly Property Columns As New List(Of LookUpColumnInfo)
        Public Property BestFitMode As BestFitMode

        Public Sub New(owner As LookUpEdit)
            MyBase.New(owner)
        End Sub

        Public Property DataSource As Object
            Get
                Return source
            End Get
            Set(v As Object)
                source = v
                DirectCast(Owner, LookUpEdit).Rebind()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return display
            End Get
            Set(v As String)
                display = If(v, "")
                DirectCast(Owner, LookUpEdit).Rebind()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return value
            End Get
            Set(v As String)
                value = If(v, "")
                DirectCast(Owner, LookUpEdit).Rebind()
            End Set
        End Property

        Public Sub PopulateColumns()
            Columns.Clear()
            Dim t = TryCast(source, DataTable)
            If t Is Nothing Then Return
            For Each c As DataColumn In t.Columns
                Columns.Add(New LookUpColumnInfo(c.ColumnName))
            Next
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Public Sub New(owner As PictureBox)
            MyBase.New(owner)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()

        ' Windows raises Activated again when a dialog or message box over the form closes; Mono
        ' does not, so the form watches the active form while the program is idle and raises it.
        Private estuvoActiva, otraFormaActiva As Boolean

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            AddHandler Application.Idle, AddressOf vigilaActivacion
            AddHandler Disposed, Sub() RemoveHandler Application.Idle, AddressOf vigilaActivacion
        End Sub

        Private Sub vigilaActivacion(sender As Object, e As EventArgs)
            Dim activa = ActiveForm
            If activa Is Me Then
                estuvoActiva = True
                If otraFormaActiva Then OnActivated(EventArgs.Empty)
            ElseIf activa IsNot Nothing AndAlso estuvoActiva Then
                otraFormaActiva = True
            End If
        End Sub

        Protected Overrides Sub OnActivated(e As EventArgs)
            otraFormaActiva = False
            MyBase.OnActivated(e)
        End Sub
    End Class

    ''' <summary>A Label that widens to show its whole text on one line.</summary>
    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property StyleController As Object

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If PreferredWidth > Width Then Width = PreferredWidth
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As AppearanceObject
        Public Property StyleController As Object

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Public Property ToolTip As String
            Get
                Return Tips.Tip.GetToolTip(Me)
            End Get
            Set(value As String)
                Tips.Tip.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    ''' <summary>A TextBox; EditValue is its text.</summary>
    Public Class TextEdit
        Inherits TextBox
        Private props As RepositoryItemTextEdit
        Public Property StyleController As Object
        Public Property MenuManager As Object
        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                If props Is Nothing Then props = CreateProperties()
                Return props
            End Get
        End Property

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit(Me)
        End Function

        Public Overridable Property EditValue As Object
            Get
                ' Always returns a string, unlike DevExpress, which returns the object that was
                ' set; for example, setting 5 gives back "5", and Nothing or DBNull give back "".
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Property UseOptimizedRendering As Boolean

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = ScrollBars.Vertical
        End Sub
    End Class

    ''' <summary>A date typed in the box or picked from a calendar under its button; Text is "" until one is set.</summary>
    Public Class DateEdit
        Inherits TextEdit
        Private ReadOnly calendar As New MonthCalendar() With {.MaxSelectionCount = 1}
        Private ReadOnly popup As New ToolStripDropDown()

        Public Sub New()
            Dim pick As New Button() With {.Dock = DockStyle.Right, .Width = 16, .Cursor = Cursors.Default}
            AddHandler pick.Paint, Sub(s, e) ControlPaint.DrawComboButton(e.Graphics, pick.ClientRectangle, ButtonState.Normal)
            Controls.Add(pick)
            popup.Items.Add(New ToolStripControlHost(calendar))
            AddHandler pick.Click, Sub() If Not Properties.ReadOnly Then popup.Show(Me, 0, Height)
            AddHandler calendar.DateSelected, Sub(s, e)
                                                  EditValue = e.Start
                                                  popup.Close()
                                              End Sub
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemDateEdit(Me)
        End Function

        Public Overrides Property EditValue As Object
            Get
                If IsDate(Text) Then Return CDate(Text)
                Return Nothing
            End Get
            Set(value As Object)
                If TypeOf value Is Date Then
                    ' Only the short date is kept in the text, so any time part is lost on reading
                    ' back, unlike DevExpress, which keeps the DateTime that was set.
                    Text = CDate(value).ToShortDateString()
                Else
                    MyBase.EditValue = value
                End If
            End Set
        End Property
    End Class

    ''' <summary>A ComboBox over Properties.Items; ReadOnly blocks the user but not the code.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox
        Private props As RepositoryItemComboBox
        Private lastValue As Object
        Public Property StyleController As Object
        Public Event EditValueChanged As EventHandler

        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                If props Is Nothing Then props = New RepositoryItemComboBox(Me)
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                If SelectedIndex >= 0 Then Return SelectedItem
                Return If(Text = "", Nothing, Text)
            End Get
            Set(value As Object)
                SelectedIndex = If(value Is Nothing, -1, Items.IndexOf(value))
                ' A value not among the items leaves nothing chosen, and under DisableTextEditor
                ' EditValue then reads Nothing, unlike DevExpress, which keeps the value that was
                ' set.
                If SelectedIndex < 0 AndAlso DropDownStyle = ComboBoxStyle.DropDown Then Text = If(value, "").ToString()
            End Set
        End Property

        ''' <summary>Setting it sets EditValue: an item chooses it, anything else (such as "") clears the choice.</summary>
        Public Shadows Property SelectedItem As Object
            Get
                Return MyBase.SelectedItem
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        ''' <summary>Setting it puts that text in the editor: an item's text chooses the item, "" clears.</summary>
        Public Shadows Property SelectedText As String
            Get
                Return Text
            End Get
            Set(value As String)
                ' Replaces the whole value rather than only the selected text, as DevExpress does;
                ' for example, setting "" clears the choice.
                EditValue = If(value = "", Nothing, value)
            End Set
        End Property

        Private Sub CheckValue()
            Dim v = EditValue
            If Equals(v, lastValue) Then Return
            lastValue = v
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            CheckValue()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            CheckValue()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Properties.ReadOnly Then e.Handled = True : e.SuppressKeyPress = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If Properties.ReadOnly Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            If Properties.ReadOnly AndAlso TypeOf e Is HandledMouseEventArgs Then DirectCast(e, HandledMouseEventArgs).Handled = True : Return
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnDropDown(e As EventArgs)
            MyBase.OnDropDown(e)
            If Properties.ReadOnly Then BeginInvoke(New MethodInvoker(Sub() DroppedDown = False))
        End Sub
    End Class

    ''' <summary>A pick-only ComboBox listing DisplayMember of the DataSource rows; EditValue is the ValueMember value.</summary>
    Public Class LookUpEdit
        Inherits ComboBox
        Private props As RepositoryItemLookUpEdit
        Private ReadOnly values As New List(Of Object)
        Private binding As Boolean
        Public Property StyleController As Object
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                If props Is Nothing Then props = New RepositoryItemLookUpEdit(Me)
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return If(SelectedIndex >= 0, values(SelectedIndex), Nothing)
            End Get
            Set(value As Object)
                ' A value with no matching row leaves nothing selected, and EditValue then reads
                ' Nothing, unlike DevExpress, which keeps such a value. A match by ToString also
                ' counts, so "3" finds a row whose key is the number 3.
                SelectedIndex = If(value Is Nothing, -1, values.FindIndex(Function(v) Equals(v, value) OrElse (v IsNot Nothing AndAlso v.ToString() = value.ToString())))
            End Set
        End Property

        Friend Sub Rebind()
            Dim old = EditValue
            binding = True
            Items.Clear()
            values.Clear()
            ' Only a DataTable is listed; any other DataSource leaves the list empty, unlike
            ' DevExpress, which also binds lists and other sources.
            Dim t = TryCast(Properties.DataSource, DataTable)
            If t IsNot Nothing Then
                For Each r As DataRowView In t.DefaultView
                    Items.Add(If(t.Columns.Contains(Properties.DisplayMember), r(Properties.DisplayMember), r(0)).ToString())
                    values.Add(If(t.Columns.Contains(Properties.ValueMember), r(Properties.ValueMember), r))
                Next
            End If
            EditValue = old
            binding = False
            If old IsNot Nothing AndAlso EditValue Is Nothing Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not binding Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A PictureBox; SuperTip shows as a tooltip.</summary>
    Public Class PictureEdit
        Inherits PictureBox
        Private props As RepositoryItemPictureEdit
        Private tipValue As SuperToolTip
        Public Property StyleController As Object

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                If props Is Nothing Then props = New RepositoryItemPictureEdit(Me)
                Return props
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                Image = TryCast(value, Image)
            End Set
        End Property

        Public Property SuperTip As SuperToolTip
            Get
                Return tipValue
            End Get
            Set(value As SuperToolTip)
                tipValue = value
                Tips.Tip.SetToolTip(Me, If(value Is Nothing, Nothing, value.Text))
            End Set
        End Property
    End Class

End Namespace
