<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXGMM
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

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPWRE As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPW As System.Windows.Forms.TextBox
    Friend WithEvents txtYMM As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 40}
        Me.Label4 = New Label With {.Text = "修改密码", .Location = New Point(12, 12), .AutoSize = True}
        Me.GroupBox1 = New GroupBox With {.Location = New Point(12, 50), .Size = New Size(300, 120)}
        Me.Label1 = New Label With {.Text = "原密码", .Location = New Point(15, 25), .AutoSize = True}
        Me.txtYMM = New TextBox With {.Location = New Point(90, 22), .Size = New Size(190, 21), .UseSystemPasswordChar = True}
        Me.Label2 = New Label With {.Text = "新密码", .Location = New Point(15, 55), .AutoSize = True}
        Me.txtNewPW = New TextBox With {.Location = New Point(90, 52), .Size = New Size(190, 21), .UseSystemPasswordChar = True}
        Me.Label3 = New Label With {.Text = "确认密码", .Location = New Point(15, 85), .AutoSize = True}
        Me.txtPWRE = New TextBox With {.Location = New Point(90, 82), .Size = New Size(190, 21), .UseSystemPasswordChar = True}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(140, 180)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(230, 180)}
        Me.Panel1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label1, Me.txtYMM, Me.Label2, Me.txtNewPW, Me.Label3, Me.txtPWRE})
        Me.Controls.AddRange(New Control() {Me.Panel1, Me.GroupBox1, Me.btnSave, Me.btnClose})
        Me.ClientSize = New Size(325, 215)
        Me.Text = "修改密码"
    End Sub
End Class
