<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUser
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

    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents txtEnter As System.Windows.Forms.TextBox
    Friend WithEvents txtPass As System.Windows.Forms.TextBox
    Friend WithEvents lblEnter As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblPass As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblYHBM As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents btnYSJC As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 40}
        Me.lblTitle = New Label With {.Text = "用户管理", .Location = New Point(12, 12), .AutoSize = True}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.GroupBox1 = New GroupBox With {.Dock = DockStyle.Right, .Width = 260}
        Me.lblYHBM = New Label With {.Text = "用户编码", .Location = New Point(12, 28), .AutoSize = True}
        Me.txtID = New TextBox With {.Location = New Point(85, 25), .Size = New Size(160, 21)}
        Me.lblName = New Label With {.Text = "姓名", .Location = New Point(12, 58), .AutoSize = True}
        Me.txtName = New TextBox With {.Location = New Point(85, 55), .Size = New Size(160, 21)}
        Me.lblPass = New Label With {.Text = "密码", .Location = New Point(12, 88), .AutoSize = True}
        Me.txtPass = New TextBox With {.Location = New Point(85, 85), .Size = New Size(160, 21), .UseSystemPasswordChar = True}
        Me.lblEnter = New Label With {.Text = "确认密码", .Location = New Point(12, 118), .AutoSize = True}
        Me.txtEnter = New TextBox With {.Location = New Point(85, 115), .Size = New Size(160, 21), .UseSystemPasswordChar = True}
        Me.btnNew = New Button With {.Text = "新增", .Location = New Point(30, 155)}
        Me.btnEdit = New Button With {.Text = "修改", .Location = New Point(140, 155)}
        Me.btnDel = New Button With {.Text = "删除", .Location = New Point(30, 190)}
        Me.btnReturn = New Button With {.Text = "返回", .Location = New Point(140, 190)}
        Me.btnYSJC = New Button With {.Text = "颜色检查", .Location = New Point(30, 225)}
        Me.btnQuit = New Button With {.Text = "退出", .Location = New Point(140, 225)}
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.GroupBox1.Controls.AddRange(New Control() {Me.lblYHBM, Me.txtID, Me.lblName, Me.txtName, Me.lblPass, Me.txtPass, Me.lblEnter, Me.txtEnter, Me.btnNew, Me.btnEdit, Me.btnDel, Me.btnReturn, Me.btnYSJC, Me.btnQuit})
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.GroupBox1, Me.Panel1})
        Me.ClientSize = New Size(700, 400)
        Me.Text = "用户管理"
    End Sub
End Class
