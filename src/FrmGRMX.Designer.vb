<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGRMX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslSum As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents dgvRY As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPrint241 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnHBCX As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 110}
        Me.Label3 = New Label With {.Text = "工资单查询", .Location = New Point(12, 10), .AutoSize = True}
        Me.GroupBox1 = New GroupBox With {.Location = New Point(12, 30), .Size = New Size(770, 75)}
        Me.lblTime = New Label With {.Text = "开始日期", .Location = New Point(10, 20), .AutoSize = True}
        Me.dtpBegin = New DateTimePicker With {.Location = New Point(75, 17), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "结束日期", .Location = New Point(210, 20), .AutoSize = True}
        Me.dtpEnd = New DateTimePicker With {.Location = New Point(275, 17), .Size = New Size(120, 21)}
        Me.Label1 = New Label With {.Text = "人员", .Location = New Point(410, 20), .AutoSize = True}
        Me.txtRY = New TextBox With {.Location = New Point(450, 17), .Size = New Size(140, 21)}
        Me.btnFind = New Button With {.Text = "查询", .Location = New Point(10, 45)}
        Me.btnHBCX = New Button With {.Text = "合并查询", .Location = New Point(95, 45)}
        Me.btnCopy = New Button With {.Text = "复制", .Location = New Point(180, 45)}
        Me.btnPrint = New Button With {.Text = "打印", .Location = New Point(265, 45)}
        Me.btnPrint241 = New Button With {.Text = "打印241", .Location = New Point(350, 45)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(435, 45)}
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblTime, Me.dtpBegin, Me.Label2, Me.dtpEnd, Me.Label1, Me.txtRY, Me.btnFind, Me.btnHBCX, Me.btnCopy, Me.btnPrint, Me.btnPrint241, Me.btnQuit})
        Me.Panel1.Controls.AddRange(New Control() {Me.Label3, Me.GroupBox1})
        Me.dgvRY = New DataGridView With {.Location = New Point(462, 70), .Size = New Size(300, 200), .Visible = False}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel With {.Text = "合计"}
        Me.tslSum = New ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New ToolStripStatusLabel
        Me.pgbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.tslSum, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.pgbJD})
        Me.Controls.AddRange(New Control() {Me.dgvRY, Me.dgvInfo, Me.Panel1, Me.StatusStrip1})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "工资单查询"
    End Sub
End Class
