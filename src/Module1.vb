''' <summary>
''' Holds shared state and helpers: DbPath, which DataBase reads on every construction and call, so
''' reassigning it switches files; the start-up routine; and row-header numbering for grids.
''' </summary>
Module Module1
    Public DbPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "计件工资.db") '数据库文件
    Public UserID As String = "admin"  '没有登录窗口，以系统管理员运行

    Sub Main()
        Application.Run(New FrmMain)
    End Sub

    ''' <summary>
    ''' 在行标题上画出从 1 开始的行号。
    ''' </summary>
    Public Sub dgvNo(ByVal dgv As DataGridView, ByVal e As DataGridViewRowPostPaintEventArgs)
        Dim rect As New Rectangle(e.RowBounds.Left, e.RowBounds.Top, dgv.RowHeadersWidth - 4, e.RowBounds.Height)
        ' Row index 8 is drawn as 9, right-aligned 4 pixels inside the header's right edge.
        TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString(), dgv.RowHeadersDefaultCellStyle.Font, rect, dgv.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
    End Sub
End Module
