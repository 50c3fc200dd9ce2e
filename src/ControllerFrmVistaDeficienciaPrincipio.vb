''' <summary>
''' Shows one principle deficiency in frmVistaDeficienciaPrincipio and saves its two editable
''' fields. The caller must assign frm before iniciaFormulario runs. iniciaFormulario reads the
''' record through EvaluacionComponentes and fills the labels and boxes. guardar validates both text
''' boxes, writes them through a separate DeficienciaControl loaded by the same id, and closes the
''' form.
''' </summary>
Public Class ControllerFrmVistaDeficienciaPrincipio
    Public frm As frmVistaDeficienciaPrincipio

    Private deficiencia As EvaluacionComponentes
    ''' <summary>
    ''' Id given to the constructor. It is used both to read through EvaluacionComponentes and to
    ''' write through DeficienciaControl.
    ''' </summary>
    Private idSeleccionado As Integer

    Public Sub New(idDeficiencia As Integer)
        idSeleccionado = idDeficiencia
    End Sub

    Public Sub iniciaFormulario()
        deficiencia = New EvaluacionComponentes
        deficiencia.seleccionarDeficienciaPrincipio(idSeleccionado)

        With frm
            .lblPrincipio.Text = deficiencia.principioNombre
            .lblCorrelativo.Text = deficiencia.deficienciaCorrelativo
            .memDescripcion.Text = deficiencia.deficienciaDescripcion
            .lblesGrave.Text = deficiencia.deficienciaGrave
            .txtComentario.Text = deficiencia.deficienciaComentario
            .txtDeficiencia.Text = deficiencia.deficienciaRelacionada
        End With

    End Sub

    ''' <summary>
    ''' Checks both boxes instead of stopping at the first, so every empty field is flagged at once.
    ''' A filled box has its earlier error cleared.
    ''' </summary>
    Private Function validar() As Boolean
        Dim valido As Boolean = True
        With frm
            If .txtComentario.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtComentario, "Ingresar comentarios")
                valido = False
            Else
                .ErrorProvider1.SetError(.txtComentario, Nothing)
            End If
            If .txtDeficiencia.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtDeficiencia, "Ingresar Deficiencias Relacionadas")
                valido = False
            Else
                .ErrorProvider1.SetError(.txtDeficiencia, Nothing)
            End If
        End With

        Return valido

    End Function
    Public Sub guardar()
        If validar().Equals(False) Then
            Exit Sub
        End If

        Dim deficiencia As New DeficienciaControl
        ' Loads the stored record by id before the two fields are overwritten, so the update
        ' starts from the stored values.
        deficiencia.seleccionaDeficiencia(idSeleccionado)
        deficiencia.comentarioControlCompensacion = frm.txtComentario.Text
        deficiencia.descripcionRelacionOtroPrincipio = frm.txtDeficiencia.Text
        ' ActualizarDeficiencia doubles the single quotes itself.
        deficiencia.ActualizarDeficiencia()
        MsgBox("Deficiencia Actualizada", MsgBoxStyle.Information)

        frm.Close()

    End Sub

End Class
