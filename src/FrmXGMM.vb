''' <summary>
''' Form where a user changes their own password.
''' </summary>
Public Class FrmXGMM
    Dim DB As DataBase                          '数据库连接对象
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()           '关闭窗体
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

    End Sub
End Class
