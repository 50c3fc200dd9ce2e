<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddDeficiencias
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddDeficiencias))
    Me.components = New System.ComponentModel.Container()
    Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
    Me.btnDeficienciaRapida = New System.Windows.Forms.Button()
    Me.btnPuntoInteres = New DevExpress.XtraEditors.SimpleButton()
    Me.lookComponente = New DevExpress.XtraEditors.LookUpEdit()
    Me.lookInteres = New DevExpress.XtraEditors.LookUpEdit()
    Me.lookPrincipio = New DevExpress.XtraEditors.LookUpEdit()
    Me.lblGravedad = New System.Windows.Forms.Label()
    Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
    Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
    Me.txtResponsable = New System.Windows.Forms.TextBox()
    Me.dtFecha = New DevExpress.XtraEditors.DateEdit()
    Me.txtMedidas = New System.Windows.Forms.TextBox()
    Me.lblPlan = New System.Windows.Forms.Label()
    Me.txtConsideracion = New System.Windows.Forms.TextBox()
    Me.txtDescripcion = New System.Windows.Forms.TextBox()
    Me.lblDeficiencia = New System.Windows.Forms.Label()
    Me.txtDeficiencia = New DevExpress.XtraEditors.TextEdit()
    Me.cbDeficiencia = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
    Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
    Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
    CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.LayoutControl1.SuspendLayout()
    CType(Me.lookComponente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lookInteres.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.lookPrincipio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDeficiencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cbDeficiencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'LayoutControl1
    '
    Me.LayoutControl1.Controls.Add(Me.btnDeficienciaRapida)
    Me.LayoutControl1.Controls.Add(Me.btnPuntoInteres)
    Me.LayoutControl1.Controls.Add(Me.lookComponente)
    Me.LayoutControl1.Controls.Add(Me.lookInteres)
    Me.LayoutControl1.Controls.Add(Me.lookPrincipio)
    Me.LayoutControl1.Controls.Add(Me.lblGravedad)
    Me.LayoutControl1.Controls.Add(Me.btnCancelar)
    Me.LayoutControl1.Controls.Add(Me.btnAceptar)
    Me.LayoutControl1.Controls.Add(Me.txtResponsable)
    Me.LayoutControl1.Controls.Add(Me.dtFecha)
    Me.LayoutControl1.Controls.Add(Me.txtMedidas)
    Me.LayoutControl1.Controls.Add(Me.lblPlan)
    Me.LayoutControl1.Controls.Add(Me.txtConsideracion)
    Me.LayoutControl1.Controls.Add(Me.txtDescripcion)
    Me.LayoutControl1.Controls.Add(Me.lblDeficiencia)
    Me.LayoutControl1.Controls.Add(Me.txtDeficiencia)
    Me.LayoutControl1.Controls.Add(Me.cbDeficiencia)
    Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
    Me.LayoutControl1.Name = "LayoutControl1"
    Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1025, 175, 375, 512)
    Me.LayoutControl1.Root = Me.LayoutControlGroup1
    Me.LayoutControl1.Size = New System.Drawing.Size(887, 682)
    Me.LayoutControl1.TabIndex = 0
    Me.LayoutControl1.Text = "LayoutControl1"
    '
    'btnDeficienciaRapida
    '
    Me.btnDeficienciaRapida.Location = New System.Drawing.Point(436, 632)
    Me.btnDeficienciaRapida.Name = "btnDeficienciaRapida"
    Me.btnDeficienciaRapida.Size = New System.Drawing.Size(159, 38)
    Me.btnDeficienciaRapida.TabIndex = 30
    Me.btnDeficienciaRapida.Text = "Agregar deficiencia al azar (MODO DESARROLLO)"
    Me.btnDeficienciaRapida.UseVisualStyleBackColor = True
    Me.btnDeficienciaRapida.Visible = False
    '
    'btnPuntoInteres
    '
    Me.btnPuntoInteres.Image = CType(resources.GetObject("btnPuntoInteres.Image"), System.Drawing.Image)
    Me.btnPuntoInteres.Location = New System.Drawing.Point(577, 73)
    Me.btnPuntoInteres.Name = "btnPuntoInteres"
    Me.btnPuntoInteres.Size = New System.Drawing.Size(288, 38)
    Me.btnPuntoInteres.StyleController = Me.LayoutControl1
    Me.btnPuntoInteres.TabIndex = 29
    Me.btnPuntoInteres.Text = "Agregar nuevo Punto de Interés"
    Me.btnPuntoInteres.ToolTip = "Use esta opción para incorporar a la lista un nuevo Punto de Interes definido po" & _
    "r su propia institución. Este nuevo Punto deberá ser posteriormente evaluado den" & _
    "tro del Componente correspondiente"
    '
    'lookComponente
    '
    Me.lookComponente.Location = New System.Drawing.Point(100, 25)
    Me.lookComponente.Name = "lookComponente"
    Me.lookComponente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.lookComponente.Size = New System.Drawing.Size(473, 20)
    Me.lookComponente.StyleController = Me.LayoutControl1
    Me.lookComponente.TabIndex = 27
    '
    'lookInteres
    '
    Me.lookInteres.Enabled = False
    Me.lookInteres.Location = New System.Drawing.Point(100, 73)
    Me.lookInteres.Name = "lookInteres"
    Me.lookInteres.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.lookInteres.Size = New System.Drawing.Size(473, 20)
    Me.lookInteres.StyleController = Me.LayoutControl1
    Me.lookInteres.TabIndex = 25
    '
    'lookPrincipio
    '
    Me.lookPrincipio.Enabled = False
    Me.lookPrincipio.Location = New System.Drawing.Point(100, 49)
    Me.lookPrincipio.Name = "lookPrincipio"
    Me.lookPrincipio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.lookPrincipio.Size = New System.Drawing.Size(473, 20)
    Me.lookPrincipio.StyleController = Me.LayoutControl1
    Me.lookPrincipio.TabIndex = 24
    '
    'lblGravedad
    '
    Me.lblGravedad.Location = New System.Drawing.Point(12, 264)
    Me.lblGravedad.Name = "lblGravedad"
    Me.lblGravedad.Size = New System.Drawing.Size(851, 21)
    Me.lblGravedad.TabIndex = 22
    Me.lblGravedad.Text = "Consideraciones acerca de la gravedad: "
    '
    'btnCancelar
    '
    Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
    Me.btnCancelar.Location = New System.Drawing.Point(739, 632)
    Me.btnCancelar.Name = "btnCancelar"
    Me.btnCancelar.Size = New System.Drawing.Size(136, 38)
    Me.btnCancelar.StyleController = Me.LayoutControl1
    Me.btnCancelar.TabIndex = 20
    Me.btnCancelar.Text = "Salir"
    '
    'btnAceptar
    '
    Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
    Me.btnAceptar.Location = New System.Drawing.Point(599, 632)
    Me.btnAceptar.Name = "btnAceptar"
    Me.btnAceptar.Size = New System.Drawing.Size(136, 38)
    Me.btnAceptar.StyleController = Me.LayoutControl1
    Me.btnAceptar.TabIndex = 19
    Me.btnAceptar.Text = "Guardar"
    '
    'txtResponsable
    '
    Me.txtResponsable.Location = New System.Drawing.Point(12, 560)
    Me.txtResponsable.Multiline = True
    Me.txtResponsable.Name = "txtResponsable"
    Me.txtResponsable.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtResponsable.Size = New System.Drawing.Size(851, 68)
    Me.txtResponsable.TabIndex = 16
    '
    'dtFecha
    '
    Me.dtFecha.EditValue = Nothing
    Me.dtFecha.Location = New System.Drawing.Point(53, 518)
    Me.dtFecha.Name = "dtFecha"
    Me.dtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtFecha.Properties.Mask.BeepOnError = True
    Me.dtFecha.Size = New System.Drawing.Size(117, 20)
    Me.dtFecha.StyleController = Me.LayoutControl1
    Me.dtFecha.TabIndex = 15
    '
    'txtMedidas
    '
    Me.txtMedidas.Location = New System.Drawing.Point(12, 439)
    Me.txtMedidas.Multiline = True
    Me.txtMedidas.Name = "txtMedidas"
    Me.txtMedidas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtMedidas.Size = New System.Drawing.Size(851, 75)
    Me.txtMedidas.TabIndex = 14
    '
    'lblPlan
    '
    Me.lblPlan.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
    Me.lblPlan.ForeColor = System.Drawing.Color.Black
    Me.lblPlan.Location = New System.Drawing.Point(12, 391)
    Me.lblPlan.Name = "lblPlan"
    Me.lblPlan.Size = New System.Drawing.Size(851, 26)
    Me.lblPlan.TabIndex = 13
    Me.lblPlan.Text = "Plan de Acción"
    Me.lblPlan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtConsideracion
    '
    Me.txtConsideracion.Location = New System.Drawing.Point(12, 289)
    Me.txtConsideracion.Multiline = True
    Me.txtConsideracion.Name = "txtConsideracion"
    Me.txtConsideracion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtConsideracion.Size = New System.Drawing.Size(851, 74)
    Me.txtConsideracion.TabIndex = 12
    '
    'txtDescripcion
    '
    Me.txtDescripcion.Location = New System.Drawing.Point(12, 180)
    Me.txtDescripcion.Multiline = True
    Me.txtDescripcion.Name = "txtDescripcion"
    Me.txtDescripcion.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.txtDescripcion.Size = New System.Drawing.Size(851, 80)
    Me.txtDescripcion.TabIndex = 11
    '
    'lblDeficiencia
    '
    Me.lblDeficiencia.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold)
    Me.lblDeficiencia.Location = New System.Drawing.Point(12, 129)
    Me.lblDeficiencia.Name = "lblDeficiencia"
    Me.lblDeficiencia.Size = New System.Drawing.Size(863, 29)
    Me.lblDeficiencia.TabIndex = 10
    Me.lblDeficiencia.Text = "Nueva deficiencia de Control Interno"
    Me.lblDeficiencia.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'txtDeficiencia
    '
    Me.txtDeficiencia.Location = New System.Drawing.Point(382, 632)
    Me.txtDeficiencia.Name = "txtDeficiencia"
    Me.txtDeficiencia.Properties.Appearance.BackColor = System.Drawing.SystemColors.Menu
    Me.txtDeficiencia.Properties.Appearance.ForeColor = System.Drawing.Color.Black
    Me.txtDeficiencia.Properties.Appearance.Options.UseBackColor = True
    Me.txtDeficiencia.Properties.Appearance.Options.UseForeColor = True
    Me.txtDeficiencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.txtDeficiencia.Properties.ReadOnly = True
    Me.txtDeficiencia.Size = New System.Drawing.Size(50, 18)
    Me.txtDeficiencia.StyleController = Me.LayoutControl1
    Me.txtDeficiencia.TabIndex = 4
    Me.txtDeficiencia.TabStop = False
    '
    'cbDeficiencia
    '
    Me.cbDeficiencia.Location = New System.Drawing.Point(221, 367)
    Me.cbDeficiencia.Name = "cbDeficiencia"
    Me.cbDeficiencia.Properties.AutoHeight = False
    Me.cbDeficiencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbDeficiencia.Properties.Items.AddRange(New Object() {"SI", "NO"})
    Me.cbDeficiencia.Size = New System.Drawing.Size(80, 20)
    Me.cbDeficiencia.StyleController = Me.LayoutControl1
    Me.cbDeficiencia.TabIndex = 21
    '
    'LayoutControlGroup1
    '
    Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
    Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
    Me.LayoutControlGroup1.GroupBordersVisible = False
    Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem8, Me.EmptySpaceItem11, Me.LayoutControlItem6, Me.LayoutControlItem8, Me.LayoutControlItem10, Me.LayoutControlItem16, Me.LayoutControlItem15, Me.LayoutControlItem17, Me.LayoutControlItem9, Me.LayoutControlItem18, Me.LayoutControlItem11, Me.EmptySpaceItem3, Me.LayoutControlItem12, Me.LayoutControlItem20, Me.LayoutControlItem2, Me.LayoutControlItem4, Me.EmptySpaceItem5, Me.LayoutControlItem7, Me.EmptySpaceItem7, Me.LayoutControlItem3, Me.LayoutControlItem19, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.LayoutControlItem1, Me.EmptySpaceItem9, Me.EmptySpaceItem4})
    Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
    Me.LayoutControlGroup1.Name = "Root"
    Me.LayoutControlGroup1.Size = New System.Drawing.Size(887, 682)
    Me.LayoutControlGroup1.Text = "Root"
    Me.LayoutControlGroup1.TextVisible = False
    '
    'EmptySpaceItem8
    '
    Me.EmptySpaceItem8.AllowHotTrack = False
    Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
    Me.EmptySpaceItem8.Location = New System.Drawing.Point(0, 620)
    Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
    Me.EmptySpaceItem8.Size = New System.Drawing.Size(292, 42)
    Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
    Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
    '
    'EmptySpaceItem11
    '
    Me.EmptySpaceItem11.AllowHotTrack = False
    Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
    Me.EmptySpaceItem11.Location = New System.Drawing.Point(0, 0)
    Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
    Me.EmptySpaceItem11.Size = New System.Drawing.Size(867, 13)
    Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
    Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
    '
    'LayoutControlItem6
    '
    Me.LayoutControlItem6.Control = Me.txtDescripcion
    Me.LayoutControlItem6.CustomizationFormText = "Descripción: "
    Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 150)
    Me.LayoutControlItem6.Name = "LayoutControlItem6"
    Me.LayoutControlItem6.Size = New System.Drawing.Size(855, 102)
    Me.LayoutControlItem6.Text = "Descripción: "
    Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem6.TextLocation = DevExpress.Utils.Locations.Top
    Me.LayoutControlItem6.TextSize = New System.Drawing.Size(61, 13)
    Me.LayoutControlItem6.TextToControlDistance = 5
    '
    'LayoutControlItem8
    '
    Me.LayoutControlItem8.Control = Me.txtConsideracion
    Me.LayoutControlItem8.CustomizationFormText = " "
    Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 277)
    Me.LayoutControlItem8.Name = "LayoutControlItem8"
    Me.LayoutControlItem8.Size = New System.Drawing.Size(855, 78)
    Me.LayoutControlItem8.Text = " "
    Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem8.TextLocation = DevExpress.Utils.Locations.Left
    Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem8.TextToControlDistance = 0
    Me.LayoutControlItem8.TextVisible = False
    '
    'LayoutControlItem10
    '
    Me.LayoutControlItem10.Control = Me.txtMedidas
    Me.LayoutControlItem10.CustomizationFormText = "Medidas Correctivas:"
    Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 409)
    Me.LayoutControlItem10.MinSize = New System.Drawing.Size(105, 42)
    Me.LayoutControlItem10.Name = "LayoutControlItem10"
    Me.LayoutControlItem10.Size = New System.Drawing.Size(855, 97)
    Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem10.Text = "Medidas Correctivas:"
    Me.LayoutControlItem10.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem10.TextLocation = DevExpress.Utils.Locations.Top
    Me.LayoutControlItem10.TextSize = New System.Drawing.Size(101, 13)
    Me.LayoutControlItem10.TextToControlDistance = 5
    '
    'LayoutControlItem16
    '
    Me.LayoutControlItem16.Control = Me.btnCancelar
    Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
    Me.LayoutControlItem16.Location = New System.Drawing.Point(727, 620)
    Me.LayoutControlItem16.MaxSize = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem16.MinSize = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem16.Name = "LayoutControlItem16"
    Me.LayoutControlItem16.Size = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem16.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem16.Text = "LayoutControlItem16"
    Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem16.TextToControlDistance = 0
    Me.LayoutControlItem16.TextVisible = False
    '
    'LayoutControlItem15
    '
    Me.LayoutControlItem15.Control = Me.btnAceptar
    Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
    Me.LayoutControlItem15.Location = New System.Drawing.Point(587, 620)
    Me.LayoutControlItem15.MaxSize = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem15.MinSize = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem15.Name = "LayoutControlItem15"
    Me.LayoutControlItem15.Size = New System.Drawing.Size(140, 42)
    Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem15.Text = "LayoutControlItem15"
    Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem15.TextToControlDistance = 0
    Me.LayoutControlItem15.TextVisible = False
    '
    'LayoutControlItem17
    '
    Me.LayoutControlItem17.Control = Me.cbDeficiencia
    Me.LayoutControlItem17.CustomizationFormText = "Es una deficiencia de control interno grave"
    Me.LayoutControlItem17.Location = New System.Drawing.Point(0, 355)
    Me.LayoutControlItem17.MaxSize = New System.Drawing.Size(293, 24)
    Me.LayoutControlItem17.MinSize = New System.Drawing.Size(293, 24)
    Me.LayoutControlItem17.Name = "LayoutControlItem17"
    Me.LayoutControlItem17.Size = New System.Drawing.Size(293, 24)
    Me.LayoutControlItem17.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem17.Text = "Es una deficiencia de control interno grave"
    Me.LayoutControlItem17.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem17.TextSize = New System.Drawing.Size(204, 13)
    Me.LayoutControlItem17.TextToControlDistance = 5
    '
    'LayoutControlItem9
    '
    Me.LayoutControlItem9.Control = Me.lblPlan
    Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
    Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 379)
    Me.LayoutControlItem9.Name = "LayoutControlItem9"
    Me.LayoutControlItem9.Size = New System.Drawing.Size(855, 30)
    Me.LayoutControlItem9.Text = "LayoutControlItem9"
    Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem9.TextToControlDistance = 0
    Me.LayoutControlItem9.TextVisible = False
    '
    'LayoutControlItem18
    '
    Me.LayoutControlItem18.Control = Me.lblGravedad
    Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
    Me.LayoutControlItem18.Location = New System.Drawing.Point(0, 252)
    Me.LayoutControlItem18.Name = "LayoutControlItem18"
    Me.LayoutControlItem18.Size = New System.Drawing.Size(855, 25)
    Me.LayoutControlItem18.Text = "LayoutControlItem18"
    Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem18.TextToControlDistance = 0
    Me.LayoutControlItem18.TextVisible = False
    '
    'LayoutControlItem11
    '
    Me.LayoutControlItem11.Control = Me.dtFecha
    Me.LayoutControlItem11.CustomizationFormText = "Fecha: "
    Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 506)
    Me.LayoutControlItem11.Name = "LayoutControlItem11"
    Me.LayoutControlItem11.Size = New System.Drawing.Size(162, 24)
    Me.LayoutControlItem11.Text = "Fecha: "
    Me.LayoutControlItem11.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem11.TextSize = New System.Drawing.Size(36, 13)
    Me.LayoutControlItem11.TextToControlDistance = 5
    '
    'EmptySpaceItem3
    '
    Me.EmptySpaceItem3.AllowHotTrack = False
    Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
    Me.EmptySpaceItem3.Location = New System.Drawing.Point(162, 506)
    Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
    Me.EmptySpaceItem3.Size = New System.Drawing.Size(693, 24)
    Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
    Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
    '
    'LayoutControlItem12
    '
    Me.LayoutControlItem12.Control = Me.txtResponsable
    Me.LayoutControlItem12.CustomizationFormText = "Responsables: "
    Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 530)
    Me.LayoutControlItem12.Name = "LayoutControlItem12"
    Me.LayoutControlItem12.Size = New System.Drawing.Size(855, 90)
    Me.LayoutControlItem12.Text = "Responsables: "
    Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem12.TextLocation = DevExpress.Utils.Locations.Top
    Me.LayoutControlItem12.TextSize = New System.Drawing.Size(73, 13)
    Me.LayoutControlItem12.TextToControlDistance = 5
    '
    'LayoutControlItem20
    '
    Me.LayoutControlItem20.Control = Me.lookPrincipio
    Me.LayoutControlItem20.CustomizationFormText = "Principio:"
    Me.LayoutControlItem20.Location = New System.Drawing.Point(0, 37)
    Me.LayoutControlItem20.Name = "LayoutControlItem20"
    Me.LayoutControlItem20.Size = New System.Drawing.Size(565, 24)
    Me.LayoutControlItem20.Text = "Principio:"
    Me.LayoutControlItem20.TextSize = New System.Drawing.Size(85, 13)
    '
    'LayoutControlItem2
    '
    Me.LayoutControlItem2.Control = Me.lookInteres
    Me.LayoutControlItem2.CustomizationFormText = "Punto de Interés:"
    Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 61)
    Me.LayoutControlItem2.Name = "LayoutControlItem2"
    Me.LayoutControlItem2.Size = New System.Drawing.Size(565, 42)
    Me.LayoutControlItem2.Text = "Punto de Interés:"
    Me.LayoutControlItem2.TextSize = New System.Drawing.Size(85, 13)
    '
    'LayoutControlItem4
    '
    Me.LayoutControlItem4.Control = Me.lookComponente
    Me.LayoutControlItem4.CustomizationFormText = "Componente:"
    Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 13)
    Me.LayoutControlItem4.Name = "LayoutControlItem4"
    Me.LayoutControlItem4.Size = New System.Drawing.Size(565, 24)
    Me.LayoutControlItem4.Text = "Componente:"
    Me.LayoutControlItem4.TextSize = New System.Drawing.Size(85, 13)
    '
    'EmptySpaceItem5
    '
    Me.EmptySpaceItem5.AllowHotTrack = False
    Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
    Me.EmptySpaceItem5.Location = New System.Drawing.Point(855, 150)
    Me.EmptySpaceItem5.MaxSize = New System.Drawing.Size(12, 0)
    Me.EmptySpaceItem5.MinSize = New System.Drawing.Size(12, 10)
    Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
    Me.EmptySpaceItem5.Size = New System.Drawing.Size(12, 470)
    Me.EmptySpaceItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
    Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
    Me.EmptySpaceItem5.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
    '
    'LayoutControlItem7
    '
    Me.LayoutControlItem7.Control = Me.lblDeficiencia
    Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
    Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 117)
    Me.LayoutControlItem7.Name = "LayoutControlItem7"
    Me.LayoutControlItem7.Size = New System.Drawing.Size(867, 33)
    Me.LayoutControlItem7.Text = "LayoutControlItem7"
    Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem7.TextToControlDistance = 0
    Me.LayoutControlItem7.TextVisible = False
    '
    'EmptySpaceItem7
    '
    Me.EmptySpaceItem7.AllowHotTrack = False
    Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
    Me.EmptySpaceItem7.Location = New System.Drawing.Point(0, 103)
    Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
    Me.EmptySpaceItem7.Size = New System.Drawing.Size(867, 14)
    Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
    Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
    '
    'LayoutControlItem3
    '
    Me.LayoutControlItem3.Control = Me.btnDeficienciaRapida
    Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
    Me.LayoutControlItem3.Location = New System.Drawing.Point(424, 620)
    Me.LayoutControlItem3.Name = "LayoutControlItem3"
    Me.LayoutControlItem3.Size = New System.Drawing.Size(163, 42)
    Me.LayoutControlItem3.Text = "LayoutControlItem3"
    Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem3.TextToControlDistance = 0
    Me.LayoutControlItem3.TextVisible = False
    '
    'LayoutControlItem19
    '
    Me.LayoutControlItem19.Control = Me.btnPuntoInteres
    Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
    Me.LayoutControlItem19.Location = New System.Drawing.Point(565, 61)
    Me.LayoutControlItem19.MaxSize = New System.Drawing.Size(292, 42)
    Me.LayoutControlItem19.MinSize = New System.Drawing.Size(292, 42)
    Me.LayoutControlItem19.Name = "LayoutControlItem19"
    Me.LayoutControlItem19.Size = New System.Drawing.Size(292, 42)
    Me.LayoutControlItem19.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
    Me.LayoutControlItem19.Text = "LayoutControlItem19"
    Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
    Me.LayoutControlItem19.TextToControlDistance = 0
    Me.LayoutControlItem19.TextVisible = False
    '
    'EmptySpaceItem1
    '
    Me.EmptySpaceItem1.AllowHotTrack = False
    Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
    Me.EmptySpaceItem1.Location = New System.Drawing.Point(565, 13)
    Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
    Me.EmptySpaceItem1.Size = New System.Drawing.Size(302, 24)
    Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
    Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
    '
    'EmptySpaceItem2
    '
    Me.EmptySpaceItem2.AllowHotTrack = False
    Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
    Me.EmptySpaceItem2.Location = New System.Drawing.Point(565, 37)
    Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
    Me.EmptySpaceItem2.Size = New System.Drawing.Size(302, 24)
    Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
    Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
    '
    'LayoutControlItem1
    '
    Me.LayoutControlItem1.AppearanceItemCaption.ForeColor = System.Drawing.Color.Black
    Me.LayoutControlItem1.AppearanceItemCaption.Options.UseFont = True
    Me.LayoutControlItem1.AppearanceItemCaption.Options.UseForeColor = True
    Me.LayoutControlItem1.Control = Me.txtDeficiencia
    Me.LayoutControlItem1.CustomizationFormText = "N° Deficiencia: "
    Me.LayoutControlItem1.Location = New System.Drawing.Point(292, 620)
    Me.LayoutControlItem1.Name = "LayoutControlItem1"
    Me.LayoutControlItem1.Size = New System.Drawing.Size(132, 42)
    Me.LayoutControlItem1.Text = "N° Deficiencia: "
    Me.LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
    Me.LayoutControlItem1.TextSize = New System.Drawing.Size(73, 13)
    Me.LayoutControlItem1.TextToControlDistance = 5
    '
    'EmptySpaceItem9
    '
    Me.EmptySpaceItem9.AllowHotTrack = False
    Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
    Me.EmptySpaceItem9.Location = New System.Drawing.Point(293, 355)
    Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
    Me.EmptySpaceItem9.Size = New System.Drawing.Size(562, 24)
    Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
    Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
    '
    'EmptySpaceItem6
    '
    Me.EmptySpaceItem6.AllowHotTrack = False
    Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem5"
    Me.EmptySpaceItem6.Location = New System.Drawing.Point(854, 0)
    Me.EmptySpaceItem6.Name = "EmptySpaceItem5"
    Me.EmptySpaceItem6.Size = New System.Drawing.Size(10, 544)
    Me.EmptySpaceItem6.Text = "EmptySpaceItem5"
    Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
    '
    'ErrorProvider1
    '
    Me.ErrorProvider1.ContainerControl = Me
    '
    'EmptySpaceItem4
    '
    Me.EmptySpaceItem4.AllowHotTrack = False
    Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
    Me.EmptySpaceItem4.Location = New System.Drawing.Point(857, 61)
    Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
    Me.EmptySpaceItem4.Size = New System.Drawing.Size(10, 42)
    Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
    Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
    '
    'frmAddDeficiencias
    '
    Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
    Me.Appearance.Options.UseBackColor = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(887, 682)
    Me.Controls.Add(Me.LayoutControl1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.LookAndFeel.SkinName = "DevExpress Dark Style"
    Me.Name = "frmAddDeficiencias"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Agregar Deficiencia de Control Interno"
    CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.LayoutControl1.ResumeLayout(False)
    CType(Me.lookComponente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lookInteres.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.lookPrincipio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDeficiencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbDeficiencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
  Friend WithEvents txtDeficiencia As DevExpress.XtraEditors.TextEdit
  Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
  Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents lblDeficiencia As System.Windows.Forms.Label
  Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents txtConsideracion As System.Windows.Forms.TextBox
  Friend WithEvents txtDescripcion As System.Windows.Forms.TextBox
  Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents dtFecha As DevExpress.XtraEditors.DateEdit
  Friend WithEvents txtMedidas As System.Windows.Forms.TextBox
  Friend WithEvents lblPlan As System.Windows.Forms.Label
  Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents txtResponsable As System.Windows.Forms.TextBox
  Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
  Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents lblGravedad As System.Windows.Forms.Label
  Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents lookInteres As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents lookPrincipio As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents lookComponente As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents btnPuntoInteres As DevExpress.XtraEditors.SimpleButton
  Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents btnDeficienciaRapida As System.Windows.Forms.Button
  Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents cbDeficiencia As DevExpress.XtraEditors.ComboBoxEdit
  Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
  Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
  Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
End Class
