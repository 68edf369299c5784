<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOption
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabJBSZ As System.Windows.Forms.TabPage
    Friend WithEvents cboJGD As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPrint As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboDecimal As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkGXJG As System.Windows.Forms.CheckBox
    Friend WithEvents chkYGXX As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoBak As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents btnOpen As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents chkJGLB As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New Panel With {.Dock = DockStyle.Top, .Height = 40}
        Me.lblInfo = New Label With {.Text = "选项", .Location = New Point(12, 12), .AutoSize = True}
        Me.Panel2 = New Panel With {.Dock = DockStyle.Bottom, .Height = 45}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(240, 10)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(325, 10)}
        Me.TabControl1 = New TabControl With {.Dock = DockStyle.Fill}
        Me.TabJBSZ = New TabPage With {.Text = "基本设置"}
        Me.Label1 = New Label With {.Text = "价格单", .Location = New Point(15, 20), .AutoSize = True}
        Me.cboJGD = New ComboBox With {.Location = New Point(90, 17), .Size = New Size(200, 20)}
        Me.Label2 = New Label With {.Text = "打印", .Location = New Point(15, 50), .AutoSize = True}
        Me.cboPrint = New ComboBox With {.Location = New Point(90, 47), .Size = New Size(200, 20)}
        Me.Label3 = New Label With {.Text = "小数位", .Location = New Point(15, 80), .AutoSize = True}
        Me.cboDecimal = New ComboBox With {.Location = New Point(90, 77), .Size = New Size(200, 20)}
        Me.chkGXJG = New CheckBox With {.Text = "工序价格", .Location = New Point(15, 108)}
        Me.chkYGXX = New CheckBox With {.Text = "员工信息", .Location = New Point(150, 108)}
        Me.chkAutoBak = New CheckBox With {.Text = "自动备份", .Location = New Point(15, 136)}
        Me.chkRepeat = New CheckBox With {.Text = "重复", .Location = New Point(150, 136)}
        Me.chkJGLB = New CheckBox With {.Text = "价格类别", .Location = New Point(15, 164)}
        Me.Label4 = New Label With {.Text = "备份路径", .Location = New Point(15, 203), .AutoSize = True}
        Me.txtPath = New TextBox With {.Location = New Point(90, 200), .Size = New Size(200, 21)}
        Me.btnOpen = New Button With {.Text = "浏览", .Location = New Point(300, 199)}
        Me.FolderBrowserDialog1 = New FolderBrowserDialog
        Me.Panel1.Controls.Add(Me.lblInfo)
        Me.Panel2.Controls.AddRange(New Control() {Me.btnSave, Me.btnClose})
        Me.TabJBSZ.Controls.AddRange(New Control() {Me.Label1, Me.cboJGD, Me.Label2, Me.cboPrint, Me.Label3, Me.cboDecimal, Me.chkGXJG, Me.chkYGXX, Me.chkAutoBak, Me.chkRepeat, Me.chkJGLB, Me.Label4, Me.txtPath, Me.btnOpen})
        Me.TabControl1.TabPages.Add(Me.TabJBSZ)
        Me.Controls.AddRange(New Control() {Me.TabControl1, Me.Panel1, Me.Panel2})
        Me.ClientSize = New Size(420, 360)
        Me.Text = "选项"
    End Sub
End Class
