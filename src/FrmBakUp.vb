''' <summary>
''' 数据备份：把数据库文件复制到选定的文件夹。
''' </summary>
Public Class FrmBakUp
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If Me.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then Me.txtPath.Text = Me.FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub btnBak_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBak.Click
        ' A blank path shows a warning and copies nothing.
        If Me.txtPath.Text.Trim = "" Then
            MsgBox("请选择备份文件夹！", MsgBoxStyle.Exclamation)
            Return
        End If
        ' The copy's name carries the current time to the second, fourteen digits. File.Copy does
        ' not overwrite, so two backups into one folder within the same second throw.
        Dim file As String = IO.Path.Combine(Me.txtPath.Text.Trim, "计件工资_" & Now.ToString("yyyyMMddHHmmss") & ".db")
        IO.File.Copy(DbPath, file)
        MsgBox("数据已备份到 " & file, MsgBoxStyle.Information)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
