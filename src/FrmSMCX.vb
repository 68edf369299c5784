Imports System.Windows
''' <summary>
''' Queries piece-count records between two dates in one of two modes. One lists single records with
''' the worker and process names, narrowed by part of a slip number. The other totals the quantity
''' per worker. The Find button and the mode toggle both rerun the same query and replace the grid's
''' data source each time.
''' </summary>
Public Class FrmSMCX
    Dim db As DataBase
    Dim dv As DataView
    Dim DT As DataTable
    Dim Tsql As String

    Private Sub btnQuit_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' dgvNo runs on every row repaint.
    ''' </summary>
    Private Sub dgvInfo_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(Me.dgvInfo, e)
    End Sub
    Private Sub btnFind_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFind.Click
        FindInfo()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when rdbRY is unchecked, so switching mode either way reruns the
    ''' search.
    ''' </summary>
    Private Sub rdbRY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbRY.CheckedChanged
        FindInfo()
    End Sub

    Private Sub FrmSMCX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New DataBase()
    End Sub

    ''' <summary>
    ''' 按单号列出起止日期内的计件记录，或按人员合计数量。
    ''' </summary>
    Private Sub FindInfo()
        If Me.rdbDH.Checked Then
            ' When the slip-number box is empty, @p2 = '' is true and every number matches.
            ' Otherwise || builds the pattern, so 12 becomes '%12%'. LEFT JOIN keeps records whose
            ' codes have no match, and their names come back null.
            Tsql = "SELECT j.日期, j.单号, r.姓名, g.名称 AS 工序, j.数量 FROM 计件记录 j LEFT JOIN 人员 r ON r.编码 = j.人员编码 LEFT JOIN 工序 g ON g.编码 = j.工序编码 " &
                   "WHERE j.日期 BETWEEN @p0 AND @p1 AND (@p2 = '' OR j.单号 LIKE '%' || @p2 || '%') ORDER BY j.日期, j.单号"
        Else
            ' Groups on both the code and the name. LEFT JOIN keeps workers with no 人员 row, and
            ' their name shows as null.
            Tsql = "SELECT j.人员编码 AS 编码, r.姓名, SUM(j.数量) AS 数量 FROM 计件记录 j LEFT JOIN 人员 r ON r.编码 = j.人员编码 " &
                   "WHERE j.日期 BETWEEN @p0 AND @p1 GROUP BY j.人员编码, r.姓名 ORDER BY j.人员编码"
        End If
        ' Dates are passed as yyyy-MM-dd text, so BETWEEN compares them against 日期 in that form.
        ' The slip text is passed even in totals mode, where @p2 is not used.
        DT = db.GetTable(Tsql, Me.dtpBegin.Value.ToString("yyyy-MM-dd"), Me.dtpEnd.Value.ToString("yyyy-MM-dd"), Me.txtDH.Text.Trim)
        dv = DT.DefaultView
        Me.dgvInfo.DataSource = dv
    End Sub
End Class
