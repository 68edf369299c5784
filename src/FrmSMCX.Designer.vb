<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSMCX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtDH As System.Windows.Forms.TextBox
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnPrint1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnZF As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents rdbDH As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRY As System.Windows.Forms.RadioButton
    Friend WithEvents dgvRY As System.Windows.Forms.DataGridView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New GroupBox With {.Dock = DockStyle.Top, .Height = 110}
        Me.lblTime = New Label With {.Text = "开始日期", .Location = New Point(12, 22), .AutoSize = True}
        Me.dtpBegin = New DateTimePicker With {.Location = New Point(75, 18), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "结束日期", .Location = New Point(210, 22), .AutoSize = True}
        Me.dtpEnd = New DateTimePicker With {.Location = New Point(273, 18), .Size = New Size(120, 21)}
        Me.rdbDH = New RadioButton With {.Text = "按单号", .Location = New Point(12, 46), .Size = New Size(70, 24), .Checked = True}
        Me.txtDH = New TextBox With {.Location = New Point(85, 48), .Size = New Size(150, 21)}
        Me.rdbRY = New RadioButton With {.Text = "按人员", .Location = New Point(250, 46), .Size = New Size(70, 24)}
        Me.btnFind = New Button With {.Text = "查询", .Location = New Point(12, 78)}
        Me.btnZF = New Button With {.Text = "作废", .Location = New Point(95, 78)}
        Me.btnCopy = New Button With {.Text = "复制", .Location = New Point(178, 78)}
        Me.btnPrint1 = New Button With {.Text = "打印", .Location = New Point(261, 78)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(344, 78)}
        Me.dgvRY = New DataGridView With {.Location = New Point(250, 70), .Size = New Size(250, 150), .Visible = False}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel With {.Text = "就绪"}
        Me.pgbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.pgbJD})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblTime, Me.dtpBegin, Me.Label2, Me.dtpEnd, Me.rdbDH, Me.txtDH, Me.rdbRY, Me.btnFind, Me.btnZF, Me.btnCopy, Me.btnPrint1, Me.btnQuit})
        Me.Controls.AddRange(New Control() {Me.dgvRY, Me.dgvInfo, Me.GroupBox1, Me.StatusStrip1})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "扫描查询"
    End Sub
End Class
