<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBakUp
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents btnBak As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label With {.Text = "备份文件夹", .Location = New Point(12, 15), .AutoSize = True}
        Me.txtPath = New TextBox With {.Location = New Point(90, 12), .Size = New Size(250, 21)}
        Me.btnOpen = New Button With {.Text = "浏览", .Location = New Point(350, 10)}
        Me.btnBak = New Button With {.Text = "备份", .Location = New Point(260, 50)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(350, 50)}
        Me.FolderBrowserDialog1 = New FolderBrowserDialog
        Me.Controls.AddRange(New Control() {Me.Label1, Me.txtPath, Me.btnOpen, Me.btnBak, Me.btnClose})
        Me.ClientSize = New Size(440, 90)
        Me.Text = "数据备份"
    End Sub
End Class
