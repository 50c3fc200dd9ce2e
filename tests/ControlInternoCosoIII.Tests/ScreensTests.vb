''' <summary>
''' The rules of the evaluation screens, run through their controllers on the real forms: the
''' combos are chosen and the buttons pressed as a user does.
''' </summary>
Public Class ScreensTests
    Inherits TestBase

    ''' <summary>
    ''' The given level is stored with SI and ALTO as the answers whatever the level, so only
    ''' nivelMadurez changes between calls.
    ''' </summary>
    Private Sub EvaluaPunto(idPunto As Integer, nivel As String)
        Dim evaluacion As New EvaluacionPuntoInteres(idPunto) With {.nivelMadurez = nivel, .presente = "SI",
            .funcionamiento = "ALTO", .resumenControles = "Controles", .referencias = "Normas"}
        evaluacion.guardar()
    End Sub

    <Fact>
    Public Sub ElNivelDeUnPuntoSaleDePresenteYFuncionamientoYSeGuardaYSeCarga()
        Dim f As New frmEvaluacionPuntoInteres(1)
        f.Show()
        ' NO forces functioning to NO and locks it.
        f.cmbPresente.SelectedItem = "NO"
        Assert.Equal("NO", f.cmbFuncionamiento.SelectedItem)
        Assert.True(f.cmbFuncionamiento.Properties.ReadOnly)
        Assert.Equal("INEXISTENTE", f.lblNivelMadurez.Text)
        ' SI with MEDIO gives INTERMEDIO. Saving disposes the form and stores that level.
        f.cmbPresente.SelectedItem = "SI"
        f.cmbFuncionamiento.SelectedItem = "MEDIO"
        Assert.Equal("INTERMEDIO", f.lblNivelMadurez.Text)
        f.txtresumen.Text = "Controles de l'área"
        f.txtReferencia.Text = "Ley 10.336"
        f.btnGuardar.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("INTERMEDIO", Consulta("SELECT NivelMadurez FROM EvaluacionPuntoInteres WHERE idPuntoInteres = 1").Rows(0)(0))
        ' Opened again, the point shows both answers it was saved with.
        Dim otra As New frmEvaluacionPuntoInteres(1)
        otra.Show()
        Assert.Equal("SI", otra.cmbPresente.SelectedItem)
        Assert.Equal("MEDIO", otra.cmbFuncionamiento.SelectedItem)
        Assert.Equal("Controles de l'área", otra.txtresumen.Text)
        ' A point whose evaluation row has no answers (NULL columns) opens with its name.
        Consulta("INSERT INTO EvaluacionPuntoInteres (idPuntoInteres) VALUES (2)")
        Dim sinRespuestas As New frmEvaluacionPuntoInteres(2)
        sinRespuestas.Show()
        Assert.Equal(Consulta("SELECT nombreCorto FROM PuntoInteres WHERE Id = 2").Rows(0)(0), sinRespuestas.lblPunto.Text)
    End Sub

    <Fact>
    Public Sub ElAvisoDelPrincipioSigueLosUmbralesDe25_35Y60PorCiento()
        ' Principle 5 has five points of interest.
        Dim puntos = Consulta("SELECT Id FROM PuntoInteres WHERE idPrincipio = 5 ORDER BY Id").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToList()
        ' All five points start AVANZADO, so with SI and ALTO the principle reads AVANZADO and no
        ' warning shows.
        puntos.ForEach(Sub(p) EvaluaPunto(p, "AVANZADO"))
        Dim f As New frmEvaluacionGeneralPrincipios(1)
        f.Show()
        f.lookPrincipio.EditValue = 5
        f.cmbPresente.SelectedItem = "SI"
        f.cmbFuncionamiento.SelectedItem = "ALTO"
        Assert.Equal("AVANZADO", f.txtMadurez.Text)
        ' aviso rewrites the five points' levels in the base, refreshes the form's grids, reruns
        ' verificarCriterioUsuario and returns the warning label's text.
        Dim aviso = Function(niveles As String()) As String
                        For i = 0 To 4
                            EvaluaPunto(puntos(i), niveles(i))
                        Next
                        f.controller.actualizarGrillas()
                        f.controller.verificarCriterioUsuario()
                        Return f.lblMensajeCriterioUsuario1.Text
                    End Function
        Assert.Equal("", aviso({"AVANZADO", "AVANZADO", "AVANZADO", "AVANZADO", "AVANZADO"}))
        ' INEXISTENTE points are left out of the count: 1 of 4 is 25 %.
        Assert.EndsWith("mayor a INEXISTENTE", aviso({"INEXISTENTE", "AVANZADO", "AVANZADO", "AVANZADO", "AVANZADO"}))
        ' Two INICIAL points out of five is 40%, past 35%, so the warning names INICIAL.
        Assert.EndsWith("mayor a INICIAL", aviso({"INICIAL", "INICIAL", "AVANZADO", "AVANZADO", "AVANZADO"}))
        ' 1 INICIAL is 20 % (under 35 %); with 2 INTERMEDIO it reaches 60 %.
        Assert.EndsWith("mayor a INTERMEDIO", aviso({"INICIAL", "INTERMEDIO", "INTERMEDIO", "AVANZADO", "AVANZADO"}))
    End Sub

    <Fact>
    Public Sub UnPrincipioInexistenteLimitaElNivelDelComponente()
        ' Principle 1 is INEXISTENTE and principles 2–5 are INTERMEDIO. SI with Medio gives the
        ' component INTERMEDIO, while the warning caps it at INEXISTENTE.
        For p = 1 To 5
            EvaluaPrincipio(1, p, If(p = 1, "INEXISTENTE", "INTERMEDIO"))
        Next
        Dim f As New frmEvaluacionGeneralComponentes(1)
        f.Show()
        f.cbPresente.SelectedItem = "SI"
        f.cbFuncion.SelectedItem = "Medio"
        Assert.Equal("INTERMEDIO", f.txtMadurez.Text)
        Assert.EndsWith("mayor a INEXISTENTE", f.lblMensajeCriterioUsuario1.Text)
        Assert.True(f.lblMensajeCriterioUsuario1.Visible)
        ' NO forces functioning to its first choice and locks it; the level drops and the warning goes.
        f.cbPresente.SelectedItem = "NO"
        Assert.Equal("NO", f.cbFuncion.SelectedItem)
        Assert.True(f.cbFuncion.Properties.ReadOnly)
        Assert.Equal("INEXISTENTE", f.txtMadurez.Text)
        Assert.Equal("", f.lblMensajeCriterioUsuario1.Text)
    End Sub

    <Fact>
    Public Sub SoloSePuedeEliminarUnPuntoDeInteresPropio()
        ' A point of the user's own is added under principle 1, then deletion is tried first on
        ' row 0 and then on that added point.
        Dim f As New frmMantenedorDeficiencias()
        f.Show()
        f.lookComponente.EditValue = 1
        f.lookPrincipio.EditValue = 1
        f.txtPunto.Text = "Punto propio"
        f.txtDescripcion.Text = "Definido por el auditor"
        f.btnAgregar.PerformClick()
        Dim filas = f.GridView1.RowCount
        ' The grid's first child control is cast to DataGridView so that setting CurrentCell
        ' selects the row btnEliminar acts on.
        Dim tabla = DirectCast(f.GridControl1.Controls(0), DataGridView)
        Respuesta = DialogResult.Yes
        ' A point of the framework (estado 0) is refused.
        tabla.CurrentCell = tabla.Rows(0).Cells(0)
        f.btnEliminar.PerformClick()
        Assert.Contains("Solo puede eliminar los creados por usted", Mensajes.Last())
        Assert.Equal(filas, f.GridView1.RowCount)
        ' The user's own point (estado 1) goes.
        Dim propio = Enumerable.Range(0, filas).First(Function(i) CInt(f.GridView1.GetRowCellValue(i, "estado")) = 1)
        tabla.CurrentCell = tabla.Rows(propio).Cells(0)
        f.btnEliminar.PerformClick()
        Assert.Equal(filas - 1, f.GridView1.RowCount)
        Assert.Equal(0, Consulta("SELECT * FROM PuntoInteres WHERE nombreCorto = 'Punto propio'").Rows.Count)
    End Sub

    <Fact>
    Public Sub UnPuntoConDeficienciasNoSeQuitaDeLaEvaluacionDelPrincipio()
        ' Points 6 and 7 of principle 2 are evaluated, and point 6 gets a deficiency. Removing
        ' both must refuse point 6 with a message and remove point 7.
        EvaluaPunto(6, "INICIAL")
        EvaluaPunto(7, "INICIAL")
        Deficiencia(1, 2, 6, "1")
        Dim f As New frmAdminEvaluacionesPuntosInteres(2)
        f.Show()
        Dim tabla = DirectCast(f.grillaEvaluaciones.Controls(0), DataGridView)
        For Each idPunto In {6, 7}
            ' Each point's row is found by Id in GridView1 and made current before
            ' btnQuitarEvaluacion is pressed.
            tabla.CurrentCell = tabla.Rows(Enumerable.Range(0, f.GridView1.RowCount).First(Function(i) CInt(f.GridView1.GetRowCellValue(i, "Id")) = idPunto)).Cells(0)
            f.btnQuitarEvaluacion.PerformClick()
        Next
        Assert.StartsWith("El punto de interés tiene asociado al menos una Deficiencia de Control", Mensajes(0))
        Assert.Equal("Se eliminó correctamente la evaluación del punto de interés seleccionado.", Mensajes(1))
        Dim quedan = Consulta("SELECT idPuntoInteres FROM EvaluacionPuntoInteres").Rows
        Assert.Equal(1, quedan.Count)
        Assert.Equal(6L, quedan(0)(0))
    End Sub

End Class
