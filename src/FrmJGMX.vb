''' <summary>
''' Shows every row of the 工序 table in a grid sorted by 编码 and lets the user edit one row through
''' text boxes. Load creates the shared db object and fills the grid, so every later handler relies
''' on it. The toolbar edit button or a double-click copies the current row into the boxes. Save
''' checks the price, updates the row matching the code box, then reloads the grid.
''' </summary>
Public Class FrmJGMX

    Private db As DataBase

    Private dvInfo As DataView
    Private dvTemp As DataView
    Private blnFlag As Boolean
    Private strValue As String


    Private Sub FrmJGMX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        db = New DataBase()
        LoadData()
    End Sub

    ''' <summary>
    ''' 读出工序工价。
    ''' </summary>
    Private Sub LoadData()
        dvInfo = db.GetTable("SELECT * FROM 工序 ORDER BY 编码").DefaultView
        dgvInfo.DataSource = dvInfo
    End Sub

    ''' <summary>
    ''' 把当前行放进编辑框；没有当前行时不做什么。
    ''' </summary>
    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        If dgvInfo.CurrentRow Is Nothing Then Return
        Dim dr As DataRowView = dgvInfo.CurrentRow.DataBoundItem
        txtBM.Text = dr("编码").ToString
        txtMC.Text = dr("名称").ToString
        txtPY.Text = dr("拼音").ToString
        cboLB.Text = dr("类别").ToString
        txtJG.Text = dr("工价").ToString
        txtGS.Text = dr("工时").ToString
        txtWJH.Text = dr("文件号").ToString
    End Sub

    ''' <summary>
    ''' The row updated is the one whose 编码 equals txtBM, and the code itself is never changed.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' This check lets CDbl below succeed, e.g. "12.5" passes and "abc" stops here, while 工时 is
        ' sent as unchecked text.
        If Not IsNumeric(txtJG.Text) Then
            MsgBox("工价必须是数字！", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Arguments follow placeholder order, so txtBM comes first to fill the WHERE key @p0.
        db.ExecuteSql("UPDATE 工序 SET 名称 = @p1, 拼音 = @p2, 类别 = @p3, 工价 = @p4, 工时 = @p5, 文件号 = @p6 WHERE 编码 = @p0",
                      txtBM.Text, txtMC.Text, txtPY.Text, cboLB.Text, CDbl(txtJG.Text), txtGS.Text, txtWJH.Text)
        LoadData()
    End Sub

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
