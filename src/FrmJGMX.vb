Public Class FrmJGMX

    Private db As DataBase

    Private dvInfo As DataView
    Private dvTemp As DataView
    Private blnFlag As Boolean
    Private strValue As String


    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click
        Close()
    End Sub

    Private Sub dgvInfo_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Passes Nothing for sender and e, so tsbEdit_Click must not read them.
        tsbEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub dgvInfo_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' Runs after each row paints, so anything drawn here lands on top.
        dgvNo(dgvInfo, e)
    End Sub

End Class
