Partial Public Class FrmPrintEmployee

    Private db As DataBase
    Private dv As DataView
    Private dt As data.DataTable
    Private strText As String

    Private Sub FrmPrintEmployee_FormClosed(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Without a Handles clause, this runs only once attached; dgvNo then gets each painted row's
    ''' arguments.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs)
        dgvNo(Me.dgvInfo, e)
    End Sub
End Class
