' Stand-in for Microsoft.Reporting.WinForms.ReportViewer, which is not to be had here:
' a plain control; the report renderer is not rebuilt.
Namespace Global.Microsoft.Reporting.WinForms
    Public Class ReportViewer
        Inherits System.Windows.Forms.Control
    End Class
End Namespace
