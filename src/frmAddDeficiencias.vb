''' <summary>
''' Form for entering a new deficiency that hands list loading and saving to a controller, which
''' receives a reference to the form when it loads. Choosing a component reloads the principle list,
''' and choosing a principle reloads the point-of-interest list, so the three lookups fill in order.
''' The accept button and the quick-fill button both end in the same controller save.
''' </summary>
Public Class frmAddDeficiencias
  Public controller As New controllerFrmAgregarDeficiencia
  Private Sub frmAddDeficiencias_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' The controller gets the form before any of its methods below are called.
    controller.frm = Me
    ayuda()
    controller.ComboComponente()
    cbDeficiencia.SelectedIndex = -1
    ' With the text editor disabled, the user can only pick an item from the list and cannot type
    ' a free value.
    cbDeficiencia.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    LayoutControlItem1.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    LayoutControlItem3.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
  End Sub
  Sub ayuda()
    ToolTip1.SetToolTip(lblDeficiencia, "Se refiere a un fallo relativo a uno o varios componentes y principios relevantes que podrían reducir la probabilidad de que una organización alcance sus objetivos")
    ToolTip1.SetToolTip(lblGravedad, "Se refiere a uno o múltiples fallos de control interno que reducen significativamente la probabilidad de que una entidad alcance sus objetivos y que por tanto, no se pueda concluir que uno o más principios o componentes están presentes y en funcionamiento")
    ToolTip1.SetToolTip(lblPlan, "La dirección como respuesta a las deficiencias de control interno identificadas en el trabajo de auditoría, debe formular un plan de acción que contenga medidas correctivas, fecha de cumplimiento y responsables. Esta sección no debe ser completada por el auditor interno")


  End Sub
  Private Sub lookComponente_EditValueChanged(sender As Object, e As EventArgs) Handles lookComponente.EditValueChanged
    controller.ComboPrincipio()
  End Sub

  Private Sub lookPrincipio_EditValueChanged(sender As Object, e As EventArgs) Handles lookPrincipio.EditValueChanged
    controller.ComboPuntoInteres()
  End Sub

  Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
    controller.guardarNuevaDeficiencia()

  End Sub

  Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
    Me.Close()
  End Sub

  Private Sub btnPuntoInteres_Click(sender As Object, e As EventArgs) Handles btnPuntoInteres.Click
    ' ShowDialog does not dispose the form on close, so it is disposed here, and the lists are
    ' then refreshed so entries added in the dialog appear.
    Dim frm As New frmMantenedorDeficiencias
    frm.ShowDialog()
    frm.Dispose()
    controller.ComboRefresca()
  End Sub

  Private Sub btnDeficienciaRapida_Click(sender As Object, e As EventArgs) Handles btnDeficienciaRapida.Click
    Dim id_componete = Me.lookComponente.EditValue
    Dim id_principio = Me.lookPrincipio.EditValue
    Dim id_interes = Me.lookInteres.EditValue

    ' A lookup value of 0 in any of the three aborts the quick fill before any field is changed.
    If id_componete = 0 Or id_principio = 0 Or id_interes = 0 Then
      MsgBox("Debe seleccionar el componente, principio y punto de interes", MsgBoxStyle.Critical)
      Return
    End If
    ' The seed is the current millisecond, 0 to 999, so at most 1000 different number sequences
    ' can occur.
    Dim r As New Random(Now.Millisecond)

    txtDescripcion.Text = "Descripción N° " & r.Next
    txtConsideracion.Text = "Consideración N° " & r.Next
    txtDeficiencia.Text = "Deficiencia N° " & r.Next
    txtMedidas.Text = "Medidas N° " & r.Next
    txtResponsable.Text = "Responsable N° " & r.Next
    cbDeficiencia.SelectedItem = "SI"
    dtFecha.Text = Now.Date

    ' This saves through the same controller call as the accept button.
    controller.guardarNuevaDeficiencia()
  End Sub
End Class
