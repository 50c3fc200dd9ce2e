Imports System.Data.SQLite

Public Class CopiaBase

    ' False once any part fails, so the closing message does not tell of a full update.
    Private copiaCompleta As Boolean = True

    ''' <summary>
    ''' Runs the six copies in a fixed order. Each step catches its own exceptions, so a failure in
    ''' one still lets the later steps run, and only the flag decides which closing message appears.
    ''' The flag is never reset to True, so a second run on the same instance reports failure if an
    ''' earlier run failed.
    ''' </summary>
    Sub CopiarBaseCompleta()
        'actualiza Deficiencias
        copiaDeficiencias()

        'actualiza Componente
        copiaEvaluacionComponentes()

        'actualiza evaluacion general
        copiaEvaluacionGeneral()

        'actualiza EvaluacionPrincipio
        copiaEvaluacionPrincipios()

        'actualiza evaluacionPunto
        copiaEvaluacionPuntos()

        'copia Nuevoas Puntos de Interes
        copiarPuntoInteres()

        If copiaCompleta Then
            MsgBox("Se han Actualizados los Registros", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")
        Else
            MsgBox("No fue posible actualizar todos los Registros", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Atención")
        End If

    End Sub

    Private Sub copiaDeficiencias()


        Try
            Dim criterio As DeficienciaControl
            criterio = New DeficienciaControl()
            ' Loads every deficiency into listaCompletaDeficiencias, then each loaded item copies
            ' itself. A False return marks the run incomplete without stopping the loop, and an
            ' empty list leaves the flag unchanged.
            criterio.seleccionaListaCompletaDeficiencias()
            If criterio.listaCompletaDeficiencias.Count > 0 Then
                For Each deficiencia As DeficienciaControl In criterio.listaCompletaDeficiencias
                    If Not deficiencia.copiaDeficiencia() Then copiaCompleta = False
                Next
            End If
        Catch ex As Exception
            MsgBox("Error al copiar las Deficiencias " & ex.Message)
            copiaCompleta = False
        End Try
    End Sub

    Private Sub copiaEvaluacionComponentes()
        Try
            Dim evaluacionComponente As EvaluacionComponentes
            evaluacionComponente = New EvaluacionComponentes()
            ' Same pattern as copiaDeficiencias: load the full list, then let each item copy
            ' itself and clear the flag on a False return.
            evaluacionComponente.seleccionaListaCompletaComponente()
            If evaluacionComponente.ListaCompletaComponentes.Count > 0 Then
                For Each componente As EvaluacionComponentes In evaluacionComponente.ListaCompletaComponentes
                    If Not componente.copiaComponente() Then copiaCompleta = False
                Next
            End If
        Catch ex As Exception
            MsgBox("Error al copiar las Evaluaciones de Componentes " & ex.Message)
            copiaCompleta = False
        End Try
    End Sub

    Private Sub copiaEvaluacionGeneral()

        Try
            Dim evaluacionGeneral As EvaluacionGeneral
            evaluacionGeneral = New EvaluacionGeneral
            ' Only a single general evaluation is loaded and copied here, not a list.
            evaluacionGeneral.seleccionaEvaluacion()

            If Not evaluacionGeneral.copiarEvaluacionGral() Then copiaCompleta = False

        Catch ex As Exception
            MsgBox("Error al copiar la Evaluación General " & ex.Message)
            copiaCompleta = False
        End Try

    End Sub

    Private Sub copiaEvaluacionPrincipios()
        Try
            Dim evalPrincipio As EvaluacionPrincipios
            evalPrincipio = New EvaluacionPrincipios
            evalPrincipio.seleccionarListaCompletaPrincipios()

            If evalPrincipio.listaCompletaPrincipios.Count > 0 Then
                For Each principio As EvaluacionPrincipios In evalPrincipio.listaCompletaPrincipios
                    ' A False return from any principle clears the flag, but the loop goes on with
                    ' the remaining principles.
                    If Not principio.copiarPrincipio() Then copiaCompleta = False
                Next
            End If

        Catch ex As Exception
            MsgBox("Error al copiar las Evaluaciones de Principios " & ex.Message)
            copiaCompleta = False
        End Try
    End Sub

    Private Sub copiaEvaluacionPuntos()
        Try
            Dim evalPunto As EvaluacionPuntoInteres
            evalPunto = New EvaluacionPuntoInteres()
            evalPunto.seleccionaListaCompletaEvaluaciones()
            If evalPunto.listaCompletaEvaluaciones.Count > 0 Then
                For Each punto As EvaluacionPuntoInteres In evalPunto.listaCompletaEvaluaciones
                    punto.copiarPunto()
                Next
            End If

        Catch ex As Exception
            MsgBox("Error al copiar las Evaluaciones de Puntos de Interés " & ex.Message)
            copiaCompleta = False
        End Try
    End Sub

    Private Sub copiarPuntoInteres()

        Try
            Dim puntoInt As PuntoInteres
            puntoInt = New PuntoInteres()
            puntoInt.seleccionaPuntos()
            ' There is no count check here; an empty list simply yields no iterations.
            For Each punto As PuntoInteres In puntoInt.listaCompletaPuntos
                ' Only points with an id above 84 are copied: id 84 is skipped and 85 is copied.
                ' This matches AdministracionBD.eliminarTablaPunto, which keeps ids up to 84 when
                ' wiping.
                If punto.id > 84 Then
                    If Not punto.copiaPuntoInteres() Then copiaCompleta = False
                End If
            Next
        Catch ex As Exception
            MsgBox("Error al copiar los Puntos de Interés " & ex.Message)
            copiaCompleta = False
        End Try
    End Sub

End Class
