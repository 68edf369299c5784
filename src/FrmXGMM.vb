''' <summary>
''' Form where a user changes their own password.
''' </summary>
Public Class FrmXGMM
    ''' <summary>
    ''' Lets the user identified by UserID change their password: saving first checks the old
    ''' password against that user's row in 用户, then checks that both new entries match, and only
    ''' then updates that row and closes.
    ''' </summary>
    Dim DB As DataBase                          '数据库连接对象
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()           '关闭窗体
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        DB = New DataBase()
        ' Zero rows means no user with this UserID has the typed old password, so the check stops
        ' here and nothing is changed.
        If DB.GetTable("SELECT 编码 FROM 用户 WHERE 编码 = @p0 AND 密码 = @p1", UserID, Me.txtYMM.Text).Rows.Count = 0 Then
            MsgBox("原密码不正确！", MsgBoxStyle.Exclamation)
            Return
        End If
        If Me.txtNewPW.Text <> Me.txtPWRE.Text Then
            MsgBox("两次输入的新密码不一致！", MsgBoxStyle.Exclamation)
            Return
        End If
        DB.ExecuteSql("UPDATE 用户 SET 密码 = @p0 WHERE 编码 = @p1", Me.txtNewPW.Text, UserID)
        MsgBox("密码已修改。", MsgBoxStyle.Information)
        Me.Close()           '关闭窗体
    End Sub
End Class
