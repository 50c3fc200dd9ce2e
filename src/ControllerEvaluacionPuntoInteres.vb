Imports DevExpress.XtraEditors

''' <summary>
''' Links frmEvaluacionPuntoInteres to one EvaluacionPuntoInteres. frm must be assigned before any
''' method here runs.
''' </summary>
Public Class ControllerEvaluacionPuntoInteres

    Public frm As frmEvaluacionPuntoInteres
    Private evaluacionPuntoActual As EvaluacionPuntoInteres


    ''' <summary>
    ''' Any failure is shown in a message box, and the form keeps whatever fields were filled before
    ''' it.
    ''' </summary>
    Public Sub cargarDatosForm(ByVal idPuntoInteres As Integer)

        Try

            ' crea la evaluacion encargada de administrar la logica de negocio
            evaluacionPuntoActual = New EvaluacionPuntoInteres(idPuntoInteres)

            ' crea el punto de interes asociado a la evaluacion creada
            Dim puntoActual As New PuntoInteres(evaluacionPuntoActual.idPuntoInteres)

            frm.lblPrincipio.Text = Principio.obtenerNombreCortoPrincipio(puntoActual.idPrincipio)
            frm.lblPunto.Text = puntoActual.nombre


            frm.lblNivelMadurez.Text = evaluacionPuntoActual.nivelMadurez

            ' An empty stored value leaves the combo with no selection, so a point never evaluated
            ' shows no choice.
            If evaluacionPuntoActual.presente <> "" Then
                frm.cmbPresente.SelectedItem() = evaluacionPuntoActual.presente
            End If
            ' Presence first: functioning chosen while presence is empty is cleared again.
            If evaluacionPuntoActual.funcionamiento <> "" Then
                frm.cmbFuncionamiento.SelectedItem = evaluacionPuntoActual.funcionamiento
            End If

            frm.txtresumen.Text = evaluacionPuntoActual.resumenControles
            frm.txtReferencia.Text = evaluacionPuntoActual.referencias

        Catch ex As Exception
            MsgBox("ERROR DETECTADO :" & ex.Message)
        End Try

    End Sub

    ' enrada: nivel de madurez, presencia y funcionamiento del punto
    ' salida: establece el nivel del punto en funcion del presente-funcionamiento en el campo de texto
    Public Sub calcularEvaluacion()

        Dim presenciaCmb As String = frm.cmbPresente.SelectedItem
        Dim funcionCmb As String = frm.cmbFuncionamiento.SelectedItem

        ' Nothing is computed until both combos have a selection. Until then the label keeps its
        ' previous text.
        If presenciaCmb Is Nothing Or funcionCmb Is Nothing Then
            Exit Sub

        End If

        ' Only the NO/NO pair gives INEXISTENTE here. Any other pair is decided by the functioning
        ' value alone.
        If presenciaCmb = "NO" And funcionCmb = "NO" Then
            frm.lblNivelMadurez.Text = "INEXISTENTE"
            Exit Sub
        End If

        ' This text is always overwritten by the Select below. Any value other than BAJO, MEDIO or
        ' ALTO ends as INEXISTENTE. For example, SI with MEDIO gives INTERMEDIO.
        frm.lblNivelMadurez.Text = funcionCmb
        Select Case funcionCmb
            Case "BAJO"
                frm.lblNivelMadurez.Text = "INICIAL"
            Case "MEDIO"
                frm.lblNivelMadurez.Text = "INTERMEDIO"
            Case "ALTO"
                frm.lblNivelMadurez.Text = "AVANZADO"
            Case Else
                frm.lblNivelMadurez.Text = "INEXISTENTE"

        End Select

    End Sub

    ' aplica la logica de negocio para guardar en la db los parametros que deben ser establecidos cuando se guarda
    ' un punto de interes, si existe punto sobe-escribe, si no crea uno nuevo
    Public Sub guardarEvaluacionPuntoInteres()

        ' Checks run in form order and stop at the first missing field, so each attempt shows one
        ' message.

        If frm.cmbPresente.SelectedItem Is Nothing Then
            MsgBox("Debe seleccionar una opción en '¿Está presente el Punto de Interés?' antes de guardar la evaluación")
            Exit Sub
        End If

        If frm.cmbFuncionamiento.SelectedItem Is Nothing Then
            MsgBox("Debe seleccionar una opción en '¿Está en funcionamiento el Punto de Interés?' antes de guardar la evaluación")
            Exit Sub
        End If

        If frm.txtresumen.Text = "" Then
            MsgBox("Debe completar el campo 'Resumen de los controles...' antes de guardar la evaluación")
            Exit Sub
        End If

        If frm.txtReferencia.Text = "" Then
            MsgBox("Debe completar el campo 'Referencias especificas...' antes de guardar la evaluación")
            Exit Sub
        End If

        ' Values reach the evaluation only after every check passes, so a rejected attempt leaves
        ' it unchanged.
        evaluacionPuntoActual.resumenControles = frm.txtresumen.Text
        evaluacionPuntoActual.referencias = frm.txtReferencia.Text
        ' The level stored is whatever the label shows, as set on load or by calcularEvaluacion.
        evaluacionPuntoActual.nivelMadurez = frm.lblNivelMadurez.Text
        evaluacionPuntoActual.presente = frm.cmbPresente.SelectedItem
        evaluacionPuntoActual.funcionamiento = frm.cmbFuncionamiento.SelectedItem


        Try
            evaluacionPuntoActual.guardar()
            MsgBox("Los datos fueron guardados correctamente", MsgBoxStyle.Information)
            ' The form closes only when guardar returns without throwing. On error it stays open
            ' with the entered data.
            frm.Close()

        Catch ex As Exception
            MsgBox("Error en: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Keeps functioning consistent with presence: NO forces functioning to NO and locks it, and SI
    ''' unlocks it.
    ''' </summary>
    Public Sub InteraccionPresenteFuncionando()
        ' si presente en vacio, funcionando vacío
        If frm.cmbPresente.SelectedItem = "" Then
            frm.cmbFuncionamiento.SelectedItem = ""

            Exit Sub

            ' si presente es no, cfuncionando es no y readonly
        ElseIf frm.cmbPresente.SelectedItem = "NO" Then

            frm.cmbFuncionamiento.SelectedItem = "NO"
            ' The lock stays on until presence changes to SI.
            frm.cmbFuncionamiento.Properties.ReadOnly = True

            Exit Sub
            ' si presente es si, funcionando queda en lectura-escritura
        ElseIf frm.cmbPresente.SelectedItem = "SI" Then

            frm.cmbFuncionamiento.Properties.ReadOnly = False

            Exit Sub

        End If

    End Sub


End Class
