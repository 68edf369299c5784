' Form whose quit button closes it, and which passes dgvInfo and each row's post-paint arguments
' to the shared dgvNo routine after that row is painted.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Public Class FrmCPCX

    Private db As DataBase
    Private dv As DataView
    Private dt As DataTable
    Private dv2 As DataView

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(dgvInfo, e)
    End Sub

End Class
