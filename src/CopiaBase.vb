Imports System.Data.SQLite

Public Class CopiaBase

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

        MsgBox("Se han Actualizados los Registros", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Atención")

    End Sub

    Private Sub copiaDeficiencias()


        Try
            Dim criterio As DeficienciaControl
            criterio = New DeficienciaControl()
            criterio.seleccionaListaCompletaDeficiencias()
            Dim deficiencia As DeficienciaControl
            If criterio.listaCompletaDeficiencias.Count > 0 Then
                For Each def As DeficienciaControl In criterio.listaCompletaDeficiencias
                    deficiencia = def
                    deficiencia.copiaDeficiencia()
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub copiaEvaluacionComponentes()
        Try
            Dim evaluacionComponente As EvaluacionComponentes
            evaluacionComponente = New EvaluacionComponentes()
            evaluacionComponente.seleccionaListaCompletaComponente()
            Dim componente As EvaluacionComponentes
            If evaluacionComponente.ListaCompletaComponentes.Count > 0 Then
                For Each comp As EvaluacionComponentes In evaluacionComponente.ListaCompletaComponentes
                    componente = comp
                    componente.copiaComponente()
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub copiaEvaluacionGeneral()

        Try
            Dim evaluacionGeneral As EvaluacionGeneral
            evaluacionGeneral = New EvaluacionGeneral
            evaluacionGeneral.seleccionaEvaluacion()

            evaluacionGeneral.copiarEvaluacionGral()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub copiaEvaluacionPrincipios()
        Try
            Dim evalPrincipio As EvaluacionPrincipios
            evalPrincipio = New EvaluacionPrincipios
            evalPrincipio.seleccionarListaCompletaPrincipios()

            Dim principio As EvaluacionPrincipios

            If evalPrincipio.listaCompletaPrincipios.Count > 0 Then
                For Each prin As EvaluacionPrincipios In evalPrincipio.listaCompletaPrincipios
                    principio = prin
                    principio.copiarPrincipio()
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub copiaEvaluacionPuntos()
        Try
            Dim evalPunto As EvaluacionPuntoInteres
            evalPunto = New EvaluacionPuntoInteres()
            evalPunto.seleccionaListaCompletaEvaluaciones()
            Dim punto As EvaluacionPuntoInteres
            If evalPunto.listaCompletaEvaluaciones.Count > 0 Then
                For Each puntoInteres As EvaluacionPuntoInteres In evalPunto.listaCompletaEvaluaciones
                    punto = puntoInteres
                    punto.copiarPunto()
                Next
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub copiarPuntoInteres()

        Try
            Dim puntoInt As PuntoInteres
            puntoInt = New PuntoInteres()
            puntoInt.seleccionaPuntos()
            For Each punto As PuntoInteres In puntoInt.listaCompletaPuntos
                If punto.id > 84 Then
                    punto.copiaPuntoInteres()
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
