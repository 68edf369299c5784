' Closes through btnQuit and hands each dgvInfo row post-paint event to dgvNo.
Imports BarcodeLib
Public Class FrmGSB

    Private db As DataBase
    Private dv As DataView
    Private dt As DataTable
    Private dv1 As DataView

    Private Sub btnQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnQuit.Click
        Close()
    End Sub


    ''' <summary>
    ''' Runs on every repaint of a row, so dgvNo may see the same row many times.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Call dgvNo(dgvInfo, e)

    End Sub

End Class
