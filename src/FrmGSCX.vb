''' <summary>
''' Closes through btnQuit, hands each dgvInfo row post-paint event to dgvNo, and hides dgvCP
''' whenever that grid loses focus.
''' </summary>
Public Class FrmGSCX
    Private db As DataBase
    Private dv As DataView
    Private dt As DataTable
    Private SqlStr As String
    Dim js1 As String

    Private Sub btnQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnQuit.Click
        Close()
    End Sub


    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Call dgvNo(dgvInfo, e)

    End Sub

    ''' <summary>
    ''' Leave fires as focus moves to another control on the form, so selecting anything else hides
    ''' dgvCP.
    ''' </summary>
    Private Sub dgvCP_Leave(sender As Object, e As EventArgs) Handles dgvCP.Leave
        dgvCP.Visible = False
    End Sub
End Class
