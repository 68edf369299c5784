Imports System.Windows
Public Class FrmSMCX
    Dim S As DataBase
    Dim dv As DataView
    Dim DT As DataTable
    Dim Tsql As String

    Private Sub Tool_Close(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' dgvNo runs on every row repaint.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(Me.dgvInfo, e)
    End Sub
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        FindInfo()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when rdbRY is unchecked, so switching mode either way reruns the
    ''' search.
    ''' </summary>
    Private Sub rdbTH_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbRY.CheckedChanged
        FindInfo()
    End Sub
End Class
