''' <summary>
''' Shows a single deficiency, chosen by id, in the detail form and saves the user's edits. The
''' constructor only stores the id. iniciaFormulario must run before ActualizarDeficiencia, because
''' it creates and loads the DeficienciaControl that the update reuses. Component, principle, point
''' of interest and correlativo therefore keep their loaded values, and only the description,
''' consideration, plan and gravity fields are overwritten.
''' </summary>
Public Class controllerFrmFormularioDeficiencias

    Public frm As frmFormularioDeficiencias
    ''' <summary>
    ''' Stays Nothing until iniciaFormulario runs.
    ''' </summary>
    Private deficiencia As DeficienciaControl
    Private idSeleccionado As Integer

    Public Sub New(ByVal idDeficiencia As Integer)
        idSeleccionado = idDeficiencia
    End Sub

    Public Sub iniciaFormulario()

        deficiencia = New DeficienciaControl
        ' Loads the record into the object's properties, which the lines below copy into the form.
        deficiencia.seleccionaDeficiencia(idSeleccionado)
        With frm
            .txtComponente.Text = deficiencia.componente
            .txtPrincipio.Text = deficiencia.principio
            .txtPunto.Text = deficiencia.interes
            .txtNu.Text = deficiencia.correlativo
            .txtdescripcion.Text = deficiencia.descripcion
            .txtconsideracion.Text = deficiencia.consideracionGravedad
            .txtmedidas.Text = deficiencia.planMedidas
            .DateEdit1.Text = deficiencia.planFecha
            .txtresponsable.Text = deficiencia.planResponsable
            .cbGrave.SelectedItem = deficiencia.esGrave
        End With

    End Sub

    ''' <summary>
    ''' Nothing is written unless every field passes validation. An exception from the save is shown
    ''' in a message box, and the form stays as it is.
    ''' </summary>
    Public Sub ActualizarDeficiencia()
        If Not validarFormulario() Then
            Exit Sub
        End If
        With frm
            deficiencia.descripcion = .txtdescripcion.Text
            deficiencia.consideracionGravedad = .txtconsideracion.Text
            deficiencia.planMedidas = .txtmedidas.Text
            deficiencia.planFecha = .DateEdit1.Text
            deficiencia.planResponsable = .txtresponsable.Text

            deficiencia.esGrave = .cbGrave.SelectedItem
        End With

        Try
            deficiencia.ActualizarDeficiencia()
            MsgBox("Deficiencia actualizada correctamente")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' All six fields are checked on every call, and each check sets or clears its own error mark.
    ''' The result is False if any one of them fails.
    ''' </summary>
    Private Function validarFormulario() As Boolean
        Dim validar As Boolean = True
        With Me.frm
            If .txtdescripcion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtdescripcion, "Por favor ingrese descripcion de la deficiencia")
                validar = False
            Else
                .ErrorProvider1.SetError(.txtdescripcion, Nothing)
            End If
            If .txtconsideracion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtconsideracion, "Por favor ingrese descripcion de la consideración")
                validar = False
            Else
                .ErrorProvider1.SetError(.txtconsideracion, Nothing)

            End If
            If .cbGrave.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbGrave, "Por favor seleccione gravedad deficiencia SI/NO ")
                validar = False
            Else
                .ErrorProvider1.SetError(.cbGrave, Nothing)
            End If
            If .txtmedidas.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtmedidas, "Por favor ingrese medidas correctivas")
                validar = False
            Else
                .ErrorProvider1.SetError(.txtmedidas, Nothing)
            End If
            If .DateEdit1.Text = "" Then
                .ErrorProvider1.SetError(.DateEdit1, "Por favor seleccione fecha valida")
                validar = False
            Else
                .ErrorProvider1.SetError(.DateEdit1, Nothing)
            End If
            If .txtresponsable.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtresponsable, "Por favor ingrese responsable")
                validar = False
            Else
                .ErrorProvider1.SetError(.txtresponsable, Nothing)
            End If
        End With

        Return validar
    End Function
End Class
