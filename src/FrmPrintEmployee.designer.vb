<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintEmployee
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstFind As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsbFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents 标识 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.ToolStripLabel1 = New ToolStripLabel With {.Text = "查找"}
        Me.tstFind = New ToolStripTextBox
        Me.tsbFind = New ToolStripButton With {.Text = "查询"}
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.tsbAdd = New ToolStripButton With {.Text = "添加"}
        Me.tsbClose = New ToolStripButton With {.Text = "关闭"}
        Me.ToolStrip1 = New ToolStrip
        Me.ToolStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripLabel1, Me.tstFind, Me.tsbFind, Me.ToolStripSeparator1, Me.tsbAdd, Me.tsbClose})
        Me.标识 = New DataGridViewCheckBoxColumn With {.HeaderText = "标识"}
        Me.dgvInfo = New DataGridView With {.Dock = DockStyle.Fill}
        Me.dgvInfo.Columns.Add(Me.标识)
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel
        Me.tsbJD = New ToolStripProgressBar
        Me.StatusStrip1 = New StatusStrip
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsbJD})
        Me.Controls.AddRange(New Control() {Me.dgvInfo, Me.ToolStrip1, Me.StatusStrip1})
        Me.ClientSize = New Size(600, 450)
        Me.Text = "人员打印"
    End Sub
End Class
