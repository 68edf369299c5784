''' <summary>
''' The typed DataSet that FrmPrintGXMX declares for its report.
''' </summary>
Public Class DsPrint
    Inherits DataSet
End Class
