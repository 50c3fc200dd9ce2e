''' <summary>
''' Fills the read-only principle detail form for the principle id given to the constructor. The
''' formulario property must be set before iniciaFormulario runs, which loads the principle into
''' EvaluacionComponentes and copies its name, description, presence, functioning, maturity and
''' explanation into the text boxes.
''' </summary>
Public Class controllerDetallePrincipioSeleccionado
    Private evaluacioncompo As EvaluacionComponentes
    Private idPrincipioEvaluado As Integer
    Public Property formulario As frmDetallePrincipioSeleccionado


    Public Sub New(ByVal idPrincipio As Integer)
        idPrincipioEvaluado = idPrincipio
        evaluacioncompo = New EvaluacionComponentes
    End Sub

    Public Sub iniciaFormulario()
        evaluacioncompo.seleccionarPrincipioEvaluado(idPrincipioEvaluado)

        formulario.txtPrincipio.Text = evaluacioncompo.principioNombre
        formulario.txtDescripcion.Text = evaluacioncompo.principioDescripcion
        formulario.txtPresente.Text = evaluacioncompo.principioPresente
        formulario.txtFunciona.Text = evaluacioncompo.principioFuncionamiento
        formulario.txtMadurez.Text = evaluacioncompo.principioNivelMadurez
        formulario.txtExplicacion.Text = evaluacioncompo.principioExplicacion
    End Sub

End Class
