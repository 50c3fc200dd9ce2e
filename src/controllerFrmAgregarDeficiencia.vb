''' <summary>
''' Runs the add-deficiency form. It fills cascading lookups (component, then principle, then point
''' of interest), validates every field and assigns the next correlativo from
''' AccesoDatos.numeromaximo. It then saves through a new DeficienciaControl. After a successful
''' insert, it registers the point of interest for evaluation when that point now has exactly one
''' deficiency. ComboPrincipio depends on a component already being chosen, and ComboPuntoInteres on
''' a principle. frm must be set before any call.
''' </summary>
Public Class controllerFrmAgregarDeficiencia

    Public frm As frmAddDeficiencias
    ''' <summary>
    ''' Used for the lookup queries and to hold the computed correlativo. The new record itself is
    ''' saved through a separate object.
    ''' </summary>
    Private consulta As New DeficienciaControl
    ''' <summary>
    ''' Used only to read numeromaximo when numbering a new deficiency.
    ''' </summary>
    Dim dato As New AccesoDatos

    ''' <summary>
    ''' Validation runs first. If it fails, the invalid fields are marked by ErrorProvider and
    ''' nothing is saved. correlativo() writes the new number into txtDeficiencia, which is then
    ''' read back into the record. For example, if numeromaximo returns 7, the box shows 8 and the
    ''' record is saved with 8.
    ''' </summary>
    Public Sub guardarNuevaDeficiencia()

        With Me.frm

            If Not validarDatos() Then
                Exit Sub
            Else
                Call correlativo()
                Dim agregarDatos As New DeficienciaControl
                With agregarDatos
                    .idComponente = frm.lookComponente.EditValue
                    .idPrincipio = frm.lookPrincipio.EditValue
                    .idPuntoInteres = frm.lookInteres.EditValue
                    .correlativo = frm.txtDeficiencia.Text
                    .descripcion = frm.txtDescripcion.Text
                    .consideracionGravedad = frm.txtConsideracion.Text
                    .esGrave = frm.cbDeficiencia.SelectedItem
                    .planMedidas = frm.txtMedidas.Text
                    .planResponsable = frm.txtResponsable.Text
                    ' validarDatos already rejects an empty date, so on this path the date is
                    ' always present.
                    If frm.dtFecha.Text <> "" Then
                        .planFecha = frm.dtFecha.Text
                    End If
                    ' Only a True result shows the message, registers the point and closes the
                    ' form. On False the form stays open with no message.
                    If agregarDatos.AgregarDeficiencia() Then
                        MsgBox("Deficiencia agregada correctamente")
                        ' This must run after the insert so that the count includes the new
                        ' deficiency.
                        registrarPuntoParaEvaluacion()
                        frm.Close()
                    End If
                End With
            End If
        End With
    End Sub

    ''' <summary>
    ''' Every field is checked rather than stopping at the first failure, so all invalid fields are
    ''' flagged at once. Each check either sets or clears its own error.
    ''' </summary>
    Private Function validarDatos() As Boolean
        Dim validar As Boolean = True
        With Me.frm

            If .txtResponsable.Text = "" Then
                .ErrorProvider1.SetError(.txtResponsable, "Por favor ingrese a el o los responsables en el campo indicado")
                validar = False
            ElseIf frm.txtResponsable.Text.Length > 250 Then
                validar = False
                .ErrorProvider1.SetError(.txtResponsable, "El campo 'Responsables' (Plan de Acción) no puede ser mayor a 250 caracteres")
            Else
                .ErrorProvider1.SetError(.txtResponsable, Nothing)
            End If

            ' The lookups hold ids. In this late-bound comparison an unselected lookup (Nothing)
            ' also compares equal to 0, so it fails the same way a 0 would.
            If frm.lookComponente.EditValue = 0 Then
                .ErrorProvider1.SetError(frm.lookComponente, "Por favor  seleccione el componente al que pertenece esta deficiencia")
                validar = False
            Else
                .ErrorProvider1.SetError(frm.lookComponente, Nothing)
            End If

            If frm.lookPrincipio.EditValue = 0 Then
                .ErrorProvider1.SetError(frm.lookPrincipio, "Por favor  seleccione el principio al que pertenece esta deficiencia")
                validar = False
            Else
                .ErrorProvider1.SetError(frm.lookPrincipio, Nothing)
            End If

            If .lookInteres.EditValue = 0 Then
                .ErrorProvider1.SetError(.lookInteres, "Por favor ingrese seleccione el punto de interes al que pertenece esta deficiencia")
                validar = False
            Else
                .ErrorProvider1.SetError(frm.lookInteres, Nothing)
            End If

            If .cbDeficiencia.SelectedIndex = -1 Then
                .ErrorProvider1.SetError(frm.cbDeficiencia, "Por favor ingrese seleccione una opción en el campo 'Es una deficiencia de control interno grave'")
                validar = False
            Else
                .ErrorProvider1.SetError(frm.cbDeficiencia, Nothing)
            End If

            ' Both conditions are true exactly when the description is empty.
            If frm.txtDescripcion.Text = "" And frm.txtDescripcion.Text.Length = 0 Then
                .ErrorProvider1.SetError(frm.txtDescripcion, "Por favor ingrese la descripción en el campo indicado")
                validar = False

            Else
                .ErrorProvider1.SetError(frm.txtDescripcion, Nothing)

            End If

            If .txtConsideracion.Text = "" Then
                .ErrorProvider1.SetError(.txtConsideracion, "Por favor ingrese la consideracion acerca de la gravedad en el campo indicado")

                validar = False

            Else
                .ErrorProvider1.SetError(.txtConsideracion, Nothing)

            End If

            If frm.txtMedidas.Text = "" Then
                .ErrorProvider1.SetError(.txtMedidas, "Por favor ingrese las medidas correctivas en el campo indicado")
                validar = False

            Else
                .ErrorProvider1.SetError(.txtMedidas, Nothing)

            End If

            If .dtFecha.Text = "" Then
                .ErrorProvider1.SetError(.dtFecha, "Por favor ingrese la fecha en el campo indicado")
                validar = False

            Else
                .ErrorProvider1.SetError(.dtFecha, Nothing)

            End If

        End With

        Return validar
    End Function

    ''' <summary>
    ''' PopulateColumns creates a column for each field of the bound table, and the first of those
    ''' columns is then hidden from the dropdown. The id stays available as the ValueMember.
    ''' </summary>
    Public Sub ComboComponente()


        Dim conjunto As DataSet = consulta.verComponente()

        Try

            With frm.lookComponente
                .Properties.DataSource = conjunto.Tables(0)
                .Properties.DisplayMember = conjunto.Tables(0).Columns("Componente").ToString
                .Properties.ValueMember = conjunto.Tables(0).Columns("id").ToString
                .Properties.PopulateColumns()
                .Properties.Columns(0).Visible = False
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Principles are filtered by the chosen component's id. An unselected component converts to 0
    ''' when assigned to the Integer. Both dependent lookups are enabled from here.
    ''' </summary>
    Public Sub ComboPrincipio()

        Dim conjunto As DataSet
        Dim idComponente As Integer = frm.lookComponente.EditValue
        consulta.idComponente = idComponente
        conjunto = consulta.verPrincipio

        With frm.lookPrincipio
            .Enabled = True
            .Properties.DataSource = conjunto.Tables(0)
            .Properties.DisplayMember = conjunto.Tables(0).Columns("Principio").ToString
            .Properties.ValueMember = conjunto.Tables(0).Columns("id").ToString
            .Properties.PopulateColumns()
            .Properties.Columns(0).Visible = False
        End With

        With frm.lookInteres
            .Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Points of interest are filtered by the chosen principle's id, passed as a String.
    ''' </summary>
    Public Sub ComboPuntoInteres()
        Dim conjunto As DataSet
        Dim idPrincipio As String = frm.lookPrincipio.EditValue
        consulta.idPrincipio = idPrincipio
        conjunto = consulta.verPuntoInteres

        With frm.lookInteres
            .Properties.DataSource = conjunto.Tables(0)
            .Properties.DisplayMember = conjunto.Tables(0).Columns("Punto de Interés").ToString
            .Properties.ValueMember = conjunto.Tables(0).Columns("id").ToString
            .Properties.PopulateColumns()
            .Properties.Columns(0).Visible = False
        End With

    End Sub

    ''' <summary>
    ''' Clears the dependent selections so they cannot keep values that belong to a previously
    ''' chosen component.
    ''' </summary>
    Public Sub ComboRefresca()
        With frm
            .lookInteres.EditValue = Nothing
            .lookPrincipio.EditValue = Nothing
        End With
    End Sub

    ''' <summary>
    ''' The new number is one above the current maximum, so numbering continues after the highest
    ''' existing value.
    ''' </summary>
    Private Sub correlativo()
        consulta.correlativo = dato.numeromaximo + 1
        frm.txtDeficiencia.Text = consulta.correlativo

    End Sub

    ''' <summary>
    ''' A count of 1 means the deficiency just saved is the first one for that point. That makes
    ''' registration happen once per point, and later additions see a count above 1 and skip it.
    ''' </summary>
    Public Sub registrarPuntoParaEvaluacion()
        Dim idPunto = Me.frm.lookInteres.EditValue
        Dim punto As PuntoInteres = New PuntoInteres(idPunto)
        Dim cantidadDeficiencias = punto.countDeficiencias()

        If cantidadDeficiencias = 1 Then
            punto.registrarPuntoInteresEnEvaluacion()
        End If

    End Sub

End Class
