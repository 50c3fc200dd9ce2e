Imports System.Data.SQLite

Public Class controllerSeleccionaPuntoInteres
    Private frm As frmSeleccionaPuntoInteres

    Sub New(frm As frmSeleccionaPuntoInteres)
        Me.frm = frm
    End Sub

    Public Sub cargarListaPuntosInteres(idPrincipio As Integer)

        Dim ds As DataSet
        ds = Principio.selectPuntosInteresPendientesEvaluar(idPrincipio)

        With frm
            ' Binds the first table of the returned DataSet. Column 0 is hidden, and with
            ' ColumnAutoWidth off, BestFitColumns sizes each column to its content.
            .GridControl1.DataSource = ds.Tables(0)

            With .GridView1

                .OptionsBehavior.Editable = False

                .OptionsView.ColumnAutoWidth = False
                .OptionsView.RowAutoHeight = True
                .BestFitColumns()

                .OptionsView.ShowGroupPanel = False

                .Columns(0).Visible = False
            End With
        End With

    End Sub

    Sub agregarEvaluacionPuntoInteres(ByVal idPrincipio As Integer, idPunto As Integer)

        ' For an Integer, comparing with Nothing means comparing with 0, so a point id of 0 is
        ' rejected with the error message.
        If idPunto <> Nothing Then

            Dim eva As EvaluacionPuntoInteres
            eva = New EvaluacionPuntoInteres(idPunto)
            eva.guardar()

        Else
            MsgBox("Error al intentar guardar nueva evaluacion")
        End If

    End Sub

End Class
