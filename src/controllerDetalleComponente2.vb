''' <summary>
''' Fills the read-only deficiency detail form for the deficiency id given to the constructor. The
''' formulario property must be set before iniciaFormulario runs, which loads the record into
''' EvaluacionComponentes and copies each of its deficiency and principle fields into the matching
''' text box.
''' </summary>
Public Class controllerDetalleComponente2

    Private evaluacioncompo As EvaluacionComponentes
    Private idDeficienciaEvaluada As Integer
    Public Property formulario As frmDetalleComponente2


    Public Sub New(ByVal idDeficiencia As Integer)
        idDeficienciaEvaluada = idDeficiencia
        evaluacioncompo = New EvaluacionComponentes
    End Sub

    Public Sub iniciaFormulario()
        evaluacioncompo.seleccionarDeficienciaPrincipio(idDeficienciaEvaluada)

        formulario.txtPrincipio.Text = evaluacioncompo.principioNombre
        formulario.txtnumero.Text = evaluacioncompo.deficienciaCorrelativo
        formulario.txtDescripcion.Text = evaluacioncompo.deficienciaDescripcion
        formulario.txtGrave.Text = evaluacioncompo.deficienciaGrave
        formulario.txtComentario.Text = evaluacioncompo.deficienciaComentario
        formulario.txtDeficiencia.Text = evaluacioncompo.deficienciaRelacionada

    End Sub

End Class
