Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Runs the deficiency administration form. It loads every deficiency into the grid and fills the
''' filter combos from DeficienciaControl. It also builds the grid's ActiveFilterString one field at
''' a time. Each Busca method keeps the value it last wrote in its matching filtro field, so a later
''' call can swap that exact clause instead of adding a second one. Deleting asks for confirmation,
''' deletes through consulta, renumbers the remaining rows in the database with recorerCorrelativos
''' and reloads the grid so the new numbers appear. frm must be assigned before any method is
''' called, because every method reads its controls.
''' </summary>
Public Class controllerFrmAdminDeficiencias

    Public frm As frmAdminDeficiencias
    ''' <summary>
    ''' Shared data-access object. recorerCorrelativos sets its id before each update, so after
    ''' renumbering it holds the id of the last row processed.
    ''' </summary>
    Dim consulta As New DeficienciaControl
    ''' <summary>
    ''' filtroComponente, filtroPrincipio, filtroPunto and filtroCritico hold the value that the
    ''' matching Busca method last put into the grid filter. Replace searches for that value, so it
    ''' must match the text in ActiveFilterString exactly.
    ''' </summary>
    Dim filtroComponente As String
    Dim filtroPrincipio As String
    Dim filtroPunto As String
    Dim filtroCritico As String
    Dim filtroAplicar As Object

    ''' <summary>
    ''' Binds the first table returned by selectAll and hides the first grid column. A hidden column
    ''' can still be read by field name through GetFocusedRowCellValue. On any exception the message
    ''' is shown and the grid keeps whatever it was bound to before.
    ''' </summary>
    Public Sub LlenaGrillaDeficiencia()
        Try
            Dim Ds As DataSet
            Ds = consulta.selectAll
            frm.grdDeficiencia.DataSource = Ds.Tables(0)
            frm.GridView1.Columns.Item(0).Visible = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub EliminarDeficiencia()
        Dim resultado As MsgBoxResult
        Dim estilo = MsgBoxStyle.YesNo + MsgBoxStyle.Information
        ' The id is read before the confirmation dialog, so it always belongs to the row that was
        ' focused when the user asked to delete.
        Dim id As Object = frm.GridView1.GetFocusedRowCellValue("Id")

        resultado = MsgBox("¿Confirma que desea eliminar la deficiencia seleccionada? Una vez eliminada los Nª correlativos seran asignados nuevamente", estilo, "Atención")
        If resultado = MsgBoxResult.Yes Then
            consulta.EliminaDeficiencia(id)
            ' The first reload only refreshes the screen, because recorerCorrelativos reads its
            ' rows from the database. The second reload shows the renumbered values. For example,
            ' deleting number 2 from 1,2,3,4 leaves 1,3,4, which becomes 1,2,3.
            LlenaGrillaDeficiencia()
            recorerCorrelativos()
            LlenaGrillaDeficiencia()
            MsgBox("La deficiencia fue eliminada correctamente", MsgBoxStyle.Information, "Atencíon")

        Else
            ' Declining the deletion still reloads the grid.
            LlenaGrillaDeficiencia()
        End If
    End Sub

    Public Sub detalleDeficiencia()
        ' Opens the detail form modally with the focused row's Id as text. Execution here waits
        ' until that form closes, and any edits are saved by that form's own controller.
        Dim form As New frmFormularioDeficiencias(frm.GridView1.GetFocusedRowCellValue("Id").ToString)
        form.ShowDialog()
    End Sub

    ''' <summary>
    ''' Gives each row a number from 1 to n in the order selectAll returns the rows, with one
    ''' ActualizarCorrelativos call per row.
    ''' </summary>
    Public Sub recorerCorrelativos()
        Dim correlativo As Integer = 0
        ' Every stored deficiency, in its number's order, whatever the grid filters or sorts.
        For Each fila As DataRow In consulta.selectAll().Tables(0).Rows
            correlativo = correlativo + 1
            consulta.id = fila("Id")
            consulta.ActualizarCorrelativos(correlativo)
        Next
    End Sub

    Public Sub LlenarCombos()
        ComboComponente()
        ComboPrincipio()
        ComboInteres()
        ComboGrave()
    End Sub

    ''' <summary>
    ''' cbbGrave is a standard bound combo, so it is cleared by index. The other three are editors
    ''' cleared through EditValue. ClearColumnsFilter removes the grid's column filters, and the
    ''' stored filter values are emptied along with it.
    ''' </summary>
    Public Sub LimpiarFiltro()

        With Me.frm
            .cbbComponente.EditValue = Nothing
            .cbbGrave.SelectedIndex = -1
            .cbbInteres.EditValue = Nothing
            .cbbPrincipio.EditValue = Nothing
            .GridView1.ClearColumnsFilter()
        End With
        filtroComponente = ""
        filtroPrincipio = ""
        filtroPunto = ""
    End Sub

    ''' <summary>
    ''' The lookup has no ValueMember set. BuscaComponente reads .Text, so the displayed component
    ''' name is what ends up in the filter.
    ''' </summary>
    Public Sub ComboComponente()

        Dim conjunto As DataSet = consulta.TraeComponentes()
        Try
            With frm.cbbComponente
                .Properties.DataSource = conjunto.Tables(0)
                .Properties.DisplayMember = "Componente"
                .Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub ComboPrincipio()

        Dim conjunto As DataSet = consulta.TraePrincipios()
        Try
            With frm.cbbPrincipio
                .Properties.DataSource = conjunto.Tables(0)
                .Properties.DisplayMember = "Principio"
                .Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub ComboInteres()

        Dim conjunto As DataSet = consulta.TraePuntosInteres()
        Try
            With frm.cbbInteres
                .Properties.DataSource = conjunto.Tables(0)
                .Properties.DisplayMember = "Punto de Interés"
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The first column is used for both display and value, so SelectedValue equals the text shown.
    ''' BuscaGravedad compares that value with [es Grave].
    ''' </summary>
    Public Sub ComboGrave()

        Dim conjunto As DataSet = consulta.TraeGravedad()
        Try
            With frm.cbbGrave
                .DataSource = conjunto.Tables(0)
                .DisplayMember = conjunto.Tables(0).Columns(0).ToString
                .ValueMember = conjunto.Tables(0).Columns(0).ToString
                .Text = "Seleccione"
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' If the filter already names [Componente], Replace swaps "[Componente] = 'old'" for the new
    ''' value. Otherwise the clause is appended with AND, or becomes the whole filter. For example,
    ''' starting from "[Principio] = 'X'", choosing A gives "[Principio] = 'X' AND [Componente] =
    ''' 'A'", and choosing B next turns 'A' into 'B'. If the stored clause text no longer matches
    ''' exactly, Replace leaves the filter unchanged.
    ''' </summary>
    Public Sub BuscaComponente()

        If frm.GridView1.ActiveFilterString.IndexOf("[Componente]") > -1 Then
            frm.GridView1.ActiveFilterString = Replace(Me.frm.GridView1.ActiveFilterString, "[Componente] = '" & filtroComponente & "'", "[Componente] = '" & frm.cbbComponente.Text & "'")
            ' The value is stored only after the replace, because that call needs the previous
            ' value as its search text.
            filtroComponente = frm.cbbComponente.Text
        Else
            filtroComponente = frm.cbbComponente.Text
            If frm.GridView1.ActiveFilterString <> "" Then
                frm.GridView1.ActiveFilterString = Me.frm.GridView1.ActiveFilterString & " AND " & "[Componente]" & " = '" & frm.cbbComponente.Text & "'"

            Else
                Me.frm.GridView1.ActiveFilterString = "[Componente]" & " = '" & frm.cbbComponente.Text & "'"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern as BuscaComponente, using the principle combo's text and filtroPrincipio.
    ''' </summary>
    Public Sub BuscaPrincipio()

        If frm.GridView1.ActiveFilterString.IndexOf("[Principio]") > -1 Then
            frm.GridView1.ActiveFilterString = Replace(Me.frm.GridView1.ActiveFilterString, "[Principio] = '" & filtroPrincipio & "'", "[Principio] = '" & frm.cbbPrincipio.Text & "'")
            filtroPrincipio = frm.cbbPrincipio.Text
        Else
            filtroPrincipio = frm.cbbPrincipio.Text
            If frm.GridView1.ActiveFilterString <> "" Then
                frm.GridView1.ActiveFilterString = Me.frm.GridView1.ActiveFilterString & " AND " & "[Principio]" & " = '" & frm.cbbPrincipio.Text & "'"
            Else
                frm.GridView1.ActiveFilterString = "[Principio]" & " = '" & frm.cbbPrincipio.Text & "'"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern, using the [Punto de Interes] field name and filtroPunto.
    ''' </summary>
    Public Sub BuscaInteres()

        If frm.GridView1.ActiveFilterString.IndexOf("[Punto de Interes]") > -1 Then
            frm.GridView1.ActiveFilterString = Replace(Me.frm.GridView1.ActiveFilterString, "[Punto de Interes] = '" & filtroPunto & "'", "[Punto de Interes] = '" & frm.cbbInteres.Text & "'")
            filtroPunto = frm.cbbInteres.Text
        Else

            filtroPunto = frm.cbbInteres.Text
            If frm.GridView1.ActiveFilterString <> "" Then
                frm.GridView1.ActiveFilterString = Me.frm.GridView1.ActiveFilterString & " AND " & "[Punto de Interes]" & " = '" & frm.cbbInteres.Text & "'"
            Else
                frm.GridView1.ActiveFilterString = "[Punto de Interes]" & " = '" & frm.cbbInteres.Text & "'"
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern, but it reads SelectedValue instead of Text and remembers that value in
    ''' filtroCritico.
    ''' </summary>
    Public Sub BuscaGravedad()

        If frm.GridView1.ActiveFilterString.IndexOf("[es Grave]") > -1 Then
            frm.GridView1.ActiveFilterString = Replace(Me.frm.GridView1.ActiveFilterString, "[es Grave] = '" & filtroCritico & "'", "[es Grave] = '" & frm.cbbGrave.SelectedValue & "'")
            filtroCritico = frm.cbbGrave.SelectedValue
        Else
            filtroCritico = frm.cbbGrave.SelectedValue

            If frm.GridView1.ActiveFilterString <> "" Then

                frm.GridView1.ActiveFilterString = frm.GridView1.ActiveFilterString & " AND " & "[es Grave]" & " = '" & frm.cbbGrave.SelectedValue & "'"
            Else

                frm.GridView1.ActiveFilterString = "[es Grave]" & " = '" & frm.cbbGrave.SelectedValue & "'"
            End If

        End If
    End Sub

End Class
