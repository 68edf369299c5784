<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRYSZ
    Inherits System.Windows.Forms.Form

    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.Panel1 = New Panel With {.Dock = DockStyle.Bottom, .Height = 40}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(330, 8)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(420, 8)}
        Me.Panel1.Controls.AddRange(New Control() {Me.btnSave, Me.btnClose})
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.Panel1})
        Me.ClientSize = New Size(510, 400)
        Me.Text = "人员设置"
    End Sub
End Class
