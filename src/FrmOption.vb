' Holds a database reference and two data views, and closes the form from its closed handler.
Partial Public Class FrmOption
    Private db As DataBase
    Private dv1, dv2 As data.DataView

    Private Sub FrmOption_FormClosed(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub
End Class
