''' <summary>
''' Drives the principle-evaluation form held in frm: it fills the principle lookup, loads a stored
''' evaluation into the form's fields, binds the point-of-interest and deficiency grids, derives a
''' maturity level from the answers and saves it. frm must be assigned before configurarForm, which
''' fills the lookup and then loads the evaluation for the lookup's current value. idPrincipioActual
''' and evaluacionPrinc are shared state, refreshed from lookPrincipio.EditValue by the grid and
''' load methods. GrillaDeficiencias reuses the evaluacionPrinc built by GrillaPuntosInteres, so
''' actualizarGrillas calls them in that order. verificarCriterioUsuario compares the level in
''' txtMadurez with one computed from the grid's point levels and shows or clears a warning.
''' </summary>
Public Class ControllerPrincipiosParametrizado

    Public frm As frmEvaluacionGeneralPrincipios
    Dim evaluacionPrinc As EvaluacionPrincipios
    Dim idPrincipioActual As Integer
    Dim idComponente As Integer

    Public Sub configurarForm(ByVal idComponente As Integer)
        ' The component id must be stored before ComboPrincipio, because selectPrincipios is
        ' called with this field.
        Me.idComponente = idComponente
        ComboPrincipio()
        cargarEvaluacion()
    End Sub

    Public Sub ComboPrincipio()

        Dim ds As DataSet = Componente.selectPrincipios(idComponente)
        With frm.lookPrincipio
            .Enabled = True
            .Properties.DataSource = ds.Tables(0)
            ' The returned table must contain the columns "nombreCorto" (shown text) and "id" (the
            ' value that later becomes EditValue), or Columns.Item fails.
            .Properties.DisplayMember = ds.Tables(0).Columns.Item("nombreCorto").ToString
            .Properties.ValueMember = ds.Tables(0).Columns.Item("id").ToString
            .Properties.PopulateColumns()
            ' PopulateColumns builds one dropdown column per table column, and the first one is
            ' then hidden.
            .Properties.Columns(0).Visible = False
        End With
    End Sub

    ''' <summary>
    ''' Warns when the level typed in txtMadurez is higher than the one the evaluated points
    ''' support. Any exception inside the Try is swallowed, so the labels keep their previous text.
    ''' </summary>
    Public Sub verificarCriterioUsuario()
        If frm Is Nothing Then
            Return
        End If
        If frm.txtMadurez.Text = "" Then
            Return
        End If
        Try
            Dim nivel As String
            Dim nivelMadurezUsuario As String
            Dim factor As Double
            Dim cantPuntos, cantInicial, cantIntermedio, cantAvanzado, cantInex As Integer
            For a As Integer = 0 To frm.GridView1.DataRowCount - 1
                With frm.GridView1
                    ' Rows whose level is DBNull are points not yet evaluated and are not counted.
                    ' Text outside the four labels is not counted either.
                    If Not .GetRowCellValue(a, "Nivel de Madurez") Is DBNull.Value Then
                        nivel = .GetRowCellValue(a, "Nivel de Madurez")
                        Select Case nivel
                            Case "INEXISTENTE"
                                cantInex = cantInex + 1
                            Case "INICIAL"
                                cantInicial = cantInicial + 1
                            Case "INTERMEDIO"
                                cantIntermedio = cantIntermedio + 1
                            Case "AVANZADO"
                                cantAvanzado = cantAvanzado + 1
                        End Select
                    End If
                End With
            Next
            Dim madurezCalculada As String = ""
            ' Worked example: 2 INEXISTENTE, 3 INICIAL, 4 INTERMEDIO and 3 AVANZADO give
            ' cantPuntos = 10. INEXISTENTE is left out of the denominator but still added into the
            ' numerators below, so those ratios can exceed 1.
            cantPuntos = cantInicial + cantIntermedio + cantAvanzado 'se considera que el inexistente puede almancerar deficiencias
            ' This reduces to 1 / cantPuntos. In the example, (100 / 10) / 100 = 0.1.
            factor = (100 / cantPuntos) / 100

            ' The thresholds are cumulative and checked from lowest to highest; the first one
            ' reached wins. In the example, 2 * 0.1 = 0.2 < 0.25, then (2 + 3) * 0.1 = 0.5 >=
            ' 0.35, so the result is INICIAL.
            If cantInex * factor >= 0.25 Then
                madurezCalculada = "INEXISTENTE"
            Else
                If ((cantInex + cantInicial) * factor) >= 0.35 Then
                    madurezCalculada = "INICIAL"
                Else
                    If ((cantInex + cantInicial + cantIntermedio) * factor) >= 0.6 Then
                        madurezCalculada = "INTERMEDIO"
                    Else
                        madurezCalculada = "AVANZADO"
                    End If
                End If
            End If

            Dim nivelMadurezCalculado As Integer = madurezToNumero(madurezCalculada)
            nivelMadurezUsuario = frm.txtMadurez.Text
            Dim nivelMadurezUsuarioNumerico As Integer = madurezToNumero(nivelMadurezUsuario)

            ' Example: the user enters AVANZADO (4) and the calculated level is INICIAL (2), so
            ' the warning appears. When the calculated level is AVANZADO (4), the labels are
            ' always cleared. Text outside the four labels maps to 5, so it ranks above every
            ' calculated level.
            If nivelMadurezUsuarioNumerico > nivelMadurezCalculado And nivelMadurezCalculado < 4 Then
                frm.lblMensajeCriterioUsuario1.Text = "En base a los antecedentes que sustentan la evaluación realizada el nivel de madurez del Principio no deberia ser mayor a " & madurezCalculada
                frm.lblMensajeCriterioUsuario2.Text = "En caso que en base a su criterio profesional corresponda a ese nivel de madurez,  debe justificarlo adecuadamente en el campo Explicación/Conclusión."
            Else
                frm.lblMensajeCriterioUsuario1.Text = ""
                frm.lblMensajeCriterioUsuario2.Text = ""
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Ranks the four labels 1 to 4 in ascending maturity so they can be compared numerically.
    ''' Anything else, including an empty string, returns 5.
    ''' </summary>
    Private Function madurezToNumero(ByVal clasificacion As String) As Integer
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

    Public Sub actualizarGrillas()
        GrillaPuntosInteres()
        GrillaDeficiencias()
    End Sub

    Public Sub GrillaPuntosInteres()
        ' Refreshes the shared id and evaluation from the lookup. GrillaDeficiencias depends on
        ' this evaluacionPrinc.
        idPrincipioActual = frm.lookPrincipio.EditValue
        evaluacionPrinc = New EvaluacionPrincipios(idPrincipioActual)
        evaluacionPrinc.idprincipio = idPrincipioActual

        Dim ds As DataSet
        ds = evaluacionPrinc.obtenerPuntosInteresParaEvaluar(idPrincipioActual)
        frm.grillaPuntosInteres.DataSource = Nothing
        ' The columns are cleared before binding, so the view builds them again from the new
        ' table's schema. When no rows come back, the grid is left unbound and empty.
        frm.GridView1.Columns.Clear()
        If ds.Tables(0).Rows.Count > 0 Then
            With frm.grillaPuntosInteres
                .DataSource = ds.Tables(0)
            End With
            ' These hides go by column name, so the query must return columns named "Id" and
            ' "id_evaluacion".
            frm.GridView1.Columns("Id").Visible = False
            frm.GridView1.Columns("id_evaluacion").Visible = False
            frm.GridView1.BestFitColumns()
        End If
    End Sub
    Public Sub GrillaDeficiencias()
        Dim ds As New DataSet
        idPrincipioActual = frm.lookPrincipio.EditValue
        ' Updates idprincipio on the evaluacionPrinc created in GrillaPuntosInteres. Calling this
        ' method first would hit an unset object.
        evaluacionPrinc.idprincipio = idPrincipioActual
        ds = evaluacionPrinc.TraeDeficienciasDelPrincipio
        frm.grillaDeficiencia.DataSource = Nothing
        frm.GridView4.Columns.Clear()
        If ds.Tables(0).Rows.Count > 0 Then
            With frm.grillaDeficiencia
                .DataSource = ds.Tables(0)
            End With
            With frm.GridView4
                ' The hides go by position: indexes 0–3 and 5–7 are hidden, which leaves index 4
                ' and any column past 7 visible. The query's column order must therefore stay
                ' stable.
                .Columns.Item(0).Visible = False
                .Columns.Item(1).Visible = False
                .Columns.Item(2).Visible = False
                .Columns.Item(3).Visible = False
                .Columns.Item(5).Visible = False
                .Columns.Item(6).Visible = False
                .Columns.Item(7).Visible = False
                .BestFitColumns()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Opens the focused point's evaluation as a modal dialog. Afterwards the grids are reloaded so
    ''' the new level shows, and any points still pending are reported.
    ''' </summary>
    Public Sub verEvaluacionPrincipio()
        If frm.GridView1.RowCount = 0 Then
            Exit Sub
        End If
        Dim frmPunto As New frmEvaluacionPuntoInteres(frm.GridView1.GetFocusedRowCellValue("Id").ToString())
        frmPunto.ShowDialog()
        actualizarGrillas()
        EncontrarNivelesVacios()
    End Sub
    Public Sub verDeficienciaSeleccionada()
        If frm.GridView4.RowCount = 0 Then
            Exit Sub
        End If
        ' The focused deficiency is identified by its "Id" column. The grids are reloaded after
        ' the modal dialog closes.
        Dim frmDeficiencia As New frmVistaDeficienciaPrincipio(frm.GridView4.GetFocusedRowCellValue("Id").ToString())
        frmDeficiencia.ShowDialog()
        actualizarGrillas()
    End Sub

    ''' <summary>
    ''' Couples the two combos: a "NO" presence forces functioning to "NO" and locks it, which makes
    ''' calcularEvaluacion yield INEXISTENTE. "SI" unlocks it but keeps the current value. Any other
    ''' value changes nothing.
    ''' </summary>
    Public Sub InteraccionPresenteFuncionando()
        If frm.cmbPresente.SelectedItem = "NO" Then
            'agrego la opcion no, pues esto produce que no se deba evaluar su ejecucion...
            frm.cmbFuncionamiento.SelectedItem = "NO"
            frm.cmbFuncionamiento.Properties.ReadOnly = True
        ElseIf frm.cmbPresente.SelectedItem = "SI" Then
            frm.cmbFuncionamiento.Properties.ReadOnly = False
        End If
    End Sub

    Public Sub calcularEvaluacion()
        Dim presenciaCmb As String = frm.cmbPresente.SelectedItem
        Dim funcionCmb As String = frm.cmbFuncionamiento.SelectedItem
        ' NO together with NO gives INEXISTENTE. Any answer other than BAJO, MEDIO or ALTO,
        ' including none, also falls to INEXISTENTE.
        If presenciaCmb = "NO" And funcionCmb = "NO" Then
            frm.txtMadurez.Text = "INEXISTENTE"
            GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
        Else
            ' Only the NO/NO pair short-circuits. For example, presence NO with BAJO still yields
            ' INICIAL, and SI with MEDIO yields INTERMEDIO.
            Select Case funcionCmb
                Case "BAJO"
                    frm.txtMadurez.Text = "INICIAL"
                    GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
                Case "MEDIO"
                    frm.txtMadurez.Text = "INTERMEDIO"
                    GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
                Case "ALTO"
                    frm.txtMadurez.Text = "AVANZADO"
                    GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
                Case Else
                    frm.txtMadurez.Text = "INEXISTENTE"
                    GLOBALES.colorNivelesTextEdit(frm.txtMadurez)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written unless validar passes. All the form values are gathered first and then
    ''' copied onto a freshly loaded EvaluacionPrincipios.
    ''' </summary>
    Public Sub GuardarEvaluacion()
        With frm
            If Not validar() Then
                Exit Sub
            End If
            'items
            Dim id = .lookPrincipio.EditValue
            'madurez actual
            Dim explicacion As String = .txtExplicacion.Text
            Dim explicacionPresente As String = .txtExplicacionPresente.Text
            Dim nivelMadurez As String = .txtMadurez.Text

            'configuracion
            Dim explicacionFunc As String = .txtExplicacionFuncion.Text
            Dim present As String = .cmbPresente.SelectedItem
            Dim funcionamientoP As String = .cmbFuncionamiento.SelectedItem
            'nuevo?
            Dim existeEvaluacion As Boolean = False
            ' The record is loaded using idPrincipioActual from the last grid or evaluation load,
            ' while idprincipio below is taken from the lookup's current value.
            Dim ep As New EvaluacionPrincipios(idPrincipioActual)
            ' A non-empty stored maturity level is treated as proof that an evaluation row already
            ' exists, so an update is chosen instead of an insert.
            If Not ep.nivelMadurezPrincipio = "" Then

                existeEvaluacion = True
            End If
            With ep
                .idcomponente = idComponente
                .idprincipio = id
                .Explicacion = explicacion
                .PresenteExplicacion = explicacionPresente
                .nivelMadurezPrincipio = nivelMadurez
                .FuncionamientoExplicacion = explicacionFunc
                .Presente = present
                .funcionamiento = funcionamientoP
            End With

            ' On the update path, the success message is shown regardless of the outcome. On the
            ' insert path, it is shown only when InsertarEvaluacionPrincipio returns True.
            If existeEvaluacion Then
                'actualizar
                ep.ActualizaEvaluacionPrincipio()
                MsgBox("Se ha registrado correctamente la evaluación del Principio", MsgBoxStyle.Information)
            Else
                'insertar
                If ep.InsertarEvaluacionPrincipio() Then
                    MsgBox("Se ha registrado correctamente la evaluación del Principio", MsgBoxStyle.Information)
                End If
            End If
        End With
    End Sub

    Public Sub cargarEvaluacion()

        ' Loads the stored evaluation for the selected principle into the text fields and combos,
        ' and recolours txtMadurez for its level.
        idPrincipioActual = frm.lookPrincipio.EditValue
        evaluacionPrinc = New EvaluacionPrincipios(idPrincipioActual)
        With frm
            .txtExplicacion.Text = evaluacionPrinc.Explicacion
            .txtExplicacionPresente.Text = evaluacionPrinc.PresenteExplicacion
            .txtExplicacionFuncion.Text = evaluacionPrinc.FuncionamientoExplicacion
            ' An empty stored answer clears the combo, which leaves SelectedIndex at -1 so that
            ' validar flags it until a choice is made.
            If evaluacionPrinc.Presente = "" Then
                .cmbPresente.SelectedItem = Nothing
            Else
                .cmbPresente.SelectedItem = evaluacionPrinc.Presente
            End If

            If evaluacionPrinc.funcionamiento = "" Then
                .cmbFuncionamiento.SelectedItem = Nothing
            Else
                .cmbFuncionamiento.SelectedItem = evaluacionPrinc.funcionamiento
            End If
            .txtMadurez.Text = evaluacionPrinc.nivelMadurezPrincipio
            GLOBALES.colorNivelesTextEdit(.txtMadurez)
        End With
    End Sub

    Public Function EncontrarNivelesVacios() As Boolean
        Dim contSinEvaluar As Integer = 0
        Dim p As New Principio(idPrincipioActual)
        ' The pending count comes from Principio, built with idPrincipioActual. A non-zero count
        ' shows a blocking message box and a hint label, and returns False.
        contSinEvaluar = p.cuentaPuntosInteresSinEvaluar
        If contSinEvaluar <> 0 Then
            MsgBox("Existen " & contSinEvaluar & " Puntos de Interés sin evaluar, por favor realizar evaluación de los registros sin Nivel de Madurez en la sección 'Evaluación de Puntos de Interés del Principio'", MsgBoxStyle.Critical, "Puntos de Interés sin evaluar")
            frm.lblMensajePuntosSinEvaluar.Text = "Seleccione y evalúe los Principios sin Nivel de Madurez"
            Return False
        Else
            frm.lblMensajePuntosSinEvaluar.Text = ""
            Return True
        End If
    End Function

    ''' <summary>
    ''' The check uses the row count of GridView1. With no rows, the three explanation fields become
    ''' read-only and saving is disabled; otherwise all four are enabled again.
    ''' </summary>
    Public Sub BloquearEvaluacion()
        If frm.GridView1.DataRowCount = 0 Then
            MsgBox("Aún no se han agregado Deficiencias para este principio. Seleccione otro Principio que si tenga deficiencias.", MsgBoxStyle.Critical, "Advertencia")
            frm.txtExplicacion.Properties.ReadOnly = True
            frm.txtExplicacionFuncion.Properties.ReadOnly = True
            frm.txtExplicacionPresente.Properties.ReadOnly = True
            frm.btnGuardar.Enabled = False
        Else
            frm.txtExplicacion.Properties.ReadOnly = False
            frm.txtExplicacionFuncion.Properties.ReadOnly = False
            frm.txtExplicacionPresente.Properties.ReadOnly = False
            frm.btnGuardar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs every check instead of stopping at the first failure, so all the errors show at once.
    ''' Each passing check clears its own ErrorProvider mark. The pending-points check runs only
    ''' when a principle is selected, and it can raise its own message box.
    ''' </summary>
    Private Function validar() As Boolean
        Dim valido As Boolean = True
        With frm
            If .lookPrincipio.EditValue Is Nothing Then
                .ErrorProvider1.SetError(.lookPrincipio, "Primero debe seleccionar Principio")
                valido = False
            Else
                .ErrorProvider1.SetError(.lookPrincipio, Nothing)
                If Not EncontrarNivelesVacios() Then
                    .ErrorProvider1.SetError(.lblMensajePuntosSinEvaluar, "Debe Evaluar los 'Puntos de Interes'")
                    valido = False
                Else
                    .ErrorProvider1.SetError(.lblMensajePuntosSinEvaluar, Nothing)
                End If
            End If
            ' SelectedIndex -1 means nothing is chosen, the same state that cargarEvaluacion
            ' leaves for an empty stored answer.
            If .cmbPresente.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cmbPresente, "Debe seleccionar una opcion en '¿Está presente el Principio?'")
                valido = False
            Else
                .ErrorProvider1.SetError(.cmbPresente, Nothing)
            End If
            If .cmbFuncionamiento.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cmbFuncionamiento, "Debe seleccionar una opcion en '¿Está en funcionamiento el Principio?'")
                valido = False
            Else
                .ErrorProvider1.SetError(.cmbFuncionamiento, Nothing)
            End If
            '<sec obligatorios>
            If .txtExplicacion.Text = "" Or .txtExplicacion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtExplicacion, "Por favor ingrese la explicación en el campo indicado")
                valido = False
            Else
                .ErrorProvider1.SetError(.txtExplicacion, Nothing)
            End If
            If .txtExplicacionPresente.Text = "" Then
                .ErrorProvider1.SetError(.txtExplicacionPresente, "Por favor ingrese la Explicación/Conclusión en el campo indicado")
                valido = False
            Else
                .ErrorProvider1.SetError(.txtExplicacionPresente, Nothing)
            End If

            ' Each of the three explanation fields is required. They are tested in slightly
            ' different ways, but all three reject empty text.
            If .txtExplicacionFuncion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtExplicacionFuncion, "Por favor ingrese la Explicación/Conclusión en el campo indicado")
                valido = False
            Else
                .ErrorProvider1.SetError(.txtExplicacionFuncion, Nothing)
            End If
        End With
        ' False when at least one check failed, in which case GuardarEvaluacion exits without
        ' saving.
        Return valido
    End Function

End Class
