<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmCPCX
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

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnPrint1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCX As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTime = New Label With {.Text = "开始日期", .Location = New Point(10, 22), .AutoSize = True}
        Me.dtpBegin = New DateTimePicker With {.Location = New Point(70, 18), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "结束日期", .Location = New Point(200, 22), .AutoSize = True}
        Me.dtpEnd = New DateTimePicker With {.Location = New Point(260, 18), .Size = New Size(120, 21)}
        Me.btnCX = New Button With {.Text = "查询", .Location = New Point(390, 17)}
        Me.btnCopy = New Button With {.Text = "复制", .Location = New Point(470, 17)}
        Me.btnPrint = New Button With {.Text = "打印", .Location = New Point(550, 17)}
        Me.btnPrint1 = New Button With {.Text = "打印", .Location = New Point(630, 17)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(710, 17)}
        Me.Label3 = New Label With {.Text = "产品查询", .Location = New Point(800, 22), .AutoSize = True}
        Me.GroupBox1 = New GroupBox With {.Dock = DockStyle.Fill}
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblTime, Me.dtpBegin, Me.Label2, Me.dtpEnd, Me.btnCX, Me.btnCopy, Me.btnPrint, Me.btnPrint1, Me.btnQuit, Me.Label3})
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 52}
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel With {.Text = "进度"}
        Me.pgbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.pgbJD})
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.Panel1, Me.StatusStrip1})
        Me.ClientSize = New Size(880, 500)
        Me.Text = "产品查询"
    End Sub
End Class
