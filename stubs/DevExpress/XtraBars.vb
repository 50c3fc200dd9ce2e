' Stand-in for DevExpress.XtraBars (DevExpress WinForms bars and menus, a commercial library that no
' registry here serves), written from what the program calls and built on Windows Forms: the bar
' manager's MainMenu becomes a MenuStrip (a BarLinkContainerItem a sub-menu) in the top dock control,
' its StatusBar a StatusStrip in the bottom one; choosing an item raises its ItemClick.

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
        Standalone
    End Enum

    Public Enum BarItemPaintStyle
        Standard
        Caption
        CaptionInMenu
        CaptionGlyph
    End Enum

    Public Enum BarLinkUserDefines
        None
        PaintStyle
    End Enum

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As LinkPersistInfo

        Public Sub New(item As BarItem, link As LinkPersistInfo)
            Me.Item = item
            Me.Link = link
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(item As BarItem, Optional beginGroup As Boolean = False)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            ' The user define and paint style are ignored, so the link shows like any other,
            ' unlike DevExpress, which applies the given paint style to the link.
            Me.New(item)
        End Sub

        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean, mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, glyph As Image, paintStyle As BarItemPaintStyle)
            ' Only the item and the group start are kept; the caption, visibility, width and glyph
            ' given for the link are ignored, unlike DevExpress, which applies those named by the
            ' user-define flags.
            Me.New(item, beginGroup)
        End Sub

        ''' <summary>Adds the menu items of these links, in order, to a strip or sub-menu.</summary>
        Friend Shared Sub AddTo(links As List(Of LinkPersistInfo), target As ToolStripItemCollection)
            For Each l In links
                If l.BeginGroup AndAlso target.Count > 0 Then target.Add(New ToolStripSeparator())
                target.Add(l.Item.MakeItem(l))
            Next
        End Sub
    End Class

    Public Class BarItem
        Inherits Component
        Private ReadOnly shown As New List(Of ToolStripItem)
        Private captionValue As String = ""
        Private visibilityValue As BarItemVisibility
        Public Property Id As Integer
        Public Property Name As String
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String
            Get
                Return captionValue
            End Get
            Set(value As String)
                captionValue = value
                shown.ForEach(Sub(s) s.Text = value)
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return visibilityValue
            End Get
            Set(value As BarItemVisibility)
                visibilityValue = value
                ' Only Never hides the menu item, so OnlyInCustomizing items still show at run
                ' time, unlike DevExpress, where they are hidden outside customization.
                shown.ForEach(Sub(s) s.Available = value <> BarItemVisibility.Never)
            End Set
        End Property

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, Nothing))
        End Sub

        Protected Overridable Function NewItem(link As LinkPersistInfo) As ToolStripItem
            Dim m As New ToolStripMenuItem(captionValue, If(Glyph, LargeGlyph))
            AddHandler m.Click, Sub() RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me, link))
            Return m
        End Function

        Friend Function MakeItem(link As LinkPersistInfo) As ToolStripItem
            Dim s = NewItem(link)
            s.Available = visibilityValue <> BarItemVisibility.Never
            shown.Add(s)
            Return s
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class BarLargeButtonItem
        Inherits BarItem
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Protected Overrides Function NewItem(link As LinkPersistInfo) As ToolStripItem
            Return New ToolStripStatusLabel(Caption)
        End Function
    End Class

    Public Class BarLinkContainerItem
        Inherits BarItem
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)

        Protected Overrides Function NewItem(link As LinkPersistInfo) As ToolStripItem
            Dim m As New ToolStripMenuItem(Caption, If(Glyph, LargeGlyph))
            LinkPersistInfo.AddTo(LinksPersistInfo, m.DropDownItems)
            Return m
        End Function
    End Class

    Public Class OptionsBar
        Public Property AllowQuickCustomization As Boolean = True
        Public Property MultiLine As Boolean
        Public Property UseWholeRow As Boolean
        Public Property DrawDragBorder As Boolean = True
    End Class

    Public Class Bar
        Public Property BarName As String
        Public Property Text As String
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New OptionsBar()
    End Class

    Public Class BarDockControl
        Inherits Panel
    End Class

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property Form As Control
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Builds the menu and the status bar once the designer has set everything.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If Form Is Nothing Then Return
            ' Only MainMenu and StatusBar are built, so any other bar in Bars never shows, unlike
            ' DevExpress, which shows each bar of the manager.
            If MainMenu IsNot Nothing Then
                Dim menu As New MenuStrip()
                Place(menu, MainMenu, DockStyle.Top)
                If TypeOf Form Is Form Then DirectCast(Form, Form).MainMenuStrip = menu
            End If
            If StatusBar IsNot Nothing Then Place(New StatusStrip() With {.SizingGrip = False}, StatusBar, DockStyle.Bottom)
        End Sub

        Private Sub Place(strip As ToolStrip, bar As Bar, side As DockStyle)
            LinkPersistInfo.AddTo(bar.LinksPersistInfo, strip.Items)
            Dim host = DockControls.FirstOrDefault(Function(d) d.Dock = side)
            If host Is Nothing Then
                strip.Dock = side
                Form.Controls.Add(strip)
            Else
                strip.Dock = DockStyle.Fill
                host.Controls.Add(strip)
                host.Height = strip.PreferredSize.Height
            End If
        End Sub
    End Class

End Namespace
