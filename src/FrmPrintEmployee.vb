Partial Public Class FrmPrintEmployee

    Private db As DataBase
    Private dv As DataView
    Private dt As data.DataTable
    Private strText As String

    Private Sub FrmPrintEmployee_FormClosed(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' dgvNo gets each painted row's arguments.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' Handles RowPostPaint, which the grid raises once for each row after that row's own
        ' painting is done, so dgvNo always gets dgvInfo together with the arguments for that row.
        dgvNo(Me.dgvInfo, e)
    End Sub
End Class
