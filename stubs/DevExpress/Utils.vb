' Stand-in for DevExpress.Utils (DevExpress WinForms, a commercial library that no registry here
' serves): appearances, alignments and super tooltips, written from what the program calls and
' built on Windows Forms (a SuperToolTip shows as a plain ToolTip).
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum Locations
        [Default]
        Top
        Left
        Right
        Bottom
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    ''' <summary>Colours and font; when it belongs to a control, they are passed on to it.</summary>
    Public Class AppearanceObject
        Friend Target As Control
        Private back, fore As Color
        Private fnt As Font
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public ReadOnly Property Options As New AppearanceOptions()
        Public ReadOnly Property TextOptions As New TextOptions()

        Public Sub New(Optional target As Control = Nothing)
            Me.Target = target
        End Sub

        Public Property BackColor As Color
            Get
                Return back
            End Get
            Set(value As Color)
                back = value
                If Target IsNot Nothing Then Target.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return fore
            End Get
            Set(value As Color)
                fore = value
                If Target IsNot Nothing Then Target.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return fnt
            End Get
            Set(value As Font)
                fnt = value
                If Target IsNot Nothing Then Target.Font = value
            End Set
        End Property
    End Class

    Public Class ToolTipItem
        Public Property Text As String = ""
    End Class

    Public Class SuperToolTipSetupArgs
        Public ReadOnly Property Contents As New ToolTipItem()
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)

        Public Sub Setup(args As SuperToolTipSetupArgs)
            Items.Clear()
            Items.Add(args.Contents)
        End Sub

        Friend ReadOnly Property Text As String
            Get
                Return String.Join(Environment.NewLine, Items.ConvertAll(Function(i) i.Text))
            End Get
        End Property
    End Class

    ''' <summary>The one Windows Forms ToolTip that shows every tooltip of the stand-in.</summary>
    Friend Module Tips
        Friend ReadOnly Tip As New System.Windows.Forms.ToolTip()
    End Module

End Namespace
