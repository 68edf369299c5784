<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReg
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZCM As System.Windows.Forms.TextBox
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblInfo = New Label With {.Text = "本软件尚未注册。", .Location = New Point(12, 15), .AutoSize = True}
        Me.Label1 = New Label With {.Text = "注册码", .Location = New Point(12, 48), .AutoSize = True}
        Me.txtZCM = New TextBox With {.Location = New Point(70, 45), .Size = New Size(270, 21)}
        Me.btnReg = New Button With {.Text = "注册", .Location = New Point(180, 85)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(265, 85)}
        Me.Controls.AddRange(New Control() {Me.lblInfo, Me.Label1, Me.txtZCM, Me.btnReg, Me.btnClose})
        Me.ClientSize = New Size(355, 120)
        Me.Text = "软件注册"
    End Sub
End Class
