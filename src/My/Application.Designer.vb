Namespace My

    ' The program starts at frmHome.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Control_Interno_Coso_III.frmHome
        End Sub

    End Class

End Namespace
