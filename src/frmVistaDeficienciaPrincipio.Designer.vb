<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVistaDeficienciaPrincipio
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
        Me.lblPrincipio = New DevExpress.XtraEditors.LabelControl()
        Me.lblCorrelativo = New DevExpress.XtraEditors.LabelControl()
        Me.lblesGrave = New DevExpress.XtraEditors.LabelControl()
        Me.memDescripcion = New DevExpress.XtraEditors.MemoEdit()
        Me.txtComentario = New DevExpress.XtraEditors.MemoEdit()
        Me.txtDeficiencia = New DevExpress.XtraEditors.MemoEdit()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.lblPrincipio)
        Me.LayoutControl1.Controls.Add(Me.lblCorrelativo)
        Me.LayoutControl1.Controls.Add(Me.lblesGrave)
        Me.LayoutControl1.Controls.Add(Me.memDescripcion)
        Me.LayoutControl1.Controls.Add(Me.txtComentario)
        Me.LayoutControl1.Controls.Add(Me.txtDeficiencia)
        Me.LayoutControl1.Controls.Add(Me.btnGuardar)
        Me.LayoutControl1.Controls.Add(Me.btnSalir)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(940, 336)
        '
        'Controles
        '
        Me.lblPrincipio.Location = New System.Drawing.Point(267, 12)
        Me.lblPrincipio.Name = "lblPrincipio"
        Me.lblPrincipio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrincipio.Size = New System.Drawing.Size(661, 18)
        Me.lblPrincipio.Text = ""
        Me.lblCorrelativo.Location = New System.Drawing.Point(267, 34)
        Me.lblCorrelativo.Name = "lblCorrelativo"
        Me.lblCorrelativo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCorrelativo.Size = New System.Drawing.Size(201, 18)
        Me.lblCorrelativo.Text = ""
        Me.lblesGrave.Location = New System.Drawing.Point(557, 34)
        Me.lblesGrave.Name = "lblesGrave"
        Me.lblesGrave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblesGrave.Size = New System.Drawing.Size(371, 18)
        Me.lblesGrave.Text = ""
        Me.memDescripcion.Location = New System.Drawing.Point(267, 56)
        Me.memDescripcion.Name = "memDescripcion"
        Me.memDescripcion.Properties.ReadOnly = True
        Me.memDescripcion.Size = New System.Drawing.Size(661, 66)
        Me.txtComentario.Location = New System.Drawing.Point(267, 126)
        Me.txtComentario.Name = "txtComentario"
        Me.txtComentario.Size = New System.Drawing.Size(661, 76)
        Me.txtDeficiencia.Location = New System.Drawing.Point(267, 206)
        Me.txtDeficiencia.Name = "txtDeficiencia"
        Me.txtDeficiencia.Size = New System.Drawing.Size(661, 76)
        Me.btnGuardar.Location = New System.Drawing.Point(732, 286)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(96, 38)
        Me.btnGuardar.Text = "Guardar"
        Me.btnSalir.Location = New System.Drawing.Point(832, 286)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(96, 38)
        Me.btnSalir.Text = "Salir"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem1, Me.LayoutControlItem7, Me.LayoutControlItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "Root"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(940, 336)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Elementos del diseño
        '
        Me.LayoutControlItem1.Control = Me.lblPrincipio
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Size = New System.Drawing.Size(920, 22)
        Me.LayoutControlItem1.Text = "Principio:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(250, 13)
        Me.LayoutControlItem2.Control = Me.lblCorrelativo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 22)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(460, 22)
        Me.LayoutControlItem2.Text = "N°:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(250, 13)
        Me.LayoutControlItem3.Control = Me.lblesGrave
        Me.LayoutControlItem3.Location = New System.Drawing.Point(460, 22)
        Me.LayoutControlItem3.Size = New System.Drawing.Size(460, 22)
        Me.LayoutControlItem3.Text = "Es grave:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(80, 13)
        Me.LayoutControlItem4.Control = Me.memDescripcion
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 44)
        Me.LayoutControlItem4.Size = New System.Drawing.Size(920, 70)
        Me.LayoutControlItem4.Text = "Descripción de la deficiencia:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(250, 13)
        Me.LayoutControlItem5.Control = Me.txtComentario
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 114)
        Me.LayoutControlItem5.Size = New System.Drawing.Size(920, 80)
        Me.LayoutControlItem5.Text = "Comentarios/Controles Compensatorios:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(250, 13)
        Me.LayoutControlItem6.Control = Me.txtDeficiencia
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 194)
        Me.LayoutControlItem6.Size = New System.Drawing.Size(920, 80)
        Me.LayoutControlItem6.Text = "Deficiencias relacionadas con otro principio:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(250, 13)
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 274)
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(720, 42)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.Control = Me.btnGuardar
        Me.LayoutControlItem7.Location = New System.Drawing.Point(720, 274)
        Me.LayoutControlItem7.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        Me.LayoutControlItem8.Control = Me.btnSalir
        Me.LayoutControlItem8.Location = New System.Drawing.Point(820, 274)
        Me.LayoutControlItem8.Size = New System.Drawing.Size(100, 42)
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'frmVistaDeficienciaPrincipio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(940, 336)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmVistaDeficienciaPrincipio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Deficiencia de Control Interno del Principio"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblPrincipio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCorrelativo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblesGrave As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memDescripcion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtComentario As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtDeficiencia As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
