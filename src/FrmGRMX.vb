' Closes through btnQuit, hides dgvRY on each txtRY change, and hands each dgvInfo row post-paint
' event to dgvNo.
Option Explicit On
Imports BarcodeLib
Public Class FrmGRMX


    '工资单查询界面

    Private db As DataBase
    Private dv As DataView
    Private dt As DataTable
    Private SqlStr As String

    Private Sub btnQuit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnQuit.Click
        Close()
    End Sub


    ''' <summary>
    ''' Fires on every keystroke and also when the text is cleared, so dgvRY is hidden after any
    ''' edit.
    ''' </summary>
    Private Sub txtRY_TextChanged(sender As Object, e As EventArgs) Handles txtRY.TextChanged
        dgvRY.Visible = False
    End Sub


    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Call dgvNo(dgvInfo, e)

    End Sub
End Class
