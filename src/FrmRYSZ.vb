''' <summary>
''' 人员设置：在表格中直接编辑人员（编码、姓名、部门）。
''' </summary>
Public Class FrmRYSZ
    Private db As DataBase
    Private dt As DataTable     '读出的人员，表格每行的 Tag 是其中的一行

    ''' <summary>
    ''' Grid columns follow the query's column order. btnSave relies on this when it copies the
    ''' cells of a row straight into ItemArray.
    ''' </summary>
    Private Sub FrmRYSZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New DataBase()
        dt = db.GetTable("SELECT 编码, 姓名, 部门 FROM 人员 ORDER BY 编码")
        For Each col As DataColumn In dt.Columns
            Me.dgvInfo.Columns.Add(col.ColumnName, col.ColumnName)
        Next
        For Each row As DataRow In dt.Rows
            Me.dgvInfo.Rows(Me.dgvInfo.Rows.Add(row.ItemArray)).Tag = row
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.dgvInfo.EndEdit()
        ' The empty placeholder row at the bottom of the grid is ignored.
        Dim rows = Me.dgvInfo.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToArray()
        ' Cells 0 and 1 are 编码 and 姓名. A blank one aborts the whole save before dt is changed.
        If rows.Any(Function(r) Trim(r.Cells(0).Value) = "" OrElse Trim(r.Cells(1).Value) = "") Then
            MsgBox("编码和姓名不能为空！", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Rows of dt that no grid row carries as its Tag are deleted. ToArray fixes the list
        ' before Delete changes dt.
        For Each row As DataRow In dt.Rows.Cast(Of DataRow)().Except(rows.Select(Function(r) CType(r.Tag, DataRow))).ToArray()
            row.Delete()    '表格中已删去的人员
        Next
        For Each r In rows
            Dim values = r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray()
            ' A new grid row gets its added DataRow as Tag, so saving again updates that row
            ' instead of inserting it twice.
            If r.Tag Is Nothing Then r.Tag = dt.Rows.Add(values) Else CType(r.Tag, DataRow).ItemArray = values
        Next
        db.SaveTable(dt, "人员", "编码")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(dgvInfo, e)
    End Sub
End Class
