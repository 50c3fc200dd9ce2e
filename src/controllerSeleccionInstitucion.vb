''' <summary>
''' Drives the institution-selection form through three cascading combo boxes (ministry, service and
''' an optional sub-service) and writes the choice into the EvaluacionGeneral given to the
''' constructor. iniciaFormulario styles the form and loads the ministries from Institucion.
''' muestraServicios and muestraSubServicios then refill the lower boxes from the selection above,
''' matching by name against the lists cached in the ministerios and Servicios fields, so they
''' depend on the earlier loads having run. seleccionaInstitucion validates the choice and closes
''' the form, and cerrarExcel passes closing on to Institucion.cierraExcel.
''' </summary>
Public Class controllerSeleccionInstitucion
    Dim evaluacion As EvaluacionGeneral
    Dim institucionseleccion As Institucion
    Dim ministerios As List(Of Ministerio)
    Dim Servicios As List(Of Servicio)
    Dim subServicios As List(Of SubServicio)

    Private formularioValue As frmSeleccionInstitucion
    Public Property formulario As frmSeleccionInstitucion
        Get
            Return formularioValue
        End Get
        Set(value As frmSeleccionInstitucion)
            formularioValue = value
        End Set
    End Property

    Sub New(formularioSele As frmSeleccionInstitucion, evalua As EvaluacionGeneral)
        formulario = formularioSele
        evaluacion = evalua
        institucionseleccion = New Institucion
    End Sub

    Public Sub iniciaFormulario()
        ' The icon is read from frmEvaluacionGeneral's resources, so both forms show the same
        ' icon.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvaluacionGeneral))

        With formulario
            .FormBorderStyle = FormBorderStyle.FixedSingle
            .Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
            .StartPosition = FormStartPosition.CenterScreen
        End With

        muestraMinisterios()
    End Sub

    Sub muestraMinisterios()
        ' All three boxes are cleared so that no services or sub-services from an earlier ministry
        ' remain.
        formulario.cbMinisterio.Properties.Items.Clear()
        formulario.cbServicio.Properties.Items.Clear()
        formulario.cbSubServicio.Properties.Items.Clear()

        formulario.cbMinisterio.SelectedText = ""
        formulario.cbServicio.SelectedText = ""
        formulario.cbSubServicio.SelectedText = ""

        ministerios = institucionseleccion.ObtieneMinisterios()
        For Each ministerio As Ministerio In ministerios
            formulario.cbMinisterio.Properties.Items.Add(ministerio.nombreMinisterio)
        Next

    End Sub

    Sub muestraServicios()
        Try
            formulario.cbServicio.Properties.Items.Clear()
            formulario.cbSubServicio.Properties.Items.Clear()

            formulario.cbServicio.SelectedText = ""
            formulario.cbSubServicio.SelectedText = ""

            For Each ministerio As Ministerio In ministerios
                ' The selected item is compared by name, so only the services of the ministry
                ' whose name matches the selection are loaded.
                If ministerio.nombreMinisterio = formulario.cbMinisterio.SelectedItem Then

                    Servicios = institucionseleccion.obtieneServicios(ministerio.nombreMinisterio)
                    For Each servicio As Servicio In Servicios
                        formulario.cbServicio.Properties.Items.Add(servicio.nombreServicio)
                    Next
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Sub muestraSubServicios()
        ' Any exception is swallowed and leaves the sub-service box empty, for instance when
        ' Servicios was never loaded.
        Try
            formulario.cbSubServicio.Properties.Items.Clear()

            formulario.cbSubServicio.SelectedText = ""

            ' Both loops re-find the selected ministry and service by name; Servicios holds the
            ' list loaded by the last muestraServicios call.
            For Each ministerio As Ministerio In ministerios
                If ministerio.nombreMinisterio = formulario.cbMinisterio.SelectedItem Then

                    For Each servicio As Servicio In Servicios
                        If servicio.nombreServicio = formulario.cbServicio.SelectedItem Then

                            subServicios = institucionseleccion.obtieneSubServicios(servicio.nombreServicio)
                            For Each subservicio As SubServicio In subServicios
                                formulario.cbSubServicio.Properties.Items.Add(subservicio.nombreSubservicio)
                            Next

                        End If
                    Next
                End If
            Next

        Catch ex As Exception

        End Try

    End Sub

    Sub seleccionaInstitucion()
        ' Ministry and service are required and are checked in turn, each with its own message.
        ' The sub-service is optional and stored as an empty string when none is picked, and the
        ' form closes only once both required choices exist.
        If formulario.cbMinisterio.SelectedIndex = -1 Then
            MsgBox("Selecccione Ministerio", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Atención")
        Else
            If formulario.cbServicio.SelectedIndex = -1 Then
                MsgBox("Seleccione Servicio", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Atención")
            Else
                If formulario.cbSubServicio.SelectedIndex = -1 Then
                    evaluacion.ministerio = formulario.cbMinisterio.SelectedItem
                    evaluacion.servicio = formulario.cbServicio.SelectedItem
                    evaluacion.subServicio = ""

                Else
                    evaluacion.ministerio = formulario.cbMinisterio.SelectedItem
                    evaluacion.servicio = formulario.cbServicio.SelectedItem
                    evaluacion.subServicio = formulario.cbSubServicio.SelectedItem

                End If

                formulario.Close()
            End If
        End If
    End Sub

    Public Sub cerrarExcel()
        institucionseleccion.cierraExcel()
    End Sub

End Class
