<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetallePrincipioSeleccionado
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
        Me.txtPrincipio = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.MemoEdit()
        Me.txtPresente = New DevExpress.XtraEditors.TextEdit()
        Me.txtFunciona = New DevExpress.XtraEditors.TextEdit()
        Me.txtMadurez = New DevExpress.XtraEditors.TextEdit()
        Me.txtExplicacion = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtPrincipio)
        Me.LayoutControl1.Controls.Add(Me.txtDescripcion)
        Me.LayoutControl1.Controls.Add(Me.txtPresente)
        Me.LayoutControl1.Controls.Add(Me.txtFunciona)
        Me.LayoutControl1.Controls.Add(Me.txtMadurez)
        Me.LayoutControl1.Controls.Add(Me.txtExplicacion)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(940, 288)
        '
        'Controles
        '
        Me.txtPrincipio.Location = New System.Drawing.Point(187, 12)
        Me.txtPrincipio.Name = "txtPrincipio"
        Me.txtPrincipio.Properties.ReadOnly = True
        Me.txtPrincipio.Size = New System.Drawing.Size(741, 18)
        Me.txtDescripcion.Location = New System.Drawing.Point(187, 34)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.ReadOnly = True
        Me.txtDescripcion.Size = New System.Drawing.Size(741, 56)
        Me.txtPresente.Location = New System.Drawing.Point(187, 94)
        Me.txtPresente.Name = "txtPresente"
        Me.txtPresente.Properties.ReadOnly = True
        Me.txtPresente.Size = New System.Drawing.Size(281, 18)
        Me.txtFunciona.Location = New System.Drawing.Point(597, 94)
        Me.txtFunciona.Name = "txtFunciona"
        Me.txtFunciona.Properties.ReadOnly = True
        Me.txtFunciona.Size = New System.Drawing.Size(331, 18)
        Me.txtMadurez.Location = New System.Drawing.Point(187, 116)
        Me.txtMadurez.Name = "txtMadurez"
        Me.txtMadurez.Properties.ReadOnly = True
        Me.txtMadurez.Size = New System.Drawing.Size(281, 18)
        Me.txtExplicacion.Location = New System.Drawing.Point(187, 138)
        Me.txtExplicacion.Name = "txtExplicacion"
        Me.txtExplicacion.Properties.ReadOnly = True
        Me.txtExplicacion.Size = New System.Drawing.Size(741, 96)
        Me.SimpleButton1.Location = New System.Drawing.Point(832, 238)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(96, 38)
        Me.SimpleButton1.Text = "Cerrar"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem1, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem7})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(940, 288)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Elementos del diseño
        '
        Me.LayoutControlItem1.Control = Me.txtPrincipio
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(920, 22)
        Me.LayoutControlItem1.Text = "Principio:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(170, 13)
        Me.LayoutControlItem2.Control = Me.txtDescripcion
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(920, 60)
        Me.LayoutControlItem2.Text = "Descripción:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(170, 13)
        Me.LayoutControlItem3.Control = Me.txtPresente
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 82)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(460, 22)
        Me.LayoutControlItem3.Text = "Presente:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(170, 13)
        Me.LayoutControlItem4.Control = Me.txtFunciona
        Me.LayoutControlItem4.Location = New System.Drawing.Point(460, 82)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(460, 22)
        Me.LayoutControlItem4.Text = "Funcionando:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(120, 13)
        Me.LayoutControlItem5.Control = Me.txtMadurez
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 104)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(460, 22)
        Me.LayoutControlItem5.Text = "Nivel de madurez:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(170, 13)
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(460, 104)
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(460, 22)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.Control = Me.txtExplicacion
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 126)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(920, 100)
        Me.LayoutControlItem6.Text = "Explicación de la conclusión:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(170, 13)
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 226)
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(820, 42)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.Control = Me.SimpleButton1
        Me.LayoutControlItem7.Location = New System.Drawing.Point(820, 226)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'frmDetallePrincipioSeleccionado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 288)
        Me.Controls.Add(Me.LayoutControl1)
        Me.ControlBox = False
        Me.Name = "frmDetallePrincipioSeleccionado"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Detalle del Principio Evaluado"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtPrincipio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPresente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFunciona As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtMadurez As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtExplicacion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
End Class
