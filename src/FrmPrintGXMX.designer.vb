<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintGXMX
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents cpgxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPrint As 计件工资管理软件.DsPrint

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer With {.Dock = DockStyle.Fill}
        Me.cpgxBindingSource = New BindingSource(Me.components)
        Me.DsPrint = New 计件工资管理软件.DsPrint
        Me.cpgxBindingSource.DataSource = Me.DsPrint
        Me.Controls.Add(Me.ReportViewer1)
        Me.ClientSize = New Size(800, 600)
        Me.Text = "工序明细打印"
    End Sub
End Class
