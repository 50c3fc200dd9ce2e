''' <summary>
''' Drives frmEvaluacionGeneral. It loads the general evaluation and the five component evaluations,
''' shows them, derives an overall maturity level from two combo choices, warns when that level
''' exceeds what the component maturities support, and inserts or updates the record. TraeDatos is
''' the loading path: it reads evaluaGral and its component list, fills the form through
''' cargarEvaluacion and TraspasaEvaluaciones, and then runs verificarCriterioUsuario.
''' componentesEvaluados is recounted on every load and decides the extra validation, the cbFunciona
''' lock and the fundamento placeholder. frm must be assigned first; only verificarCriterioUsuario
''' returns quietly when it is Nothing.
''' </summary>
Public Class controllerEvaluacionGeneral
    Public frm As frmEvaluacionGeneral
    ''' <summary>
    ''' Shared by loading, saving and institution search. buscarInstitucion hands this same object
    ''' to the selection dialog and reads servicio and subServicio from it afterwards.
    ''' </summary>
    Private evaluaGral As New EvaluacionGeneral
    Private listaComponentes As List(Of EvaluacionComponentes)
    ''' <summary>
    ''' Set once txtFundamento holds text that should be kept. evaluaEditaTexto then stops writing
    ''' the placeholder and keeps the text black.
    ''' </summary>
    Private cambioTexto As Boolean
    ''' <summary>
    ''' Count of components whose maturity is not "Sin Evaluar", recounted by cargarEvaluacion. The
    ''' value 5 enables the three extra required combos and the black fundamento text.
    ''' </summary>
    Private componentesEvaluados As Integer

    ''' <summary>
    ''' Marks every failing control on ErrorProvider1 without stopping early and clears the mark on
    ''' passing ones. The institution error is shown beside btnBuscar, the control that fills
    ''' lblInstitucion.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim validado As Boolean = True
        With frm
            If .lblInstitucion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.btnBuscar, "Seleccione Institución")
                validado = False
            Else
                .ErrorProvider1.SetError(.btnBuscar, Nothing)
            End If
            If .cbOperaciones.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbOperaciones, "Por favor seleccione operaciones SI/NO")
                validado = False
            Else

                .ErrorProvider1.SetError(.cbOperaciones, Nothing)

            End If

            If .cbInformacion.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbInformacion, "Por favor seleccione información SI/NO")
                validado = False
            Else
                .ErrorProvider1.SetError(.cbInformacion, Nothing)
            End If

            If .cbCumplimiento.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbCumplimiento, "Por favor seleccione cumplimiento SI/NO")
                validado = False
            Else
                .ErrorProvider1.SetError(.cbCumplimiento, Nothing)
            End If

            If .txtFundamento.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtFundamento, "Por favor ingrese fundamento")
                validado = False
            Else
                .ErrorProvider1.SetError(.txtFundamento, Nothing)
            End If

            ' cbFunciona, cbEfectivo and cbFuncionamiento are required only when
            ' componentesEvaluados is 5. With fewer, they may stay unselected and are saved as
            ' Nothing.
            If componentesEvaluados = 5 Then

                If .cbFunciona.SelectedIndex = -1 Then
                    .ErrorProvider1.SetError(.cbFunciona, "Por favor seleccione SI/NO")
                    validado = False
                Else
                    .ErrorProvider1.SetError(.cbFunciona, Nothing)
                End If

                If .cbEfectivo.SelectedIndex = -1 Then
                    .ErrorProvider1.SetError(.cbEfectivo, "Por favor seleccione SI/NO")
                    validado = False
                Else
                    .ErrorProvider1.SetError(.cbEfectivo, Nothing)
                End If


                If .cbFuncionamiento.SelectedIndex = -1 Then
                    .ErrorProvider1.SetError(.cbFuncionamiento, "Por favor seleccione Funcionamiento")
                    validado = False
                Else
                    .ErrorProvider1.SetError(.cbFuncionamiento, Nothing)
                End If
            End If

        End With
        Return validado
    End Function


    ''' <summary>
    ''' Copies the form into evaluaGral and inserts it. An unselected combo casts to Nothing.
    ''' Afterwards TraeDatos re-reads the stored evaluation, so the form reflects what was saved.
    ''' </summary>
    Public Sub InsertarEvaluacion()

        With frm
            evaluaGral.operaciones = CType(.cbOperaciones.SelectedItem, String)
            evaluaGral.informacion = CType(.cbInformacion.SelectedItem, String)
            evaluaGral.cumplimiento = CType(.cbCumplimiento.SelectedItem, String)

            evaluaGral.madurez = .txtMadurez.Text
            evaluaGral.funcionamiento = CType(.cbFunciona.SelectedItem, String)
            evaluaGral.efectivo = CType(.cbEfectivo.SelectedItem, String)
            evaluaGral.conclusion = .txtFundamento.Text

            evaluaGral.insertarEvaluacion()
            MsgBox("Evaluación guardada correctamente", MsgBoxStyle.Information)
            TraeDatos()
        End With
    End Sub

    ''' <summary>
    ''' Same field copy as InsertarEvaluacion, but it updates the existing record. A field added to
    ''' one of these methods needs adding to the other.
    ''' </summary>
    Public Sub actualizaEvaluacion()

        With frm
            evaluaGral.operaciones = CType(.cbOperaciones.SelectedItem, String)
            evaluaGral.informacion = CType(.cbInformacion.SelectedItem, String)
            evaluaGral.cumplimiento = CType(.cbCumplimiento.SelectedItem, String)

            evaluaGral.madurez = .txtMadurez.Text
            evaluaGral.funcionamiento = CType(.cbFunciona.SelectedItem, String)
            evaluaGral.efectivo = CType(.cbEfectivo.SelectedItem, String)
            evaluaGral.conclusion = .txtFundamento.Text

            evaluaGral.actualizaEvaluacionGeneral()
            MsgBox("Evaluación modificada correctamente", MsgBoxStyle.Information)
            TraeDatos()
        End With
    End Sub

    ''' <summary>
    ''' The order matters. The evaluation and component list must be read before cargarEvaluacion
    ''' fills the form and recounts componentesEvaluados. verificarCriterioUsuario and the lock
    ''' below both depend on that count.
    ''' </summary>
    Public Sub TraeDatos()

        evaluaGral.seleccionaEvaluacion()
        evaluaGral.seleccionaEvaluacionesComponentes()
        listaComponentes = evaluaGral.evaluaComponentes

        cargarEvaluacion()
        verificarCriterioUsuario()

        ' Locks cbFunciona until all five components are evaluated.
        If componentesEvaluados < 5 Then
            frm.cbFunciona.Properties.ReadOnly = True
        End If

        ' An id of 0 means no stored evaluation yet. These defaults overwrite whatever
        ' TraspasaEvaluaciones placed in the three combos from the empty record.
        If evaluaGral.id = 0 Then
            frm.cbOperaciones.EditValue = "NO"

            frm.cbInformacion.EditValue = "NO"

            frm.cbCumplimiento.EditValue = "SI"
        End If
    End Sub

    ''' <summary>
    ''' Routes each component by idComponente 1–5 to its row of four text boxes. A component with
    ''' any other id is still counted but not shown. Example: maturities INICIAL, Sin Evaluar,
    ''' AVANZADO, Sin Evaluar, INTERMEDIO give componentesEvaluados = 3.
    ''' </summary>
    Public Sub cargarEvaluacion()

        ' Reset so that repeated loads recount from zero instead of adding to the last count.
        componentesEvaluados = 0
        For Each componente As EvaluacionComponentes In listaComponentes
            Select Case componente.idComponente
                Case 1
                    frm.txtPresente1.Text = componente.presente
                    frm.txtFuncion1.Text = componente.funcionamiento
                    frm.txtMadurez1.Text = componente.madurezComponente
                    frm.txtexplica1.Text = componente.explicacionConclusion
                Case 2
                    frm.txtPresente2.Text = componente.presente
                    frm.txtFuncion2.Text = componente.funcionamiento
                    frm.txtMadurez2.Text = componente.madurezComponente
                    frm.txtexplica2.Text = componente.explicacionConclusion
                Case 3
                    frm.txtPresente3.Text = componente.presente
                    frm.txtFuncion3.Text = componente.funcionamiento
                    frm.txtMadurez3.Text = componente.madurezComponente
                    frm.txtexplica3.Text = componente.explicacionConclusion
                Case 4
                    frm.txtPresente4.Text = componente.presente
                    frm.txtFuncion4.Text = componente.funcionamiento
                    frm.txtMadurez4.Text = componente.madurezComponente
                    frm.txtexplica4.Text = componente.explicacionConclusion
                Case 5
                    frm.txtPresente5.Text = componente.presente
                    frm.txtFuncion5.Text = componente.funcionamiento
                    frm.txtMadurez5.Text = componente.madurezComponente
                    frm.txtexplica5.Text = componente.explicacionConclusion
            End Select

            If componente.madurezComponente <> "Sin Evaluar" Then
                componentesEvaluados += 1
            End If
        Next

        TraspasaEvaluaciones()
    End Sub

    ''' <summary>
    ''' A non-empty subServicio takes precedence over servicio for the institution label.
    ''' cbFuncionamiento is not read from a stored field; it is derived from the saved maturity
    ''' text. Any text outside the four levels leaves its selection as it was.
    ''' </summary>
    Private Sub TraspasaEvaluaciones()

        If evaluaGral.subServicio = "" Then
            frm.lblInstitucion.Text = evaluaGral.servicio
        Else
            frm.lblInstitucion.Text = evaluaGral.subServicio
        End If
        frm.cbOperaciones.SelectedItem = evaluaGral.operaciones
        frm.cbInformacion.SelectedItem = evaluaGral.informacion
        frm.cbCumplimiento.SelectedItem = evaluaGral.cumplimiento

        frm.txtMadurez.Text = evaluaGral.madurez
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez)

        frm.txtFundamento.Text = evaluaGral.conclusion
        frm.cbFunciona.SelectedItem = evaluaGral.funcionamiento

        frm.cbEfectivo.SelectedItem = evaluaGral.efectivo
        Select Case evaluaGral.madurez
            Case "INEXISTENTE"
                frm.cbFuncionamiento.SelectedItem = "NO"
            Case "INICIAL"
                frm.cbFuncionamiento.SelectedItem = "Bajo"
            Case "INTERMEDIO"
                frm.cbFuncionamiento.SelectedItem = "Medio"
            Case "AVANZADO"
                frm.cbFuncionamiento.SelectedItem = "Alto"
        End Select
    End Sub

    ''' <summary>
    ''' Recolors the five component maturity boxes and the overall one by their current text.
    ''' </summary>
    Public Sub ColoresNivelesMadurez()
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez1)
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez2)
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez3)
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez4)
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez5)
        GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
    End Sub

    ''' <summary>
    ''' An id above zero means a stored record exists, so it is updated; otherwise a new one is
    ''' inserted. Nothing is written when validaDatos fails.
    ''' </summary>
    Public Sub guardarEdicion()
        If validaDatos() Then
            If evaluaGral.id > 0 Then
                actualizaEvaluacion()
            Else
                InsertarEvaluacion()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Only when cbFunciona is at index 0 does cbFuncionamiento's index 0–3 select INEXISTENTE,
    ''' INICIAL, INTERMEDIO or AVANZADO. Any other cbFunciona index, including -1 for no selection,
    ''' gives INEXISTENTE. Example: indices 0 and 2 give INTERMEDIO, while 1 and 3 give INEXISTENTE.
    ''' The new level is then rechecked against the component-based limit.
    ''' </summary>
    Public Sub calcularEvaluacion()
        Dim funcionaNumero As Integer = frm.cbFunciona.SelectedIndex
        Dim funcionamientoNumero As Integer = frm.cbFuncionamiento.SelectedIndex

        If funcionaNumero = 0 And funcionamientoNumero = 0 Then
            frm.txtMadurez.Text = "INEXISTENTE"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        ElseIf funcionaNumero = 0 And funcionamientoNumero = 1 Then
            frm.txtMadurez.Text = "INICIAL"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        ElseIf funcionaNumero = 0 And funcionamientoNumero = 2 Then
            frm.txtMadurez.Text = "INTERMEDIO"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        ElseIf funcionaNumero = 0 And funcionamientoNumero = 3 Then
            frm.txtMadurez.Text = "AVANZADO"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        Else
            frm.txtMadurez.Text = "INEXISTENTE"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        End If
        verificarCriterioUsuario()
    End Sub
    ''' <summary>
    ''' A cbFunciona answer of NO forces effectiveness and functioning to NO and locks both. Any
    ''' other answer unlocks effectiveness and lets efectFuncionamiento decide the functioning lock.
    ''' </summary>
    Public Sub PresentFuncionamiento()
        If frm.cbFunciona.SelectedItem = "NO" Then
            frm.cbFuncionamiento.SelectedItem = "NO"

            frm.cbEfectivo.SelectedItem = "NO"


            frm.cbEfectivo.Properties.ReadOnly = True
            frm.cbFuncionamiento.Properties.ReadOnly = True
        Else
            frm.cbEfectivo.Properties.ReadOnly = False
            efectFuncionamiento()
        End If
    End Sub
    ''' <summary>
    ''' An effectiveness of NO forces functioning to NO and locks it. Any other value, including no
    ''' selection, unlocks it.
    ''' </summary>
    Public Sub efectFuncionamiento()
        If frm.cbEfectivo.SelectedItem = "NO" Then
            frm.cbFuncionamiento.SelectedItem = "NO"

            frm.cbFuncionamiento.Properties.ReadOnly = True
        Else
            frm.cbFuncionamiento.Properties.ReadOnly = False

        End If
    End Sub


    ''' <summary>
    ''' The dialog is modal and works on the shared evaluaGral. The label is refreshed when it
    ''' closes, whether or not a choice was made.
    ''' </summary>
    Public Sub buscarInstitucion()
        Dim formSeleccion As New frmSeleccionInstitucion(evaluaGral)

        formSeleccion.ShowDialog()

        If evaluaGral.subServicio = "" Then
            frm.lblInstitucion.Text = evaluaGral.servicio
        Else
            frm.lblInstitucion.Text = evaluaGral.subServicio
        End If

    End Sub

    ''' <summary>
    ''' Computes the highest maturity the component evaluations support and warns when the typed
    ''' overall maturity exceeds it. Any INEXISTENTE component caps the result at INEXISTENTE.
    ''' Otherwise, with 4–5 rated components, three or more INICIAL give INICIAL; failing that, any
    ''' AVANZADO gives AVANZADO, and otherwise the result is INTERMEDIO. With 2–3 or with 1, the
    ''' highest level present wins. With none, madurezCalc stays empty.
    ''' </summary>
    Public Sub verificarCriterioUsuario()
        If frm Is Nothing Then Exit Sub
        Dim cantInexistentes As Integer
        Dim cantInicial As Integer
        Dim cantIntermedio As Integer
        Dim cantAvanzado As Integer

        ' An empty overall maturity clears both warning lines without checking anything.
        If frm.txtMadurez.Text = "" Then
            frm.lblMensajeCriterioUsuario1.Text = ""
            frm.lblMensajeCriterioUsuario2.Text = ""
        Else
            ' Any exception, such as iterating listaComponentes before TraeDatos has set it, is
            ' shown in a message box instead of propagating.
            Try
                For Each componente As EvaluacionComponentes In listaComponentes

                    Select Case componente.madurezComponente
                        Case "INEXISTENTE"
                            cantInexistentes += 1
                        Case "INICIAL"
                            cantInicial += 1
                        Case "INTERMEDIO"
                            cantIntermedio += 1
                        Case "AVANZADO"
                            cantAvanzado += 1
                    End Select
                Next
                Dim madurezCalc As String = ""

                If cantInexistentes <> 0 Then
                    madurezCalc = "INEXISTENTE"
                Else
                    ' Only INICIAL, INTERMEDIO and AVANZADO are counted here. For example,
                    ' INICIAL, INICIAL, INTERMEDIO plus two Sin Evaluar give a total of 3, and the
                    ' result is INTERMEDIO.
                    Dim totalComponentes As Integer = cantInicial + cantIntermedio + cantAvanzado
                    Select Case totalComponentes
                        ' Example: three INICIAL and two AVANZADO give INICIAL. Two INICIAL, two
                        ' INTERMEDIO and one AVANZADO give AVANZADO.
                        Case 4 To 5
                            If cantInicial >= 3 Then
                                madurezCalc = "INICIAL"
                            Else
                                If cantAvanzado > 0 Then
                                    madurezCalc = "AVANZADO"
                                Else
                                    madurezCalc = "INTERMEDIO"
                                End If
                            End If
                        Case 2 To 3
                            If cantAvanzado >= 1 Then
                                madurezCalc = "AVANZADO"
                            Else
                                If cantIntermedio >= 1 Then
                                    madurezCalc = "INTERMEDIO"
                                Else
                                    madurezCalc = "INICIAL"
                                End If
                            End If
                        Case 1
                            If cantAvanzado = 1 Then
                                madurezCalc = "AVANZADO"
                            Else
                                If cantIntermedio = 1 Then
                                    madurezCalc = "INTERMEDIO"
                                Else
                                    If cantInicial = 1 Then
                                        madurezCalc = "INICIAL"
                                    Else
                                    End If

                                End If
                            End If
                    End Select
                End If
                ' An empty madurezCalc maps to 5, so no warning can follow. A warning appears only
                ' when the computed level is below 4 and the typed level is strictly higher.
                ' Example: computed INICIAL (2) against typed INTERMEDIO (3) warns, while typed
                ' INICIAL clears the lines.
                Dim nivelMadurezCalculo As Integer = madurezToNumero(madurezCalc)
                Dim madurezIngresada As String = frm.txtMadurez.Text
                Dim nivelMadurezIngresada As Integer = madurezToNumero(madurezIngresada)

                If nivelMadurezIngresada > nivelMadurezCalculo And nivelMadurezCalculo < 4 Then
                    frm.lblMensajeCriterioUsuario1.Text = "     En base a los antecedentes que sustentan la evaluación realizada el nivel de madurez del Sistema de Control " &
                                                          "no debe ser mayor a " & madurezCalc
                    frm.lblMensajeCriterioUsuario2.Text = "     En caso que en base a su criterio profesional corresponda a ese nivel de madurez, " &
                                                          " debe justificarlo adecuadamente en el campo Fundamentos de la conclusión."
                Else
                    frm.lblMensajeCriterioUsuario1.Text = ""
                    frm.lblMensajeCriterioUsuario2.Text = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Orders the four levels from 1 to 4. Any other text, including "Sin Evaluar" or an empty
    ''' string, returns 5, which is above every real level.
    ''' </summary>
    Private Function madurezToNumero(clasificacion As String) As Integer
        Select Case clasificacion
            Case "INEXISTENTE"
                Return 1
            Case "INICIAL"
                Return 2
            Case "INTERMEDIO"
                Return 3
            Case "AVANZADO"
                Return 4
            Case Else
                Return 5
        End Select

    End Function

    ''' <summary>
    ''' Keeps a gray placeholder in txtFundamento while fewer than five components are evaluated.
    ''' With five evaluated, the text turns black and cambioTexto is set. Otherwise the placeholder
    ''' is reset and grayed when it is already showing. Other text in a new evaluation (id 0) is
    ''' replaced by the placeholder, while an existing evaluation keeps its text. In both of those
    ''' cases cambioTexto is set, so later calls only turn the text black.
    ''' </summary>
    Public Sub evaluaEditaTexto()
        Dim textoComentario As String = "Esto debe evaluarse cuando han sido evaluados los 5 componentes"
        ' Before TraeDatos has run there is no component count to judge by, so nothing changes.
        If listaComponentes Is Nothing Then
            Exit Sub
        End If

        If componentesEvaluados = 5 Then
            frm.txtFundamento.ForeColor = Color.Black
            cambioTexto = True
        Else
            If frm.txtFundamento.Text <> textoComentario Then
                If cambioTexto Then
                    frm.txtFundamento.ForeColor = Color.Black
                Else
                    If evaluaGral Is Nothing Then
                        frm.txtFundamento.Text = textoComentario
                    Else
                        If evaluaGral.id = 0 Then
                            frm.txtFundamento.Text = textoComentario
                            cambioTexto = True
                        Else
                            cambioTexto = True
                        End If
                    End If
                End If

            Else
                frm.txtFundamento.Text = textoComentario
                frm.txtFundamento.ForeColor = Color.DarkGray
            End If
        End If
    End Sub

End Class
