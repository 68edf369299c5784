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

    Private Sub FrmCPSZ_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The database object is created before LoadData because LoadData, and later the save
        ' handler, query through it.
        db = New DataBase()
        LoadData()
    End Sub

    ''' <summary>
    ''' 读出产品列表。
    ''' </summary>
    Private Sub LoadData()
        ' Each call queries the whole table again and binds a new view, so the grid shows the
        ' stored rows after a save or refresh.
        dvGrid = db.GetTable("SELECT * FROM 产品 ORDER BY 编码").DefaultView
        Me.dgvInfo.DataSource = dvGrid
    End Sub

    ''' <summary>
    ''' 把当前行放进编辑框；没有当前行时不做什么。
    ''' </summary>
    Private Sub tsbEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbEdit.Click
        If Me.dgvInfo.CurrentRow Is Nothing Then Return
        ' The cast to DataRowView holds because LoadData binds the grid to a DataView.
        Dim dr As DataRowView = Me.dgvInfo.CurrentRow.DataBoundItem
        Me.txtBM.Text = dr("编码").ToString
        Me.txtMC.Text = dr("名称").ToString
        Me.txtPY.Text = dr("拼音").ToString
        Me.txtZL.Text = dr("重量").ToString
        Me.cboCPLB.Text = dr("类别").ToString
        Me.txtHH.Text = dr("货号").ToString
        Me.txtBarCode.Text = dr("条码").ToString
        Me.txtSL.Text = dr("数量").ToString
        Me.txtZP.Text = dr("照片").ToString
        Me.txtBZ.Text = dr("备注").ToString
        Me.cboStop.Text = dr("停用").ToString
        ' Clearing isAdd marks the boxes as holding an existing row.
        isAdd = False
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only the name is checked, and a name of spaces counts as empty; the other boxes are sent
        ' as typed.
        If Me.txtMC.Text.Trim = "" Then
            MsgBox("名称不能为空！", MsgBoxStyle.Exclamation)
            Return
        End If
        ' The values are listed in @p0 to @p10 order, with the code box first as the WHERE key.
        ' The code box is filled only by the edit handler, so a code that matches no row updates
        ' nothing.
        db.ExecuteSql("UPDATE 产品 SET 名称 = @p1, 拼音 = @p2, 重量 = @p3, 类别 = @p4, 货号 = @p5, 条码 = @p6, 数量 = @p7, 照片 = @p8, 备注 = @p9, 停用 = @p10 WHERE 编码 = @p0",
                      Me.txtBM.Text, Me.txtMC.Text.Trim, Me.txtPY.Text, Me.txtZL.Text, Me.cboCPLB.Text, Me.txtHH.Text, Me.txtBarCode.Text, Me.txtSL.Text, Me.txtZP.Text, Me.txtBZ.Text, Me.cboStop.Text)
        ' Reloading shows the saved values as the database now holds them.
        LoadData()
    End Sub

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
        ' Refreshing runs the same full query as the initial load.
        LoadData()
    End Sub

#End Region

End Class
