''' <summary>
''' A form with a database object, a user table view and a name field; its Quit button closes the
''' form.
''' </summary>
Public Class FrmUser
    Dim DB As DataBase                          '数据库连接对象
    Dim dvUser As DataView                           '用表视图
    Dim UserName As String                           '姓名  
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
