<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEvaluacionGeneral
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvaluacionGeneral))
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.lblInstitucion = New DevExpress.XtraEditors.LabelControl()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.cbOperaciones = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbInformacion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbCumplimiento = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPresente1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFuncion1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtexplica1 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPresente2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFuncion2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtexplica2 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPresente3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFuncion3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtexplica3 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPresente4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFuncion4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtexplica4 = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPresente5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFuncion5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtexplica5 = New DevExpress.XtraEditors.MemoEdit()
        Me.cbFunciona = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbEfectivo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbFuncionamiento = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtMadurez = New DevExpress.XtraEditors.TextEdit()
        Me.lblMensajeCriterioUsuario1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMensajeCriterioUsuario2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFundamento = New DevExpress.XtraEditors.MemoEdit()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lblInstitucion)
        Me.LayoutControl1.Controls.Add(Me.btnBuscar)
        Me.LayoutControl1.Controls.Add(Me.cbOperaciones)
        Me.LayoutControl1.Controls.Add(Me.cbInformacion)
        Me.LayoutControl1.Controls.Add(Me.cbCumplimiento)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl2)
        Me.LayoutControl1.Controls.Add(Me.LabelControl3)
        Me.LayoutControl1.Controls.Add(Me.LabelControl4)
        Me.LayoutControl1.Controls.Add(Me.txtPresente1)
        Me.LayoutControl1.Controls.Add(Me.txtFuncion1)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez1)
        Me.LayoutControl1.Controls.Add(Me.txtexplica1)
        Me.LayoutControl1.Controls.Add(Me.txtPresente2)
        Me.LayoutControl1.Controls.Add(Me.txtFuncion2)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez2)
        Me.LayoutControl1.Controls.Add(Me.txtexplica2)
        Me.LayoutControl1.Controls.Add(Me.txtPresente3)
        Me.LayoutControl1.Controls.Add(Me.txtFuncion3)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez3)
        Me.LayoutControl1.Controls.Add(Me.txtexplica3)
        Me.LayoutControl1.Controls.Add(Me.txtPresente4)
        Me.LayoutControl1.Controls.Add(Me.txtFuncion4)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez4)
        Me.LayoutControl1.Controls.Add(Me.txtexplica4)
        Me.LayoutControl1.Controls.Add(Me.txtPresente5)
        Me.LayoutControl1.Controls.Add(Me.txtFuncion5)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez5)
        Me.LayoutControl1.Controls.Add(Me.txtexplica5)
        Me.LayoutControl1.Controls.Add(Me.cbFunciona)
        Me.LayoutControl1.Controls.Add(Me.cbEfectivo)
        Me.LayoutControl1.Controls.Add(Me.cbFuncionamiento)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez)
        Me.LayoutControl1.Controls.Add(Me.lblMensajeCriterioUsuario1)
        Me.LayoutControl1.Controls.Add(Me.lblMensajeCriterioUsuario2)
        Me.LayoutControl1.Controls.Add(Me.txtFundamento)
        Me.LayoutControl1.Controls.Add(Me.btnGuardar)
        Me.LayoutControl1.Controls.Add(Me.btnSalir)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(980, 600)
        '
        'Controles
        '
        Me.lblInstitucion.Location = New System.Drawing.Point(207, 12)
        Me.lblInstitucion.Name = "lblInstitucion"
        Me.lblInstitucion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInstitucion.Size = New System.Drawing.Size(601, 22)
        Me.lblInstitucion.Text = ""
        Me.btnBuscar.Location = New System.Drawing.Point(812, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(156, 22)
        Me.btnBuscar.Text = "Buscar institución..."
        Me.cbOperaciones.Location = New System.Drawing.Point(167, 38)
        Me.cbOperaciones.Name = "cbOperaciones"
        Me.cbOperaciones.Properties.Items.AddRange(New Object() {"SI", "NO"})
        Me.cbOperaciones.Size = New System.Drawing.Size(161, 20)
        Me.cbInformacion.Location = New System.Drawing.Point(487, 38)
        Me.cbInformacion.Name = "cbInformacion"
        Me.cbInformacion.Properties.Items.AddRange(New Object() {"SI", "NO"})
        Me.cbInformacion.Size = New System.Drawing.Size(161, 20)
        Me.cbCumplimiento.Location = New System.Drawing.Point(807, 38)
        Me.cbCumplimiento.Name = "cbCumplimiento"
        Me.cbCumplimiento.Properties.Items.AddRange(New Object() {"SI", "NO"})
        Me.cbCumplimiento.Size = New System.Drawing.Size(161, 20)
        Me.LabelControl1.Location = New System.Drawing.Point(262, 62)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl1.Text = "Presente"
        Me.LabelControl2.Location = New System.Drawing.Point(372, 62)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl2.Text = "Funcionando"
        Me.LabelControl3.Location = New System.Drawing.Point(482, 62)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Size = New System.Drawing.Size(126, 18)
        Me.LabelControl3.Text = "Nivel de madurez"
        Me.LabelControl4.Location = New System.Drawing.Point(612, 62)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Size = New System.Drawing.Size(356, 18)
        Me.LabelControl4.Text = "Explicación de la conclusión"
        Me.txtPresente1.Location = New System.Drawing.Point(250, 84)
        Me.txtPresente1.Name = "txtPresente1"
        Me.txtPresente1.Properties.ReadOnly = True
        Me.txtPresente1.Size = New System.Drawing.Size(118, 40)
        Me.txtFuncion1.Location = New System.Drawing.Point(372, 84)
        Me.txtFuncion1.Name = "txtFuncion1"
        Me.txtFuncion1.Properties.ReadOnly = True
        Me.txtFuncion1.Size = New System.Drawing.Size(106, 40)
        Me.txtMadurez1.Location = New System.Drawing.Point(482, 84)
        Me.txtMadurez1.Name = "txtMadurez1"
        Me.txtMadurez1.Properties.ReadOnly = True
        Me.txtMadurez1.Size = New System.Drawing.Size(126, 40)
        Me.txtexplica1.Location = New System.Drawing.Point(612, 84)
        Me.txtexplica1.Name = "txtexplica1"
        Me.txtexplica1.Properties.ReadOnly = True
        Me.txtexplica1.Size = New System.Drawing.Size(356, 40)
        Me.txtPresente2.Location = New System.Drawing.Point(250, 128)
        Me.txtPresente2.Name = "txtPresente2"
        Me.txtPresente2.Properties.ReadOnly = True
        Me.txtPresente2.Size = New System.Drawing.Size(118, 40)
        Me.txtFuncion2.Location = New System.Drawing.Point(372, 128)
        Me.txtFuncion2.Name = "txtFuncion2"
        Me.txtFuncion2.Properties.ReadOnly = True
        Me.txtFuncion2.Size = New System.Drawing.Size(106, 40)
        Me.txtMadurez2.Location = New System.Drawing.Point(482, 128)
        Me.txtMadurez2.Name = "txtMadurez2"
        Me.txtMadurez2.Properties.ReadOnly = True
        Me.txtMadurez2.Size = New System.Drawing.Size(126, 40)
        Me.txtexplica2.Location = New System.Drawing.Point(612, 128)
        Me.txtexplica2.Name = "txtexplica2"
        Me.txtexplica2.Properties.ReadOnly = True
        Me.txtexplica2.Size = New System.Drawing.Size(356, 40)
        Me.txtPresente3.Location = New System.Drawing.Point(250, 172)
        Me.txtPresente3.Name = "txtPresente3"
        Me.txtPresente3.Properties.ReadOnly = True
        Me.txtPresente3.Size = New System.Drawing.Size(118, 40)
        Me.txtFuncion3.Location = New System.Drawing.Point(372, 172)
        Me.txtFuncion3.Name = "txtFuncion3"
        Me.txtFuncion3.Properties.ReadOnly = True
        Me.txtFuncion3.Size = New System.Drawing.Size(106, 40)
        Me.txtMadurez3.Location = New System.Drawing.Point(482, 172)
        Me.txtMadurez3.Name = "txtMadurez3"
        Me.txtMadurez3.Properties.ReadOnly = True
        Me.txtMadurez3.Size = New System.Drawing.Size(126, 40)
        Me.txtexplica3.Location = New System.Drawing.Point(612, 172)
        Me.txtexplica3.Name = "txtexplica3"
        Me.txtexplica3.Properties.ReadOnly = True
        Me.txtexplica3.Size = New System.Drawing.Size(356, 40)
        Me.txtPresente4.Location = New System.Drawing.Point(250, 216)
        Me.txtPresente4.Name = "txtPresente4"
        Me.txtPresente4.Properties.ReadOnly = True
        Me.txtPresente4.Size = New System.Drawing.Size(118, 40)
        Me.txtFuncion4.Location = New System.Drawing.Point(372, 216)
        Me.txtFuncion4.Name = "txtFuncion4"
        Me.txtFuncion4.Properties.ReadOnly = True
        Me.txtFuncion4.Size = New System.Drawing.Size(106, 40)
        Me.txtMadurez4.Location = New System.Drawing.Point(482, 216)
        Me.txtMadurez4.Name = "txtMadurez4"
        Me.txtMadurez4.Properties.ReadOnly = True
        Me.txtMadurez4.Size = New System.Drawing.Size(126, 40)
        Me.txtexplica4.Location = New System.Drawing.Point(612, 216)
        Me.txtexplica4.Name = "txtexplica4"
        Me.txtexplica4.Properties.ReadOnly = True
        Me.txtexplica4.Size = New System.Drawing.Size(356, 40)
        Me.txtPresente5.Location = New System.Drawing.Point(250, 260)
        Me.txtPresente5.Name = "txtPresente5"
        Me.txtPresente5.Properties.ReadOnly = True
        Me.txtPresente5.Size = New System.Drawing.Size(118, 40)
        Me.txtFuncion5.Location = New System.Drawing.Point(372, 260)
        Me.txtFuncion5.Name = "txtFuncion5"
        Me.txtFuncion5.Properties.ReadOnly = True
        Me.txtFuncion5.Size = New System.Drawing.Size(106, 40)
        Me.txtMadurez5.Location = New System.Drawing.Point(482, 260)
        Me.txtMadurez5.Name = "txtMadurez5"
        Me.txtMadurez5.Properties.ReadOnly = True
        Me.txtMadurez5.Size = New System.Drawing.Size(126, 40)
        Me.txtexplica5.Location = New System.Drawing.Point(612, 260)
        Me.txtexplica5.Name = "txtexplica5"
        Me.txtexplica5.Properties.ReadOnly = True
        Me.txtexplica5.Size = New System.Drawing.Size(356, 40)
        Me.cbFunciona.Location = New System.Drawing.Point(327, 308)
        Me.cbFunciona.Name = "cbFunciona"
        Me.cbFunciona.Properties.Items.AddRange(New Object() {"SI", "NO"})
        Me.cbFunciona.Size = New System.Drawing.Size(161, 20)
        Me.cbEfectivo.Location = New System.Drawing.Point(807, 308)
        Me.cbEfectivo.Name = "cbEfectivo"
        Me.cbEfectivo.Properties.Items.AddRange(New Object() {"SI", "NO"})
        Me.cbEfectivo.Size = New System.Drawing.Size(161, 20)
        Me.cbFuncionamiento.Location = New System.Drawing.Point(327, 332)
        Me.cbFuncionamiento.Name = "cbFuncionamiento"
        Me.cbFuncionamiento.Properties.Items.AddRange(New Object() {"NO", "Bajo", "Medio", "Alto"})
        Me.cbFuncionamiento.Size = New System.Drawing.Size(161, 20)
        Me.txtMadurez.Location = New System.Drawing.Point(807, 332)
        Me.txtMadurez.Name = "txtMadurez"
        Me.txtMadurez.Properties.ReadOnly = True
        Me.txtMadurez.Size = New System.Drawing.Size(161, 20)
        Me.lblMensajeCriterioUsuario1.Location = New System.Drawing.Point(12, 356)
        Me.lblMensajeCriterioUsuario1.Name = "lblMensajeCriterioUsuario1"
        Me.lblMensajeCriterioUsuario1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMensajeCriterioUsuario1.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMensajeCriterioUsuario1.Size = New System.Drawing.Size(956, 18)
        Me.lblMensajeCriterioUsuario1.Text = ""
        Me.lblMensajeCriterioUsuario2.Location = New System.Drawing.Point(12, 378)
        Me.lblMensajeCriterioUsuario2.Name = "lblMensajeCriterioUsuario2"
        Me.lblMensajeCriterioUsuario2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMensajeCriterioUsuario2.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblMensajeCriterioUsuario2.Size = New System.Drawing.Size(956, 18)
        Me.lblMensajeCriterioUsuario2.Text = ""
        Me.txtFundamento.Location = New System.Drawing.Point(207, 400)
        Me.txtFundamento.Name = "txtFundamento"
        Me.txtFundamento.Size = New System.Drawing.Size(761, 146)
        Me.btnGuardar.Location = New System.Drawing.Point(772, 550)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(96, 38)
        Me.btnGuardar.Text = "Guardar"
        Me.btnSalir.Location = New System.Drawing.Point(872, 550)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(96, 38)
        Me.btnSalir.Text = "Salir"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem22, Me.LayoutControlItem23, Me.LayoutControlItem24, Me.LayoutControlItem25, Me.LayoutControlItem26, Me.LayoutControlItem27, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.LayoutControlItem30, Me.LayoutControlItem31, Me.LayoutControlItem32, Me.LayoutControlItem33, Me.LayoutControlItem34, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.EmptySpaceItem1, Me.LayoutControlItem37, Me.LayoutControlItem38})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(980, 600)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Elementos del diseño
        '
        Me.LayoutControlItem1.Control = Me.lblInstitucion
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(800, 26)
        Me.LayoutControlItem1.Text = "Institución evaluada:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(190, 13)
        Me.LayoutControlItem2.Control = Me.btnBuscar
        Me.LayoutControlItem2.Location = New System.Drawing.Point(800, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(160, 26)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        Me.LayoutControlItem3.Control = Me.cbOperaciones
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(320, 24)
        Me.LayoutControlItem3.Text = "Objetivo de operaciones:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(150, 13)
        Me.LayoutControlItem4.Control = Me.cbInformacion
        Me.LayoutControlItem4.Location = New System.Drawing.Point(320, 26)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(320, 24)
        Me.LayoutControlItem4.Text = "Objetivo de información:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(150, 13)
        Me.LayoutControlItem5.Control = Me.cbCumplimiento
        Me.LayoutControlItem5.Location = New System.Drawing.Point(640, 26)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(320, 24)
        Me.LayoutControlItem5.Text = "Objetivo de cumplimiento:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(150, 13)
        Me.LayoutControlItem6.Control = Me.LabelControl1
        Me.LayoutControlItem6.Location = New System.Drawing.Point(250, 50)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(110, 22)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        Me.LayoutControlItem7.Control = Me.LabelControl2
        Me.LayoutControlItem7.Location = New System.Drawing.Point(360, 50)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(110, 22)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        Me.LayoutControlItem8.Control = Me.LabelControl3
        Me.LayoutControlItem8.Location = New System.Drawing.Point(470, 50)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(130, 22)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        Me.LayoutControlItem9.Control = Me.LabelControl4
        Me.LayoutControlItem9.Location = New System.Drawing.Point(600, 50)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(360, 22)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlItem10.Control = Me.txtPresente1
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem10.Text = "1. Entorno de Control:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem11.Control = Me.txtFuncion1
        Me.LayoutControlItem11.Location = New System.Drawing.Point(360, 72)
        Me.LayoutControlItem11.Size = New System.Drawing.Size(110, 44)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        Me.LayoutControlItem12.Control = Me.txtMadurez1
        Me.LayoutControlItem12.Location = New System.Drawing.Point(470, 72)
        Me.LayoutControlItem12.Size = New System.Drawing.Size(130, 44)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        Me.LayoutControlItem13.Control = Me.txtexplica1
        Me.LayoutControlItem13.Location = New System.Drawing.Point(600, 72)
        Me.LayoutControlItem13.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        Me.LayoutControlItem14.Control = Me.txtPresente2
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 116)
        Me.LayoutControlItem14.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem14.Text = "2. Evaluación de Riesgos:"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem15.Control = Me.txtFuncion2
        Me.LayoutControlItem15.Location = New System.Drawing.Point(360, 116)
        Me.LayoutControlItem15.Size = New System.Drawing.Size(110, 44)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        Me.LayoutControlItem16.Control = Me.txtMadurez2
        Me.LayoutControlItem16.Location = New System.Drawing.Point(470, 116)
        Me.LayoutControlItem16.Size = New System.Drawing.Size(130, 44)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        Me.LayoutControlItem17.Control = Me.txtexplica2
        Me.LayoutControlItem17.Location = New System.Drawing.Point(600, 116)
        Me.LayoutControlItem17.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        Me.LayoutControlItem18.Control = Me.txtPresente3
        Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 160)
        Me.LayoutControlItem18.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem18.Text = "3. Actividades de Control:"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem19.Control = Me.txtFuncion3
        Me.LayoutControlItem19.Location = New System.Drawing.Point(360, 160)
        Me.LayoutControlItem19.Size = New System.Drawing.Size(110, 44)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        Me.LayoutControlItem20.Control = Me.txtMadurez3
        Me.LayoutControlItem20.Location = New System.Drawing.Point(470, 160)
        Me.LayoutControlItem20.Size = New System.Drawing.Size(130, 44)
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextVisible = False
        Me.LayoutControlItem21.Control = Me.txtexplica3
        Me.LayoutControlItem21.Location = New System.Drawing.Point(600, 160)
        Me.LayoutControlItem21.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextVisible = False
        Me.LayoutControlItem22.Control = Me.txtPresente4
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 204)
        Me.LayoutControlItem22.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem22.Text = "4. Información y Comunicación:"
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem23.Control = Me.txtFuncion4
        Me.LayoutControlItem23.Location = New System.Drawing.Point(360, 204)
        Me.LayoutControlItem23.Size = New System.Drawing.Size(110, 44)
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextVisible = False
        Me.LayoutControlItem24.Control = Me.txtMadurez4
        Me.LayoutControlItem24.Location = New System.Drawing.Point(470, 204)
        Me.LayoutControlItem24.Size = New System.Drawing.Size(130, 44)
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem24.TextVisible = False
        Me.LayoutControlItem25.Control = Me.txtexplica4
        Me.LayoutControlItem25.Location = New System.Drawing.Point(600, 204)
        Me.LayoutControlItem25.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextVisible = False
        Me.LayoutControlItem26.Control = Me.txtPresente5
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 248)
        Me.LayoutControlItem26.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem26.Text = "5. Actividades de Supervisión:"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(233, 13)
        Me.LayoutControlItem27.Control = Me.txtFuncion5
        Me.LayoutControlItem27.Location = New System.Drawing.Point(360, 248)
        Me.LayoutControlItem27.Size = New System.Drawing.Size(110, 44)
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextVisible = False
        Me.LayoutControlItem28.Control = Me.txtMadurez5
        Me.LayoutControlItem28.Location = New System.Drawing.Point(470, 248)
        Me.LayoutControlItem28.Size = New System.Drawing.Size(130, 44)
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        Me.LayoutControlItem29.Control = Me.txtexplica5
        Me.LayoutControlItem29.Location = New System.Drawing.Point(600, 248)
        Me.LayoutControlItem29.Size = New System.Drawing.Size(360, 44)
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        Me.LayoutControlItem30.Control = Me.cbFunciona
        Me.LayoutControlItem30.Location = New System.Drawing.Point(0, 296)
        Me.LayoutControlItem30.Size = New System.Drawing.Size(480, 24)
        Me.LayoutControlItem30.Text = "¿Los componentes funcionan juntos de manera integrada?"
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(310, 13)
        Me.LayoutControlItem31.Control = Me.cbEfectivo
        Me.LayoutControlItem31.Location = New System.Drawing.Point(480, 296)
        Me.LayoutControlItem31.Size = New System.Drawing.Size(480, 24)
        Me.LayoutControlItem31.Text = "¿El sistema de control interno es efectivo?"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(310, 13)
        Me.LayoutControlItem32.Control = Me.cbFuncionamiento
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 320)
        Me.LayoutControlItem32.Size = New System.Drawing.Size(480, 24)
        Me.LayoutControlItem32.Text = "Funcionamiento del sistema de control interno:"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(310, 13)
        Me.LayoutControlItem33.Control = Me.txtMadurez
        Me.LayoutControlItem33.Location = New System.Drawing.Point(480, 320)
        Me.LayoutControlItem33.Size = New System.Drawing.Size(480, 24)
        Me.LayoutControlItem33.Text = "Nivel de madurez del sistema de control interno:"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(310, 13)
        Me.LayoutControlItem34.Control = Me.lblMensajeCriterioUsuario1
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 344)
        Me.LayoutControlItem34.Size = New System.Drawing.Size(960, 22)
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextVisible = False
        Me.LayoutControlItem35.Control = Me.lblMensajeCriterioUsuario2
        Me.LayoutControlItem35.Location = New System.Drawing.Point(0, 366)
        Me.LayoutControlItem35.Size = New System.Drawing.Size(960, 22)
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextVisible = False
        Me.LayoutControlItem36.Control = Me.txtFundamento
        Me.LayoutControlItem36.Location = New System.Drawing.Point(0, 388)
        Me.LayoutControlItem36.Size = New System.Drawing.Size(960, 150)
        Me.LayoutControlItem36.Text = "Fundamentos de la conclusión:"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(190, 13)
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 538)
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(760, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.Control = Me.btnGuardar
        Me.LayoutControlItem37.Location = New System.Drawing.Point(760, 538)
        Me.LayoutControlItem37.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        Me.LayoutControlItem38.Control = Me.btnSalir
        Me.LayoutControlItem38.Location = New System.Drawing.Point(860, 538)
        Me.LayoutControlItem38.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmEvaluacionGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEvaluacionGeneral"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Evaluación General del Sistema de Control Interno"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblInstitucion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbOperaciones As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbInformacion As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbCumplimiento As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPresente1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFuncion1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtexplica1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPresente2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFuncion2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtexplica2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPresente3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFuncion3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtexplica3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPresente4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFuncion4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtexplica4 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPresente5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFuncion5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtexplica5 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cbFunciona As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbEfectivo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbFuncionamiento As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtMadurez As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMensajeCriterioUsuario1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMensajeCriterioUsuario2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFundamento As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
