Imports BarcodeLib
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGSB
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

    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cboCJ As System.Windows.Forms.ComboBox
    Friend WithEvents chkCJ As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnBM As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTime = New Label With {.Text = "开始日期", .Location = New Point(10, 22), .AutoSize = True}
        Me.dtpBegin = New DateTimePicker With {.Location = New Point(70, 18), .Size = New Size(120, 21)}
        Me.Label2 = New Label With {.Text = "结束日期", .Location = New Point(200, 22), .AutoSize = True}
        Me.dtpEnd = New DateTimePicker With {.Location = New Point(260, 18), .Size = New Size(120, 21)}
        Me.chkCJ = New CheckBox With {.Text = "车间", .Location = New Point(395, 20), .AutoSize = True}
        Me.Label3 = New Label With {.Text = "车间", .Location = New Point(455, 22), .AutoSize = True}
        Me.cboCJ = New ComboBox With {.Location = New Point(490, 18), .Size = New Size(120, 21)}
        Me.btnBM = New Button With {.Text = "部门", .Location = New Point(10, 50)}
        Me.btnFind = New Button With {.Text = "查询", .Location = New Point(95, 50)}
        Me.btnCopy = New Button With {.Text = "复制", .Location = New Point(180, 50)}
        Me.btnPrint = New Button With {.Text = "打印", .Location = New Point(265, 50)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(350, 50)}
        Me.GroupBox1 = New GroupBox With {.Dock = DockStyle.Fill}
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblTime, Me.dtpBegin, Me.Label2, Me.dtpEnd, Me.chkCJ, Me.Label3, Me.cboCJ, Me.btnBM, Me.btnFind, Me.btnCopy, Me.btnPrint, Me.btnQuit})
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 85}
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.Panel1})
        Me.ClientSize = New Size(800, 500)
        Me.Text = "工时表"
    End Sub
End Class
