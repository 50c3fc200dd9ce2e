''' <summary>
''' Shows the program name from GLOBALES and the running assembly's version, and closes on its one
''' button.
''' </summary>
Public Class frmAcercaDe

    Private Sub frmAcercaDe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblPrograma.Text = GLOBALES.NOMBRE_PROGRAMA
        lblVersion.Text = "Versión " & My.Application.Info.Version.ToString
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub
End Class
