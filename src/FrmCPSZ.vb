Imports System.Data.SqlClient
Imports System.Drawing

Partial Public Class FrmCPSZ
    Private db As DataBase
    Private dvGrid As DataView
    Private dvInit As DataView
    Private dtInit As DataTable
    Private isAdd As Boolean
    Private isLoaded As Boolean
    Private dictParam As String

    Private addFilter As String
    Private editFilter As String
    Private delFilter As String
    Private extraParam As String

    ''' <summary>
    ''' Runs once per type, before the first FrmCPSZ is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

#Region "操作按钮"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
#End Region

#Region "表格事件"

    ''' <summary>
    ''' Also fires for header cells, where the row index is -1.
    ''' </summary>
    Private Sub dgvInfo_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo.CellDoubleClick
        ' Sender and event args are Nothing here, so tsbEdit_Click must not read them.
        tsbEdit_Click(Nothing, Nothing)
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        Call Module1.dgvNo(dgvInfo, e)
    End Sub

    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        LoadData()
    End Sub

#End Region

End Class
