''' <summary>
''' Controller that fills the form's grid with the points of interest to evaluate for a principle
''' and shows that principle's short name, and that removes a point's evaluation only while the
''' point has no control deficiencies.
''' </summary>
Public Class controllerAdminEvaluacionesPuntosInteres
    Private frm As frmAdminEvaluacionesPuntosInteres
    ''' <summary>
    ''' Set from whatever configurarForm last received.
    ''' </summary>
    Private idPrincipioActual As Integer

    Sub New(ByVal frm As frmAdminEvaluacionesPuntosInteres)
        Me.frm = frm

    End Sub

    ''' <summary>
    ''' idPrincipio has no declared type, so CInt converts it before each data call.
    ''' </summary>
    Sub configurarForm(ByVal idPrincipio)
        idPrincipioActual = idPrincipio
        Dim ds As DataSet
        Dim ep As New EvaluacionPrincipios(idPrincipio)
        ds = ep.obtenerPuntosInteresParaEvaluar(CInt(idPrincipio))
        frm.grillaEvaluaciones.DataSource = ds.Tables(0)
        ' These names must match columns of the first table returned by
        ' obtenerPuntosInteresParaEvaluar.
        frm.GridView1.Columns("Id").Visible = False
        frm.GridView1.Columns("id_evaluacion").Visible = False
        Dim nombreCortoPrincipio As String = Principio.obtenerNombreCortoPrincipio(CInt(idPrincipio))
        frm.lblPrincipio.Text = nombreCortoPrincipio

    End Sub

    Sub quitarEvaluacion(ByVal idPuntoInteres As Integer)
        Dim puntoInteresDeficiencias As New PuntoInteres(idPuntoInteres)
        ' Any deficiency count other than zero blocks removal; when eliminar returns False, no
        ' message appears.
        If puntoInteresDeficiencias.countDeficiencias = 0 Then
            Dim puntoInteresQuitadoEvaluacion As New EvaluacionPuntoInteres(idPuntoInteres)
            If puntoInteresQuitadoEvaluacion.eliminar() Then
                MsgBox("Se eliminó correctamente la evaluación del punto de interés seleccionado.")
            End If

        Else
            MsgBox("El punto de interés tiene asociado al menos una Deficiencia de Control. Para quitarlo de la lista de evaluación, elimine primero las deficiencias asociadas en el 'Registro de Deficiencias de Control'", MsgBoxStyle.Critical)
        End If


    End Sub

End Class
