' Form with two grids, dgvCP and dgvGX, whose row post-paint events each call the shared dgvNo
' routine with their own grid; the close button ends the form.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Public Class FrmCPGX

    Private db As DataBase
    Private dv1 As DataView
    Private dv2 As DataView
    Private dt1 As DataTable
    Private dt2 As DataTable
    Private dt3 As DataTable
    Private str1 As String
    Private dr As DataRow
    Private blnFlag As Boolean

    Private Sub dgvCP_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvCP.RowPostPaint
        dgvNo(dgvCP, e)
    End Sub


    ''' <summary>
    ''' The grid is named directly rather than taken from sender, so this handler always passes
    ''' dgvGX.
    ''' </summary>
    Private Sub dgvGX_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvGX.RowPostPaint
        dgvNo(dgvGX, e)
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
