' Shared fields keep three strings and one print table common to every instance.
Partial Public Class FrmPrintGXMX
    Public Shared strBM, strMC, strHJ As String
    Public Shared dtPrint As New data.DataTable

End Class
