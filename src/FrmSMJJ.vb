''' <summary>
''' A form with a grid, dgvInfo, and entry fields txtDJH and txtSL. The toolbar close button shuts
''' the form, every painted row of dgvInfo is passed to dgvNo, and focus entering txtDJH or txtSL
''' hides the cboRY_C combo box.
''' </summary>
Public Class FrmSMJJ
    Dim db As DataBase
    Dim dvBM, dvRY As DataView               '部门，人员视图
    Dim dtTable As DataTable                 'datagridview数据
    Dim drRow As DataRow                     'datagridview行所包含数据
    Dim M_strTableName As String             '定义表名
    Dim M_strKeyName, M_strKeyValue As String '定义键名,键值

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub

    Private Sub dgvRY_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' Runs after each row of dgvInfo is painted, so dgvNo gets the grid and paint arguments on
        ' every repaint of every row.
        dgvNo(dgvInfo, e)
    End Sub

    Private Sub txtDJH_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDJH.Enter
        ' Hides cboRY_C whenever focus enters txtDJH.
        cboRY_C.Visible = False
    End Sub

    Private Sub txtSL_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSL.Enter
        ' Does the same as for txtDJH, so cboRY_C is hidden whichever of the two boxes gets focus.
        cboRY_C.Visible = False
    End Sub
End Class
