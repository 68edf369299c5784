<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmCPGX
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

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents grbCP As System.Windows.Forms.GroupBox
    Friend WithEvents grbInfo As System.Windows.Forms.GroupBox
    Friend WithEvents grbGX As System.Windows.Forms.GroupBox
    Friend WithEvents dgvCP As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents dgvGX As System.Windows.Forms.DataGridView
    Friend WithEvents btnAdd1 As System.Windows.Forms.Button
    Friend WithEvents btnAdd_all As System.Windows.Forms.Button
    Friend WithEvents btnDel1 As System.Windows.Forms.Button
    Friend WithEvents btnDel_all As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pnlCtrl As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtCP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSum As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnFind_gx As System.Windows.Forms.Button
    Friend WithEvents txtPY_gx As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tsbJD As System.Windows.Forms.ProgressBar
    Friend WithEvents btnBarcode_CP As System.Windows.Forms.Button
    Friend WithEvents btnBarcode_GX As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents trvLB As System.Windows.Forms.TreeView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label With {.Text = "产品", .Location = New Point(5, 9), .AutoSize = True}
        Me.txtCP = New TextBox With {.Location = New Point(40, 6), .Size = New Size(120, 21)}
        Me.btnFind = New Button With {.Text = "查询", .Location = New Point(165, 5), .Size = New Size(50, 23)}
        Me.Label3 = New Label With {.Text = "类别", .Location = New Point(5, 37), .AutoSize = True}
        Me.cboCategory = New ComboBox With {.Location = New Point(40, 34), .Size = New Size(120, 21)}
        Me.btnBarcode_CP = New Button With {.Text = "条码", .Location = New Point(165, 33), .Size = New Size(50, 23)}
        Me.Panel2 = New Panel With {.Dock = DockStyle.Top, .Height = 62}
        Me.Panel2.Controls.AddRange(New Control() {Me.Label1, Me.txtCP, Me.btnFind, Me.Label3, Me.cboCategory, Me.btnBarcode_CP})
        Me.dgvCP = New DataGridView With {.Dock = DockStyle.Fill}
        Me.trvLB = New TreeView With {.Dock = DockStyle.Bottom, .Height = 100}
        Me.grbCP = New GroupBox With {.Text = "产品", .Dock = DockStyle.Left, .Width = 240}
        Me.grbCP.Controls.AddRange(New Control() {Me.dgvCP, Me.trvLB, Me.Panel2})
        Me.Splitter1 = New Splitter With {.Dock = DockStyle.Left}
        Me.lblInfo = New Label With {.Dock = DockStyle.Top, .Height = 20}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.btnAdd1 = New Button With {.Text = "添加", .Location = New Point(5, 40), .Size = New Size(70, 23)}
        Me.btnAdd_all = New Button With {.Text = "全部添加", .Location = New Point(5, 75), .Size = New Size(70, 23)}
        Me.btnDel1 = New Button With {.Text = "删除", .Location = New Point(5, 110), .Size = New Size(70, 23)}
        Me.btnDel_all = New Button With {.Text = "全部删除", .Location = New Point(5, 145), .Size = New Size(70, 23)}
        Me.pnlCtrl = New Panel With {.Dock = DockStyle.Right, .Width = 80}
        Me.pnlCtrl.Controls.AddRange(New Control() {Me.btnAdd1, Me.btnAdd_all, Me.btnDel1, Me.btnDel_all})
        Me.grbInfo = New GroupBox With {.Text = "工序明细", .Dock = DockStyle.Fill}
        Me.grbInfo.Controls.AddRange(New Control() {Me.dgvInfo, Me.pnlCtrl, Me.lblInfo})
        Me.Splitter2 = New Splitter With {.Dock = DockStyle.Right}
        Me.Label2 = New Label With {.Text = "拼音", .Location = New Point(5, 9), .AutoSize = True}
        Me.txtPY_gx = New TextBox With {.Location = New Point(40, 6), .Size = New Size(100, 21)}
        Me.btnFind_gx = New Button With {.Text = "查询", .Location = New Point(145, 5), .Size = New Size(50, 23)}
        Me.btnBarcode_GX = New Button With {.Text = "条码", .Location = New Point(145, 33), .Size = New Size(50, 23)}
        Me.Panel3 = New Panel With {.Dock = DockStyle.Top, .Height = 62}
        Me.Panel3.Controls.AddRange(New Control() {Me.Label2, Me.txtPY_gx, Me.btnFind_gx, Me.btnBarcode_GX})
        Me.dgvGX = New DataGridView With {.Dock = DockStyle.Fill}
        Me.grbGX = New GroupBox With {.Text = "工序", .Dock = DockStyle.Right, .Width = 220}
        Me.grbGX.Controls.AddRange(New Control() {Me.dgvGX, Me.Panel3})
        Me.Label4 = New Label With {.Text = "合计", .Location = New Point(10, 20), .AutoSize = True}
        Me.lblSum = New Label With {.Location = New Point(50, 20), .AutoSize = True}
        Me.GroupBox1 = New GroupBox With {.Location = New Point(5, 3), .Size = New Size(200, 42)}
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label4, Me.lblSum})
        Me.tsbJD = New ProgressBar With {.Location = New Point(215, 15), .Size = New Size(200, 20)}
        Me.btnSave = New Button With {.Text = "保存", .Location = New Point(430, 13)}
        Me.btnPrint = New Button With {.Text = "打印", .Location = New Point(515, 13)}
        Me.btnClose = New Button With {.Text = "关闭", .Location = New Point(600, 13)}
        Me.Panel1 = New Panel With {.Dock = DockStyle.Bottom, .Height = 50}
        Me.Panel1.Controls.AddRange(New Control() {Me.GroupBox1, Me.tsbJD, Me.btnSave, Me.btnPrint, Me.btnClose})
        Me.Controls.AddRange(New Control() {Me.grbInfo, Me.Splitter2, Me.grbGX, Me.Splitter1, Me.grbCP, Me.Panel1})
        Me.ClientSize = New Size(900, 550)
        Me.Text = "产品工序"
    End Sub
End Class
