''' <summary>
''' 软件注册：本副本未注册；注册码的校验不在这些文件中，输入的注册码一律不被接受。
''' </summary>
Public Class FrmReg
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' Blank input and an entered code show different messages, both as exclamation boxes.
        If Me.txtZCM.Text.Trim = "" Then
            MsgBox("请输入注册码！", MsgBoxStyle.Exclamation)
        Else
            MsgBox("注册码无效，注册失败！", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
