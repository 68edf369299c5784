<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGSCX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnHZCX As System.Windows.Forms.Button
    Friend WithEvents txtCP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents btnPrint1 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvCP As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New GroupBox With {.Dock = DockStyle.Top, .Height = 80}
        Me.lblTime = New Label With {.Text = "开始日期", .Location = New Point(12, 22), .AutoSize = True}
        Me.dtpBegin = New DateTimePicker With {.Location = New Point(75, 18), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "结束日期", .Location = New Point(210, 22), .AutoSize = True}
        Me.dtpEnd = New DateTimePicker With {.Location = New Point(273, 18), .Size = New Size(120, 21)}
        Me.Label1 = New Label With {.Text = "产品", .Location = New Point(410, 22), .AutoSize = True}
        Me.txtCP = New TextBox With {.Location = New Point(450, 18), .Size = New Size(150, 21)}
        Me.btnFind = New Button With {.Text = "查询", .Location = New Point(12, 48)}
        Me.btnHZCX = New Button With {.Text = "汇总查询", .Location = New Point(95, 48)}
        Me.btnCopy = New Button With {.Text = "复制", .Location = New Point(178, 48)}
        Me.btnPrint1 = New Button With {.Text = "打印", .Location = New Point(261, 48)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(344, 48)}
        Me.dgvCP = New DataGridView With {.Location = New Point(450, 40), .Size = New Size(250, 150), .Visible = False}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel With {.Text = "就绪"}
        Me.pgbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.pgbJD})
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblTime, Me.dtpBegin, Me.Label2, Me.dtpEnd, Me.Label1, Me.txtCP, Me.btnFind, Me.btnHZCX, Me.btnCopy, Me.btnPrint1, Me.btnQuit})
        Me.Controls.AddRange(New Control() {Me.dgvCP, Me.dgvInfo, Me.GroupBox1, Me.StatusStrip1})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "工时查询"
    End Sub
End Class
