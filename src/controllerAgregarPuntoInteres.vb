''' <summary>
''' Drives the points-of-interest part of the deficiency maintenance form through a cascade: the
''' component lookup is filled first, the principle lookup is then filled for the chosen component,
''' and the grid then shows that principle's points. The public frm must be assigned before any
''' call. The consulta object carries idComponente and idPrincipio between the loads, and the single
''' punto object is reused for every add and delete. Adding checks both lookups, saves, clears the
''' text boxes and updates the button states. Deleting asks for confirmation and removes only rows
''' whose estado is 1.
''' </summary>
Public Class controllerAgregarPuntoInteres

    Public frm As frmMantenedorDeficiencias
    Dim consulta As New DeficienciaControl
    Dim punto As New PuntoInteres

    Public Sub ComboComponente()
        Dim ds As DataSet = consulta.verComponente()
        Try
            With frm.lookComponente
                .Properties.DataSource = ds.Tables(0)
                .Properties.DisplayMember = ds.Tables(0).Columns("Componente").ToString
                .Properties.ValueMember = ds.Tables(0).Columns("id").ToString
                .Properties.PopulateColumns()
                ' The first column that PopulateColumns creates is hidden, so only the later
                ' columns show in the dropdown.
                .Properties.Columns(0).Visible = False
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Sub ComboPrincipio()
        ' EditValue is an Object. When no component is selected it is Nothing, which converts to
        ' 0, and consulta is then queried with id 0.
        Dim id As Integer = frm.lookComponente.EditValue

        consulta.idComponente = id
        Dim ds As DataSet = consulta.verPrincipio()
        With frm.lookPrincipio
            ' The principle lookup is enabled each time a component's principles are loaded.
            .Enabled = True
            .Properties.DataSource = ds.Tables(0)
            .Properties.DisplayMember = ds.Tables(0).Columns("Principio").ToString
            .Properties.ValueMember = ds.Tables(0).Columns("id").ToString
            .Properties.PopulateColumns()
            .Properties.Columns(0).Visible = False
        End With
    End Sub
    Public Sub GrillaPuntosInteres()
        Dim id As Integer = frm.lookPrincipio.EditValue
        consulta.idPrincipio = id
        Dim ds As DataSet = consulta.verPuntoInteresCompleto
        With frm.GridControl1
            .DataSource = ds.Tables(0)
        End With
        With frm.GridView1
            ' The first two result columns are hidden by position, so the query must keep its
            ' column order.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
        End With
        ' Reloading the grid can change or clear the focused row, so the Delete button state is
        ' recomputed here.
        bloquearEliminar()
    End Sub
    Public Sub AgregarPuntoInterés()
        Dim idPrincipio As Integer = frm.lookPrincipio.EditValue
        Dim nombre As String = frm.txtPunto.Text
        Dim descripcion As String = frm.txtDescripcion.Text

        punto.idPrincipio = idPrincipio
        punto.nombre = nombre
        punto.descripcion = descripcion
        ' New points are stored with estado 1. EliminarPuntoInteres only deletes rows carrying
        ' estado 1.
        punto.estado = 1

        ' punto is filled before validation. If validation fails, nothing is saved and the text
        ' boxes keep their contents. Only the lookups are checked here, because the text boxes are
        ' gated by bloquearAgregar.
        If controlDatos() = False Then Exit Sub

        punto.AgregarPuntoInteres()
        frm.txtPunto.Text = ""
        frm.txtDescripcion.Text = ""
        ' Both boxes are empty now, so bloquearAgregar disables Add and bloquearEliminar may
        ' enable Delete again.
        bloquearAgregar()
        bloquearEliminar()
    End Sub
    ''' <summary>
    ''' Every check runs even after one fails, so the errors on both lookups can show together. An
    ''' error is cleared once its field is filled.
    ''' </summary>
    Private Function controlDatos() As Boolean
        Dim estado As Boolean = True

        With frm
            If (.lookComponente.EditValue Is Nothing) Then
                .ErrorProvider1.SetError(.lookComponente, "Debe seleccionar el Componente al que asociará el nuevo Punto de Interes")
                estado = False
            Else
                .ErrorProvider1.SetError(.lookComponente, Nothing)
            End If
            If (.lookPrincipio.EditValue Is Nothing) Then
                .ErrorProvider1.SetError(.lookPrincipio, "Debe seleccionar el Principio al que asociará el nuevo Punto de Interes")
                estado = False
            Else
                .ErrorProvider1.SetError(.lookPrincipio, Nothing)
            End If
        End With

        Return estado
    End Function

    Public Sub bloquearAgregar()
        ' Add is enabled only while both the name and the description have text.
        If frm.txtPunto.Text = "" Or frm.txtDescripcion.Text = "" Then
            frm.btnAgregar.Enabled = False
        Else
            frm.btnAgregar.Enabled = True
        End If
    End Sub
    Public Sub EliminarPuntoInteres()
        ' Id and estado come from the focused grid row. punto.id is overwritten on each delete
        ' attempt.
        punto.id = frm.GridView1.GetFocusedRowCellValue("Id")
        punto.estado = frm.GridView1.GetFocusedRowCellValue("estado")
        Dim Mensaje As MsgBoxStyle
        Dim response As MsgBoxResult
        Mensaje = MsgBoxStyle.YesNo Or vbInformation
        response = MsgBox("¿Esta seguro que desea eliminar el punto de interés?", Mensaje, "Atención")

        If response = MsgBoxResult.Yes Then

            ' Rows with estado 0 are refused with a message. Any other estado value does nothing.
            If punto.estado = 1 Then
                punto.EliminaPuntoInteres(punto.id)
                Me.GrillaPuntosInteres()
            ElseIf punto.estado = 0 Then
                MsgBox("No es posible eliminar este Punto de Interés. Solo puede eliminar los creados por usted")
            End If
        Else
            ' The grid is reloaded even when the user answers No.
            Me.GrillaPuntosInteres()
            Exit Sub
        End If
    End Sub

    Public Sub bloquearEliminar()

        If frm.GridView1.GetFocusedRow() Is Nothing Then
            frm.btnEliminar.Enabled = False
        Else
            frm.btnEliminar.Enabled = True
        End If
        ' Runs after the focused-row check: any text in either box disables Delete, and with no
        ' text Delete needs a focused row.
        If frm.txtPunto.Text <> "" Or frm.txtDescripcion.Text <> "" Then
            frm.btnEliminar.Enabled = False
        ElseIf frm.GridView1.GetFocusedRow() IsNot Nothing Then
            frm.btnEliminar.Enabled = True
        End If
    End Sub
End Class
