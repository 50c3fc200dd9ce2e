''' <summary>
''' Runs the general evaluation form for one component, chosen by an integer from 1 to 5.
''' iniciaFormulario sets the caption and icon and loads the principles grid. The TipoComponente
''' value it stores is then used by every later load and save, and frm must be assigned before that
''' call. The maturity text is derived from the presence and functioning combos, and
''' verificarCriterioUsuario checks it against a level suggested by the principles in the grid.
''' guardarEdicion picks update or insert depending on whether a maturity is already held in
''' componente, so cargarEvaluacion or an earlier save must run first.
''' </summary>
Public Class controllerEvaluacionComponente

    Public frm As frmEvaluacionGeneralComponentes
    Private componente As EvaluacionComponentes
    Private detalle As frmDetallePrincipioSeleccionado
    Private detalle2 As frmVistaDeficienciaPrincipio
    Private TipoComponente As Integer

    Public Sub New()

        componente = New EvaluacionComponentes
    End Sub

    Public Sub iniciaFormulario(ByVal parametro As Integer)
        ' A value outside 1 to 5 leaves the caption, label and icon unchanged, but the grid is
        ' still loaded with that value.
        TipoComponente = parametro
        With frm
            .txtExplicacion.Focus()
            Select Case TipoComponente
                Case 1
                    .Text = "Evaluación Componente: Entorno de Control"
                    .Label1.Text = "EVALUACIÓN DEL COMPONENTE: ENTORNO DE CONTROL"
                    .Icon = My.Resources.archivePink
                Case 2
                    .Text = "Evaluación Componente: Evaluación de Riesgos"
                    .Label1.Text = "EVALUACIÓN DEL COMPONENTE: EVALUACIÓN DE RIESGOS"
                    .Icon = My.Resources.archiveGolden
                Case 3
                    .Text = "Evaluación Componente: Actividades de Control"
                    .Label1.Text = "EVALUACIÓN DEL COMPONENTE: ACTIVIDADES DE CONTROL"
                    .Icon = My.Resources.archiveBlue
                Case 4
                    .Text = "Evaluación Componente: Información y Comunicación"
                    .Label1.Text = "EVALUACIÓN DEL COMPONENTE: INFORMACIÓN Y COMUNICACIÓN"
                    .Icon = My.Resources.archiveGreen
                Case 5
                    .Text = "Evaluación Componente: Actividades de Supervisión"
                    .Label1.Text = "EVALUACIÓN DEL COMPONENTE: ACTIVIDADES DE SUPERVISIÓN"
                    .Icon = My.Resources.archivePurple3
            End Select
        End With
        Me.GrillaPrincipio()
    End Sub

    Private Sub GrillaPrincipio()
        Dim ds As DataSet = componente.seleccionaPrincipioEvaluado(TipoComponente)
        With frm.GridPrincipios
            .DataSource = ds.Tables(0)
        End With

        With frm.GridView1
            .BestFitColumns()
            ' Id and the principle description are hidden. The description stays in the data
            ' source for the detail dialog.
            .Columns("Id").Visible = False
            .Columns("Descripción Principio").Visible = False
        End With
    End Sub
    ''' <summary>
    ''' Not called from iniciaFormulario, so the deficiencies grid loads only when this is called
    ''' directly or after DetalleComponente2.
    ''' </summary>
    Public Sub grillaDeficiencias()
        Dim ds As DataSet = componente.verDeficienciasPrincipio(TipoComponente)
        With frm.GridDeficiencias
            .DataSource = ds.Tables(0)
        End With
        With frm.GridView2
            .BestFitColumns()
            .Columns("Id").Visible = False
        End With
    End Sub

    Private Sub InsertarEvaluarComponente()
        Dim madurez As Integer
        If controlDatos() = True Then
            With frm
                ' Maps the maturity text to levels 1 through 4. Any other text, including empty,
                ' leaves madurez at 0.
                If .txtMadurez.Text = "INEXISTENTE" Then
                    madurez = 1
                ElseIf .txtMadurez.Text = "INICIAL" Then
                    madurez = 2
                ElseIf .txtMadurez.Text = "INTERMEDIO" Then
                    madurez = 3
                ElseIf .txtMadurez.Text = "AVANZADO" Then
                    madurez = 4
                End If

                With componente
                    .idComponente = TipoComponente
                    .explicacionConclusion = frm.txtExplicacion.Text
                    .presenteExplicacion = frm.txtExplicacionPresente.Text
                    .madurezComponente = frm.txtMadurez.Text
                    .funcionamientoExplicacion = frm.txtExplicacionFuncionamiento.Text
                    ' The selected items are stored as they are. cargarEvaluacion later restores
                    ' the combos by matching these same items.
                    .presente = frm.cbPresente.SelectedItem
                    .funcionamiento = frm.cbFuncion.SelectedItem
                    .numeroNivel = madurez
                End With
                ' The insert is not followed by a reload. However, madurezComponente already holds
                ' the saved text, so the next guardarEdicion with a non-empty maturity takes the
                ' update path.
                componente.insertaEvaluarComponente()
            End With
        Else
            MsgBox("Se han detectado datos faltantes, favor completar según lo indicado", vbExclamation, "Atención")
        End If
    End Sub

    Private Sub EditarEvaluacion()
        If controlDatos() = True Then
            componente.idComponente = TipoComponente
            componente.explicacionConclusion = frm.txtExplicacion.Text
            componente.presenteExplicacion = frm.txtExplicacionPresente.Text
            componente.madurezComponente = frm.txtMadurez.Text
            componente.funcionamientoExplicacion = frm.txtExplicacionFuncionamiento.Text
            componente.presente = frm.cbPresente.SelectedItem
            componente.funcionamiento = frm.cbFuncion.SelectedItem
            ' Here the level comes from madurezToNumero, so text outside the four levels yields 5.
            componente.numeroNivel = madurezToNumero(frm.txtMadurez.Text)
            componente.actualizaEvaluacionComponente()
            ' Reloading after the update puts the stored values back into the form.
            Me.cargarEvaluacion()
        Else
            MsgBox("Se han detectado datos faltantes, favor completar según lo indicado", vbExclamation, "Atención")
        End If
    End Sub

    ''' <summary>
    ''' All five checks run and each one sets or clears its own error, so every missing field is
    ''' marked in a single pass.
    ''' </summary>
    Private Function controlDatos() As Boolean
        Dim estado As Boolean = True
        With frm
            If .cbPresente.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbPresente, "Seleccione Presencia")
                estado = False
            Else
                .ErrorProvider1.SetError(.cbPresente, Nothing)
            End If

            If .cbFuncion.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(.cbFuncion, "Seleccione Funcionamiento")
                estado = False
            Else
                .ErrorProvider1.SetError(.cbFuncion, Nothing)
            End If

            If .txtExplicacion.Text = "" Or .txtExplicacion.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtExplicacion, "COMPLETAR")
                estado = False
            Else
                .ErrorProvider1.SetError(.txtExplicacion, Nothing)
            End If

            If .txtExplicacionPresente.Text = "" Then
                .ErrorProvider1.SetError(.txtExplicacionPresente, "COMPLETAR")
                estado = False
            Else
                .ErrorProvider1.SetError(.txtExplicacionPresente, Nothing)
            End If

            If .txtExplicacionFuncionamiento.Text.Length = 0 Then
                .ErrorProvider1.SetError(.txtExplicacionFuncionamiento, "COMPLETAR")
                estado = False
            Else
                .ErrorProvider1.SetError(.txtExplicacionFuncionamiento, Nothing)
            End If

        End With

        Return estado
    End Function

    Public Sub PresentFuncionamiento()

        ' Presence index 1 forces functioning to index 0 and locks it. Any other presence index
        ' unlocks it without changing the selection.
        If frm.cbPresente.SelectedIndex = 1 Then
            frm.cbFuncion.SelectedIndex = 0
            frm.cbFuncion.Properties.ReadOnly = True
        Else
            frm.cbFuncion.Properties.ReadOnly = False
        End If
    End Sub

    Public Sub cargarEvaluacion()
        componente.seleccionaComponente(TipoComponente)
        frm.txtExplicacion.Text = componente.explicacionConclusion
        frm.txtExplicacionPresente.Text = componente.presenteExplicacion
        frm.txtExplicacionFuncionamiento.Text = componente.funcionamientoExplicacion
        ' An empty stored maturity clears the box. Both branches recolour the box so its colour
        ' matches the shown text.
        If componente.madurezComponente = "" Then
            frm.txtMadurez.Text = ""
            colorNivelesTextEdit(frm.txtMadurez)
        Else
            frm.txtMadurez.Text = componente.madurezComponente
            colorNivelesTextEdit(frm.txtMadurez)
        End If

        ' An empty stored value leaves the combo with no selection, which controlDatos then
        ' reports as missing.
        If componente.presente = "" Then
            frm.cbPresente.SelectedIndex = -1
        Else
            frm.cbPresente.SelectedItem = componente.presente
        End If

        If componente.funcionamiento = "" Then
            frm.cbFuncion.SelectedIndex = -1
        Else
            frm.cbFuncion.SelectedItem = componente.funcionamiento
        End If

    End Sub

    Public Sub calcularEvaluacion()
        Dim presencia As Integer = frm.cbPresente.SelectedIndex
        Dim funcionamiento As Integer = frm.cbFuncion.SelectedIndex

        ' Maturity depends on functioning only when presence index is 0, mapping functioning 0 to
        ' 3 onto INEXISTENTE, INICIAL, INTERMEDIO and AVANZADO. For example, presence 0 with
        ' functioning 2 gives INTERMEDIO, which is level 3. Any other presence, including -1,
        ' gives INEXISTENTE.
        If presencia = 0 And funcionamiento = 0 Then
            frm.txtMadurez.Text = "INEXISTENTE"
            colorNivelesTextEdit(frm.txtMadurez)
        ElseIf presencia = 0 And funcionamiento = 1 Then
            frm.txtMadurez.Text = "INICIAL"
            colorNivelesTextEdit(frm.txtMadurez)
        ElseIf presencia = 0 And funcionamiento = 2 Then
            frm.txtMadurez.Text = "INTERMEDIO"
            colorNivelesTextEdit(frm.txtMadurez)
        ElseIf presencia = 0 And funcionamiento = 3 Then
            frm.txtMadurez.Text = "AVANZADO"
            colorNivelesTextEdit(frm.txtMadurez)
        Else
            frm.txtMadurez.Text = "INEXISTENTE"
            colorNivelesTextEdit(frm.txtMadurez)
        End If
    End Sub
    Public Sub verificarCriterioUsuario()

        ' Returns without doing anything while frm is not yet assigned.
        If frm Is Nothing Then Exit Sub

        ' With no maturity chosen there is nothing to compare, so the warning area is hidden and
        ' cleared.
        If frm.txtMadurez.Text = "" Then
            frm.LayoutControlItem16.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
            frm.lblMensajeCriterioUsuario1.Text = ""
            frm.lblMensajeCriterioUsuario2.Text = ""
            Exit Sub
        End If

        Dim hay_principios_INICIALES As Integer = 0
        Dim hay_principios_INTERMEDIOS As Integer = 0
        Dim hay_principios_AVANZADOS As Integer = 0
        Dim hay_principios_INEXISTENTE As Integer = 0
        Dim DatoPrueba
        Dim ValorDePrueba As String
        Dim madurezSugerida As String

        Try
            ' Counts the grid's principles per maturity level. Rows whose "Nivel de Madurez" cell
            ' is DBNull are skipped. The count itself uses the "Nivel de Madurez Principio"
            ' column, and values outside the four levels are not counted.
            For i As Integer = 0 To frm.GridView1.DataRowCount - 1
                With frm.GridView1
                    DatoPrueba = .GetRowCellValue(i, "Nivel de Madurez")
                    If DatoPrueba Is System.DBNull.Value Then
                    Else
                        'Convierto el valor del Dato a String del grid para su posterior evaluacion
                        ValorDePrueba = .GetRowCellValue(i, "Nivel de Madurez Principio")
                        'Si es distinto de la opcion no entra al subrutina, esta condicion se pone para que si el valor no esta
                        'entre las opciones no realice nada.
                        Select Case ValorDePrueba
                            Case "INEXISTENTE"
                                hay_principios_INEXISTENTE += 1
                            Case "INICIAL"
                                hay_principios_INICIALES += 1
                            Case "INTERMEDIO"
                                hay_principios_INTERMEDIOS += 1
                            Case "AVANZADO"
                                hay_principios_AVANZADOS += 1
                        End Select
                    End If
                End With
            Next

            madurezSugerida = ""
            ' Any INEXISTENTE principle caps the suggestion. Totals of 5, 3, 1, 0 or above 5 leave
            ' madurezSugerida empty, which maps to 5 and so never warns.
            If hay_principios_INEXISTENTE <> 0 Then
                madurezSugerida = "INEXISTENTE"
            ElseIf (hay_principios_INICIALES + hay_principios_INTERMEDIOS + hay_principios_AVANZADOS) = 5 Then
            ElseIf (hay_principios_INICIALES + hay_principios_INTERMEDIOS + hay_principios_AVANZADOS) = 4 Then
                ' Four rated principles: three or more INICIAL suggests INICIAL. Otherwise any
                ' AVANZADO suggests AVANZADO, so two INICIAL, one INTERMEDIO and one AVANZADO
                ' gives AVANZADO. Otherwise the suggestion is INTERMEDIO.
                If hay_principios_INICIALES >= 3 Then
                    madurezSugerida = "INICIAL"
                Else
                    If hay_principios_AVANZADOS > 0 Then
                        madurezSugerida = "AVANZADO"
                    Else
                        madurezSugerida = "INTERMEDIO"
                    End If
                End If
            ElseIf (hay_principios_INICIALES + hay_principios_INTERMEDIOS + hay_principios_AVANZADOS) = 3 Then
            ElseIf (hay_principios_INICIALES + hay_principios_INTERMEDIOS + hay_principios_AVANZADOS) = 2 Then
                ' Two rated principles suggest the highest level among them. For example, one
                ' INICIAL and one INTERMEDIO gives INTERMEDIO.
                If hay_principios_AVANZADOS >= 1 Then
                    madurezSugerida = "AVANZADO"
                Else
                    If hay_principios_INTERMEDIOS >= 1 Then
                        madurezSugerida = "INTERMEDIO"
                    Else
                        madurezSugerida = "INICIAL"
                    End If
                End If
            End If

            Dim niv_sugerido As Integer = madurezToNumero(madurezSugerida)
            Dim string_madurez As String = frm.txtMadurez.Text
            Dim niv_seleccionado As Integer = madurezToNumero(string_madurez)

            ' The warning shows only when the chosen level exceeds the suggested one and the
            ' suggestion is below AVANZADO. For example, a suggestion of INICIAL (2) against a
            ' chosen INTERMEDIO (3) warns. A suggestion of AVANZADO (4) or none (5) never warns.
            If niv_seleccionado > niv_sugerido And niv_sugerido < 4 Then
                frm.LayoutControlItem16.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
                frm.lblMensajeCriterioUsuario1.Text = "En base a los antecedentes que sustentan la evaluación realizada el nivel de madurez del Componente no deberia ser mayor a " & madurezSugerida
                frm.lblMensajeCriterioUsuario2.Text = "En caso que en base a su criterio profesional corresponda a ese nivel de madurez,  debe justificarlo adecuadamente en el campo Explicación/Conclusión."
            Else
                frm.LayoutControlItem16.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
                frm.lblMensajeCriterioUsuario1.Text = ""
                frm.lblMensajeCriterioUsuario2.Text = ""
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Any text other than the four levels, including empty, gives 5. That value sits above
    ''' AVANZADO, so it ranks highest in comparisons.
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
        End Select
        Return 5
    End Function

    Public Sub DetalleComponente1()
        ' An empty grid has no focused row to open, so nothing happens.
        If frm.GridView1.RowCount = 0 Then
            Exit Sub
        Else
            ' The focused Id is passed as a string to the modal detail dialog, and the principles
            ' grid is reloaded after the dialog closes.
            detalle = New frmDetallePrincipioSeleccionado(frm.GridView1.GetFocusedRowCellValue("Id").ToString())
            detalle.ShowDialog()
            Me.GrillaPrincipio()
        End If
    End Sub
    Public Sub DetalleComponente2()
        If frm.GridView2.RowCount = 0 Then
            Exit Sub
        Else
            ' The focused deficiency Id opens the modal deficiency view, and the deficiencies grid
            ' is reloaded once it closes.
            detalle2 = New frmVistaDeficienciaPrincipio(frm.GridView2.GetFocusedRowCellValue("Id").ToString())
            detalle2.ShowDialog()
            Me.grillaDeficiencias()
        End If
    End Sub

    Public Sub guardarEdicion()
        ' A non-empty maturity in componente means this component already has an evaluation, so it
        ' is updated. Otherwise a new one is inserted.
        If componente.madurezComponente <> "" Then
            EditarEvaluacion()
        Else
            InsertarEvaluarComponente()
        End If
    End Sub
End Class
