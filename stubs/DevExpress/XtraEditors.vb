' Stand-in for the DevExpress XtraEditors controls (a commercial library that no registry here
' serves), written from what the program calls and built on Windows Forms.
Namespace DevExpress.XtraEditors

    Public Class TextEdit
        Inherits System.Windows.Forms.TextBox

        Public ReadOnly Property Properties As New RepositoryItemTextEdit()
    End Class

    Public Class RepositoryItemTextEdit
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject()
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
    End Class

End Namespace
