<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJGMX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMC As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents gbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtPY As System.Windows.Forms.TextBox
    Friend WithEvents lblPY As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents txtJG As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboLB As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtGS As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbPaste As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvTemp As System.Windows.Forms.DataGridView
    Friend WithEvents txtWJH As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmsInfo As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboCategory As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.tsbAdd = New ToolStripButton With {.Text = "新增"}
        Me.tsbEdit = New ToolStripButton With {.Text = "修改"}
        Me.tsbDel = New ToolStripButton With {.Text = "删除"}
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.tsbPaste = New ToolStripButton With {.Text = "粘贴"}
        Me.tsbSave = New ToolStripButton With {.Text = "保存"}
        Me.ToolStripSeparator2 = New ToolStripSeparator
        Me.ToolStripLabel2 = New ToolStripLabel With {.Text = "类别"}
        Me.cboCategory = New ToolStripComboBox
        Me.ToolStripSeparator3 = New ToolStripSeparator
        Me.tsbClose = New ToolStripButton With {.Text = "关闭"}
        Me.ToolStrip1 = New ToolStrip
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.tsbAdd, Me.tsbEdit, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbPaste, Me.tsbSave, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.cboCategory, Me.ToolStripSeparator3, Me.tsbClose})
        Me.tsmPY = New ToolStripMenuItem With {.Text = "拼音"}
        Me.ToolStripMenuItem1 = New ToolStripSeparator
        Me.tsmClose = New ToolStripMenuItem With {.Text = "关闭"}
        Me.cmsInfo = New ContextMenuStrip(Me.components)
        Me.cmsInfo.Items.AddRange(New ToolStripItem() {Me.tsmPY, Me.ToolStripMenuItem1, Me.tsmClose})
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill, .ContextMenuStrip = Me.cmsInfo}
        Me.dgvTemp = New DataGridView With {.Visible = False}
        Me.gbInfo = New GroupBox With {.Dock = DockStyle.Bottom, .Height = 110}
        Me.lblID = New Label With {.Text = "编码", .Location = New Point(10, 23), .AutoSize = True}
        Me.txtBM = New TextBox With {.Location = New Point(60, 20), .Size = New Size(120, 21)}
        Me.lblName = New Label With {.Text = "名称", .Location = New Point(195, 23), .AutoSize = True}
        Me.txtMC = New TextBox With {.Location = New Point(245, 20), .Size = New Size(160, 21)}
        Me.lblPY = New Label With {.Text = "拼音", .Location = New Point(420, 23), .AutoSize = True}
        Me.txtPY = New TextBox With {.Location = New Point(470, 20), .Size = New Size(120, 21)}
        Me.Label1 = New Label With {.Text = "类别", .Location = New Point(10, 51), .AutoSize = True}
        Me.cboLB = New ComboBox With {.Location = New Point(60, 48), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "工价", .Location = New Point(195, 51), .AutoSize = True}
        Me.txtJG = New TextBox With {.Location = New Point(245, 48), .Size = New Size(70, 21)}
        Me.Label3 = New Label With {.Text = "元", .Location = New Point(320, 51), .AutoSize = True}
        Me.Label4 = New Label With {.Text = "工时", .Location = New Point(420, 51), .AutoSize = True}
        Me.txtGS = New TextBox With {.Location = New Point(470, 48), .Size = New Size(70, 21)}
        Me.Label5 = New Label With {.Text = "秒", .Location = New Point(545, 51), .AutoSize = True}
        Me.Label6 = New Label With {.Text = "文件号", .Location = New Point(10, 79), .AutoSize = True}
        Me.txtWJH = New TextBox With {.Location = New Point(60, 76), .Size = New Size(345, 21)}
        Me.Label7 = New Label With {.Text = "双击行修改", .Location = New Point(420, 79), .AutoSize = True}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(610, 18)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(610, 74)}
        Me.gbInfo.Controls.AddRange(New Control() {Me.lblID, Me.txtBM, Me.lblName, Me.txtMC, Me.lblPY, Me.txtPY, Me.Label1, Me.cboLB, Me.Label2, Me.txtJG, Me.Label3, Me.Label4, Me.txtGS, Me.Label5, Me.Label6, Me.txtWJH, Me.Label7, Me.btnSave, Me.btnClose})
        Me.StatusStrip1 = New StatusStrip
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.dgvTemp, Me.gbInfo, Me.ToolStrip1, Me.StatusStrip1})
        Me.ClientSize = New Size(720, 500)
        Me.Text = "工价明细"
    End Sub
End Class
