<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCPSZ
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtZL As System.Windows.Forms.TextBox
    Friend WithEvents gbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents txtMC As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents lblPY As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents cboStop As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtHH As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBarCode As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtZP As System.Windows.Forms.TextBox
    Friend WithEvents grbPhoto_add As System.Windows.Forms.GroupBox
    Friend WithEvents ptbGR_add As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents btnLL_add As System.Windows.Forms.Button
    Friend WithEvents btnClear_add As System.Windows.Forms.Button
    Friend WithEvents opdLL As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents trvLB As System.Windows.Forms.TreeView
    Friend WithEvents ctmLB As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmTJLB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZLB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmReturn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboCPLB As System.Windows.Forms.ComboBox
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.opdLL = New OpenFileDialog
        Me.tsbAdd = New ToolStripButton With {.Text = "新增"}
        Me.tsbEdit = New ToolStripButton With {.Text = "修改"}
        Me.tsbDel = New ToolStripButton With {.Text = "删除"}
        Me.tsbRefresh = New ToolStripButton With {.Text = "刷新"}
        Me.tsbClose = New ToolStripButton With {.Text = "关闭"}
        Me.ToolStrip1 = New ToolStrip
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.tsbAdd, Me.tsbEdit, Me.tsbDel, Me.tsbRefresh, Me.tsbClose})
        Me.tsmTJLB = New ToolStripMenuItem With {.Text = "添加类别"}
        Me.tsmZLB = New ToolStripMenuItem With {.Text = "子类别"}
        Me.tsmReturn = New ToolStripMenuItem With {.Text = "返回"}
        Me.ToolStripMenuItem1 = New ToolStripSeparator
        Me.tsmEdit = New ToolStripMenuItem With {.Text = "修改"}
        Me.tsmDel = New ToolStripMenuItem With {.Text = "删除"}
        Me.tsmClose = New ToolStripMenuItem With {.Text = "关闭"}
        Me.ctmLB = New ContextMenuStrip(Me.components)
        Me.ctmLB.Items.AddRange(New ToolStripItem() {Me.tsmTJLB, Me.tsmZLB, Me.tsmReturn, Me.ToolStripMenuItem1, Me.tsmEdit, Me.tsmDel, Me.tsmClose})
        Me.trvLB = New TreeView With {.Dock = DockStyle.Fill, .ContextMenuStrip = Me.ctmLB}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.gbInfo = New GroupBox With {.Dock = DockStyle.Bottom, .Height = 220}
        Me.lblID = New Label With {.Text = "编码", .Location = New Point(10, 28), .AutoSize = True}
        Me.txtBM = New TextBox With {.Location = New Point(55, 25), .Size = New Size(130, 21)}
        Me.lblName = New Label With {.Text = "名称", .Location = New Point(195, 28), .AutoSize = True}
        Me.txtMC = New TextBox With {.Location = New Point(240, 25), .Size = New Size(130, 21)}
        Me.lblPY = New Label With {.Text = "拼音", .Location = New Point(380, 28), .AutoSize = True}
        Me.txtPY = New TextBox With {.Location = New Point(425, 25), .Size = New Size(130, 21)}
        Me.Label8 = New Label With {.Text = "类别", .Location = New Point(10, 58), .AutoSize = True}
        Me.cboCPLB = New ComboBox With {.Location = New Point(55, 55), .Size = New Size(130, 21)}
        Me.Label3 = New Label With {.Text = "货号", .Location = New Point(195, 58), .AutoSize = True}
        Me.txtHH = New TextBox With {.Location = New Point(240, 55), .Size = New Size(130, 21)}
        Me.Label4 = New Label With {.Text = "条码", .Location = New Point(380, 58), .AutoSize = True}
        Me.txtBarCode = New TextBox With {.Location = New Point(425, 55), .Size = New Size(130, 21)}
        Me.Label1 = New Label With {.Text = "重量", .Location = New Point(10, 88), .AutoSize = True}
        Me.txtZL = New TextBox With {.Location = New Point(55, 85), .Size = New Size(130, 21)}
        Me.Label5 = New Label With {.Text = "数量", .Location = New Point(195, 88), .AutoSize = True}
        Me.txtSL = New TextBox With {.Location = New Point(240, 85), .Size = New Size(130, 21)}
        Me.Label2 = New Label With {.Text = "停用", .Location = New Point(380, 88), .AutoSize = True}
        Me.cboStop = New ComboBox With {.Location = New Point(425, 85), .Size = New Size(130, 21)}
        Me.cboStop.Items.AddRange({"是", "否"})
        Me.Label6 = New Label With {.Text = "照片", .Location = New Point(10, 118), .AutoSize = True}
        Me.txtZP = New TextBox With {.Location = New Point(55, 115), .Size = New Size(500, 21)}
        Me.Label7 = New Label With {.Text = "备注", .Location = New Point(10, 148), .AutoSize = True}
        Me.txtBZ = New TextBox With {.Location = New Point(55, 145), .Size = New Size(500, 21)}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(390, 180)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(480, 180)}
        Me.grbPhoto_add = New GroupBox With {.Text = "照片", .Location = New Point(570, 15), .Size = New Size(170, 195)}
        Me.ptbGR_add = New PictureBox With {.Dock = DockStyle.Fill}
        Me.btnLL_add = New Button With {.Text = "浏览", .Location = New Point(5, 5), .Size = New Size(70, 23)}
        Me.btnClear_add = New Button With {.Text = "清除", .Location = New Point(85, 5), .Size = New Size(70, 23)}
        Me.Panel4 = New Panel With {.Dock = DockStyle.Bottom, .Height = 33}
        Me.Panel4.Controls.AddRange(New Control() {Me.btnLL_add, Me.btnClear_add})
        Me.grbPhoto_add.Controls.AddRange(New Control() {Me.ptbGR_add, Me.Panel4})
        Me.gbInfo.Controls.AddRange(New Control() {Me.lblID, Me.txtBM, Me.lblName, Me.txtMC, Me.lblPY, Me.txtPY, Me.Label8, Me.cboCPLB, Me.Label3, Me.txtHH, Me.Label4, Me.txtBarCode, Me.Label1, Me.txtZL, Me.Label5, Me.txtSL, Me.Label2, Me.cboStop, Me.Label6, Me.txtZP, Me.Label7, Me.txtBZ, Me.btnSave, Me.btnClose, Me.grbPhoto_add})
        Me.SplitContainer1 = New SplitContainer With {.Dock = DockStyle.Fill}
        Me.SplitContainer1.Panel1.Controls.Add(Me.trvLB)
        Me.SplitContainer1.Panel2.Controls.AddRange(New Control() {Me.dgvInfo, Me.gbInfo})
        Me.Controls.AddRange(New Control() {Me.SplitContainer1, Me.ToolStrip1})
        Me.ClientSize = New Size(960, 600)
        Me.Text = "产品设置"
    End Sub
End Class
