<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSJZD
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtZDMC As System.Windows.Forms.TextBox
    Friend WithEvents cmsZD As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 添加ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 删除ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvLB As System.Windows.Forms.DataGridView
    Friend WithEvents cboRYLB As System.Windows.Forms.ComboBox
    Friend WithEvents cboGZB As System.Windows.Forms.ComboBox
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmsZDLB As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmAdd_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave_lb As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tslClose_lb As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tsbAdd = New ToolStripButton With {.Text = "添加"}
        Me.tsbDel = New ToolStripButton With {.Text = "删除"}
        Me.tsbSave = New ToolStripButton With {.Text = "保存"}
        Me.tsbClose = New ToolStripButton With {.Text = "关闭"}
        Me.Tools = New ToolStrip
        Me.Tools.Items.AddRange(New ToolStripItem() {Me.tsbAdd, Me.tsbDel, Me.tsbSave, Me.tsbClose})
        Me.tsmAdd_lb = New ToolStripMenuItem With {.Text = "添加"}
        Me.tsmDel_lb = New ToolStripMenuItem With {.Text = "删除"}
        Me.tsmSave_lb = New ToolStripMenuItem With {.Text = "保存"}
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.tslClose_lb = New ToolStripMenuItem With {.Text = "关闭"}
        Me.cmsZDLB = New ContextMenuStrip(Me.components)
        Me.cmsZDLB.Items.AddRange(New ToolStripItem() {Me.tsmAdd_lb, Me.tsmDel_lb, Me.tsmSave_lb, Me.ToolStripSeparator1, Me.tslClose_lb})
        Me.添加ToolStripMenuItem = New ToolStripMenuItem With {.Text = "添加"}
        Me.删除ToolStripMenuItem = New ToolStripMenuItem With {.Text = "删除"}
        Me.保存ToolStripMenuItem = New ToolStripMenuItem With {.Text = "保存"}
        Me.ToolStripMenuItem1 = New ToolStripSeparator
        Me.退出ToolStripMenuItem = New ToolStripMenuItem With {.Text = "退出"}
        Me.cmsZD = New ContextMenuStrip(Me.components)
        Me.cmsZD.Items.AddRange(New ToolStripItem() {Me.添加ToolStripMenuItem, Me.删除ToolStripMenuItem, Me.保存ToolStripMenuItem, Me.ToolStripMenuItem1, Me.退出ToolStripMenuItem})
        Me.Panel2 = New Panel With {.Dock = DockStyle.Top, .Height = 40}
        Me.lblTitle = New Label With {.Text = "数据字典", .Location = New Point(12, 12), .AutoSize = True}
        Me.txtZDMC = New TextBox With {.Location = New Point(120, 9), .Size = New Size(200, 21)}
        Me.Panel2.Controls.AddRange(New Control() {Me.lblTitle, Me.txtZDMC})
        Me.dgvLB = New DataGridView With {.Dock = DockStyle.Fill, .ContextMenuStrip = Me.cmsZDLB}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill, .ContextMenuStrip = Me.cmsZD}
        Me.cboRYLB = New ComboBox With {.Location = New Point(10, 10), .Visible = False}
        Me.cboGZB = New ComboBox With {.Location = New Point(10, 40), .Visible = False}
        Me.cboLX = New ComboBox With {.Location = New Point(10, 70), .Visible = False}
        Me.dgvTemp = New DataGridView With {.Location = New Point(10, 100), .Size = New Size(200, 100), .Visible = False}
        Me.SplitContainer1 = New SplitContainer With {.Dock = DockStyle.Fill}
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvLB)
        Me.SplitContainer1.Panel2.Controls.AddRange(New Control() {Me.dgvInfo, Me.cboRYLB, Me.cboGZB, Me.cboLX, Me.dgvTemp})
        Me.Controls.AddRange(New Control() {Me.SplitContainer1, Me.Panel2, Me.Tools})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "数据字典"
    End Sub
End Class
