<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdminDeficiencias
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
        Me.components = New System.ComponentModel.Container()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.cbbComponente = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbbPrincipio = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbbInteres = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbbGrave = New System.Windows.Forms.ComboBox()
        Me.btnLimpiar = New DevExpress.XtraEditors.SimpleButton()
        Me.grdDeficiencia = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cbbComponente)
        Me.LayoutControl1.Controls.Add(Me.cbbPrincipio)
        Me.LayoutControl1.Controls.Add(Me.cbbInteres)
        Me.LayoutControl1.Controls.Add(Me.cbbGrave)
        Me.LayoutControl1.Controls.Add(Me.btnLimpiar)
        Me.LayoutControl1.Controls.Add(Me.grdDeficiencia)
        Me.LayoutControl1.Controls.Add(Me.btnAgregar)
        Me.LayoutControl1.Controls.Add(Me.btnVer)
        Me.LayoutControl1.Controls.Add(Me.btnEliminar)
        Me.LayoutControl1.Controls.Add(Me.btnSalir)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(980, 542)
        '
        'Controles
        '
        Me.cbbComponente.Location = New System.Drawing.Point(107, 12)
        Me.cbbComponente.Name = "cbbComponente"
        Me.cbbComponente.Size = New System.Drawing.Size(231, 20)
        Me.cbbPrincipio.Location = New System.Drawing.Point(407, 12)
        Me.cbbPrincipio.Name = "cbbPrincipio"
        Me.cbbPrincipio.Size = New System.Drawing.Size(261, 20)
        Me.cbbInteres.Location = New System.Drawing.Point(772, 12)
        Me.cbbInteres.Name = "cbbInteres"
        Me.cbbInteres.Size = New System.Drawing.Size(196, 20)
        Me.cbbGrave.Location = New System.Drawing.Point(107, 36)
        Me.cbbGrave.Name = "cbbGrave"
        Me.cbbGrave.Size = New System.Drawing.Size(101, 22)
        Me.btnLimpiar.Location = New System.Drawing.Point(212, 36)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(136, 22)
        Me.btnLimpiar.Text = "Limpiar filtro"
        Me.grdDeficiencia.Location = New System.Drawing.Point(12, 62)
        Me.grdDeficiencia.MainView = Me.GridView1
        Me.grdDeficiencia.Name = "grdDeficiencia"
        Me.grdDeficiencia.Size = New System.Drawing.Size(956, 426)
        Me.grdDeficiencia.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.GridControl = Me.grdDeficiencia
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.btnAgregar.Location = New System.Drawing.Point(12, 492)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(116, 38)
        Me.btnAgregar.Text = "Agregar"
        Me.btnVer.Location = New System.Drawing.Point(132, 492)
        Me.btnVer.Name = "btnVer"
        Me.btnVer.Size = New System.Drawing.Size(116, 38)
        Me.btnVer.Text = "Ver"
        Me.btnEliminar.Location = New System.Drawing.Point(252, 492)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(116, 38)
        Me.btnEliminar.Text = "Eliminar"
        Me.btnSalir.Location = New System.Drawing.Point(872, 492)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(96, 38)
        Me.btnSalir.Text = "Salir"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem2, Me.LayoutControlItem10})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(980, 542)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Elementos del diseño
        '
        Me.LayoutControlItem1.Control = Me.cbbComponente
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(330, 24)
        Me.LayoutControlItem1.Text = "Componente:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(90, 13)
        Me.LayoutControlItem2.Control = Me.cbbPrincipio
        Me.LayoutControlItem2.Location = New System.Drawing.Point(330, 0)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(330, 24)
        Me.LayoutControlItem2.Text = "Principio:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(60, 13)
        Me.LayoutControlItem3.Control = Me.cbbInteres
        Me.LayoutControlItem3.Location = New System.Drawing.Point(660, 0)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(300, 24)
        Me.LayoutControlItem3.Text = "Punto de interés:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(95, 13)
        Me.LayoutControlItem4.Control = Me.cbbGrave
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(200, 26)
        Me.LayoutControlItem4.Text = "Es grave:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(90, 13)
        Me.LayoutControlItem5.Control = Me.btnLimpiar
        Me.LayoutControlItem5.Location = New System.Drawing.Point(200, 24)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(140, 26)
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(340, 24)
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(620, 26)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.Control = Me.grdDeficiencia
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(960, 430)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        Me.LayoutControlItem7.Control = Me.btnAgregar
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 480)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        Me.LayoutControlItem8.Control = Me.btnVer
        Me.LayoutControlItem8.Location = New System.Drawing.Point(120, 480)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        Me.LayoutControlItem9.Control = Me.btnEliminar
        Me.LayoutControlItem9.Location = New System.Drawing.Point(240, 480)
        Me.LayoutControlItem9.Size = New System.Drawing.Size(120, 42)
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(360, 480)
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(500, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.Control = Me.btnSalir
        Me.LayoutControlItem10.Location = New System.Drawing.Point(860, 480)
        Me.LayoutControlItem10.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'frmAdminDeficiencias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 542)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmAdminDeficiencias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registro de Deficiencias de Control Interno"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents cbbComponente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbbPrincipio As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbbInteres As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cbbGrave As System.Windows.Forms.ComboBox
    Friend WithEvents btnLimpiar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdDeficiencia As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
End Class
