<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSMJJ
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

    Friend WithEvents txtRY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboBM As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDH As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents pgbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents cboRY_C As System.Windows.Forms.ComboBox
    Friend WithEvents txtSL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDJH As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvRY As System.Windows.Forms.DataGridView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tsbSave = New ToolStripButton With {.Text = "保存"}
        Me.tsbDel = New ToolStripButton With {.Text = "删除"}
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.tsbClose = New ToolStripButton With {.Text = "关闭"}
        Me.ToolStrip1 = New ToolStrip
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.tsbSave, Me.tsbDel, Me.ToolStripSeparator1, Me.tsbClose})
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 70}
        Me.Label1 = New Label With {.Text = "部门", .Location = New Point(12, 12), .AutoSize = True}
        Me.cboBM = New ComboBox With {.Location = New Point(60, 9), .Size = New Size(140, 20)}
        Me.Label5 = New Label With {.Text = "人员", .Location = New Point(220, 12), .AutoSize = True}
        Me.txtRY = New TextBox With {.Location = New Point(268, 9), .Size = New Size(140, 21)}
        Me.Label7 = New Label With {.Text = "日期", .Location = New Point(428, 12), .AutoSize = True}
        Me.dtpDate = New DateTimePicker With {.Location = New Point(476, 9), .Size = New Size(140, 21)}
        Me.Label2 = New Label With {.Text = "单号", .Location = New Point(12, 42), .AutoSize = True}
        Me.txtDH = New TextBox With {.Location = New Point(60, 39), .Size = New Size(140, 21)}
        Me.Label3 = New Label With {.Text = "单据号", .Location = New Point(220, 42), .AutoSize = True}
        Me.txtDJH = New TextBox With {.Location = New Point(268, 39), .Size = New Size(140, 21)}
        Me.Label4 = New Label With {.Text = "数量", .Location = New Point(428, 42), .AutoSize = True}
        Me.txtSL = New TextBox With {.Location = New Point(476, 39), .Size = New Size(140, 21)}
        Me.cboRY_C = New ComboBox With {.Location = New Point(640, 9), .Visible = False}
        Me.Panel1.Controls.AddRange(New Control() {Me.Label1, Me.cboBM, Me.Label5, Me.txtRY, Me.Label7, Me.dtpDate, Me.Label2, Me.txtDH, Me.Label3, Me.txtDJH, Me.Label4, Me.txtSL, Me.cboRY_C})
        Me.dgvRY = New DataGridView With {.Location = New Point(268, 55), .Size = New Size(300, 200), .Visible = False}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel
        Me.pgbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.pgbJD})
        Me.Controls.AddRange(New Control() {Me.dgvRY, Me.dgvInfo, Me.Panel1, Me.ToolStrip1, Me.StatusStrip1})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "扫描计件"
    End Sub
End Class
