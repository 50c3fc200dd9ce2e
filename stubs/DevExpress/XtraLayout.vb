' Stand-in for DevExpress.XtraLayout (DevExpress WinForms layout control, a commercial library that
' no registry here serves), written from what the program calls and built on Windows Forms: a Panel
' whose controls keep the Location and Size the designer gives them; it draws each item's caption
' beside (or above) its control, and an item's Visibility hides or shows its control.

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutVisibility
        Always
        Never
        OnlyInCustomization
        OnlyInRuntime
    End Enum

End Namespace

Namespace DevExpress.XtraLayout

    Public Enum SizeConstraintsType
        [Default]
        SupportHorzAlignment
        Custom
    End Enum

    Public Enum TextAlignModeItem
        UseParentOptions
        AutoSize
        CustomSize
    End Enum

    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
    End Class

    Public Class LayoutControl
        Inherits Panel
        Implements ISupportInitialize
        Private rootGroup As LayoutControlGroup
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()

        Public Property Root As LayoutControlGroup
            Get
                Return rootGroup
            End Get
            Set(value As LayoutControlGroup)
                rootGroup = value
                Invalidate()
            End Set
        End Property

        Private Iterator Function AllItems(g As LayoutControlGroup) As IEnumerable(Of BaseLayoutItem)
            If g Is Nothing Then Return
            For Each i In g.Items
                Yield i
                If TypeOf i Is LayoutControlGroup Then
                    For Each j In AllItems(DirectCast(i, LayoutControlGroup))
                        Yield j
                    Next
                End If
            Next
        End Function

        ''' <summary>Draws each shown item's caption in the room the designer left before its control.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each i In AllItems(rootGroup).OfType(Of LayoutControlItem)()
                Dim c = i.Control
                If c Is Nothing OrElse Not c.Visible OrElse Not i.TextVisible OrElse String.IsNullOrEmpty(i.Text) Then Continue For
                Dim fnt = If(i.AppearanceItemCaption.Font, Font)
                Dim fg = If(i.AppearanceItemCaption.ForeColor.IsEmpty, ForeColor, i.AppearanceItemCaption.ForeColor)
                Dim sz = TextRenderer.MeasureText(i.Text, fnt)
                Dim w = If(i.TextSize.Width > 0, i.TextSize.Width, sz.Width)
                Dim flags = TextFormatFlags.WordBreak Or TextFormatFlags.EndEllipsis
                Dim box As Rectangle
                If i.TextLocation = DevExpress.Utils.Locations.Top Then
                    box = New Rectangle(c.Left, c.Top - i.TextToControlDistance - sz.Height, c.Width, sz.Height)
                Else
                    box = New Rectangle(c.Left - i.TextToControlDistance - w, c.Top, w, Math.Max(c.Height, sz.Height))
                    If c.Height < 2 * sz.Height Then
                        flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
                        ' A one-line caption wider than the room the designer measured is drawn a little smaller.
                        If sz.Width > w Then fnt = New Font(fnt.FontFamily, fnt.Size * Math.Max(0.75F, CSng(w / sz.Width)), fnt.Style)
                    End If
                End If
                TextRenderer.DrawText(e.Graphics, i.Text, fnt, box, fg, flags)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize
        Private shown As Utils.LayoutVisibility
        Public Property Name As String
        Public Property Text As String
        Public Property CustomizationFormText As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property MinSize As Size
        Public Property MaxSize As Size
        Public Property SizeConstraintsType As SizeConstraintsType
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public Property TextToControlDistance As Integer = 5
        Public Property TextAlignMode As TextAlignModeItem
        Public Property TextLocation As DevExpress.Utils.Locations
        Public Property AllowHotTrack As Boolean
        ''' <summary>
        ''' The item's Image is stored but never drawn beside its caption, unlike DevExpress.
        ''' </summary>
        Public Property Image As Image
        Public ReadOnly Property AppearanceItemCaption As New DevExpress.Utils.AppearanceObject()

        Public Property Visibility As Utils.LayoutVisibility
            Get
                Return shown
            End Get
            Set(value As Utils.LayoutVisibility)
                shown = value
                Shown_Changed()
            End Set
        End Property

        Protected Overridable Sub Shown_Changed()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LayoutControlItem
        Inherits BaseLayoutItem
        Private ctl As Control

        Public Property Control As Control
            Get
                Return ctl
            End Get
            Set(value As Control)
                ctl = value
                Shown_Changed()
            End Set
        End Property

        ''' <summary>Never hides the control and its caption; Always shows them.</summary>
        Protected Overrides Sub Shown_Changed()
            If ctl Is Nothing Then Return
            ' Only Never hides the control; OnlyInCustomization leaves it shown at run time,
            ' whereas DevExpress hides such items outside customization mode.
            ctl.Visible = Visibility <> Utils.LayoutVisibility.Never
            If ctl.Parent IsNot Nothing Then ctl.Parent.Invalidate()
        End Sub
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
    End Class

    Public Class LayoutItemCollection
        Inherits List(Of BaseLayoutItem)
    End Class

    Public Class TabPageAppearance
        Public ReadOnly Property Header As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderActive As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property HeaderHotTracked As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property PageClient As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class LayoutControlGroup
        Inherits BaseLayoutItem
        Public ReadOnly Property Items As New LayoutItemCollection()
        ''' <summary>
        ''' GroupBordersVisible is never read and no group border or group caption is painted,
        ''' whereas DevExpress draws both when it is True.
        ''' </summary>
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DevExpress.Utils.DefaultBoolean
        Public ReadOnly Property AppearanceGroup As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceTabPage As New TabPageAppearance()
    End Class

End Namespace
