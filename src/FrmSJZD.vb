Imports System.Windows
''' <summary>
''' Maintains a dictionary table whose entries are grouped by category. The left grid lists the
''' distinct categories. The right grid shows every entry through a DataView, filtered to the
''' category that is current on the left. Add, Delete and Save all work on the one shared DataTable,
''' and Save writes it back and reloads everything. Load must run first because every handler uses
''' db, DT or Dv1.
''' </summary>
Public Class FrmSJZD
    Dim db As DataBase
    Dim Dv, Dv1 As DataView
    Dim DT As DataTable

#Region "窗体事件"
    Private Sub Tool_Close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' The toolbar and the context menu share these handlers, which pass Nothing, so tAdd_Click,
    ''' tDel_Click and tSave_Click must not read sender or e.
    ''' </summary>
    Private Sub Tool_Add(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click, tsmAdd_lb.Click
        tAdd_Click(Nothing, Nothing)
    End Sub
    Private Sub Tool_Del(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click, tsmDel_lb.Click
        tDel_Click(Nothing, Nothing)
    End Sub
    Private Sub Tool_Save(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click, tsmSave_lb.Click
        tSave_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' The combo stays visible only while it holds focus.
    ''' </summary>
    Private Sub cboGZB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGZB.Leave
        Me.cboGZB.Visible = False
    End Sub
    Private Sub cboRYLB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRYLB.Leave
        Me.cboRYLB.Visible = False
    End Sub
 
#End Region

#Region "数据"
    Private Sub FrmSJZD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        db = New DataBase()
        Me.dgvInfo.AllowUserToAddRows = False   '条目由"添加"加入
        LoadData()
    End Sub
    ''' <summary>
    ''' 左边列出类别，右边列出所选类别的条目。
    ''' </summary>
    Private Sub LoadData()
        Dv = db.GetTable("SELECT DISTINCT 类别 FROM 数据字典 ORDER BY 类别").DefaultView
        DT = db.GetTable("SELECT 编号, 类别, 名称 FROM 数据字典 ORDER BY 编号")
        Dv1 = New DataView(DT)
        Me.dgvLB.DataSource = Dv
        Me.dgvInfo.DataSource = Dv1
        Me.dgvInfo.Columns("编号").Visible = False
        ' Applies the filter for whichever category row is current after rebinding, so the entry
        ' grid does not stay unfiltered.
        dgvLB_SelectionChanged(Nothing, Nothing)
    End Sub
    Private Function SelectedLB() As String
        If Me.dgvLB.CurrentRow Is Nothing Then Return ""
        Return Convert.ToString(Me.dgvLB.CurrentRow.Cells(0).Value)   '新行的值为空
    End Function
    Private Sub dgvLB_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvLB.SelectionChanged
        ' The Dv1 check guards the calls made before LoadData has built the view. Single quotes
        ' are doubled, so a category O'K becomes 类别 = 'O''K'. An empty selection clears the
        ' filter.
        If Dv1 IsNot Nothing Then Dv1.RowFilter = If(SelectedLB() = "", "", "类别 = '" & SelectedLB().Replace("'", "''") & "'")
    End Sub
    Private Sub tAdd_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' The new row gets the current category, so it still matches the filter and shows up at
        ' once. Its 编号 and 名称 start as DBNull.
        DT.Rows.Add(DBNull.Value, SelectedLB(), DBNull.Value)
    End Sub
    Private Sub tDel_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Deleting through the DataRowView only marks the row in DT; nothing reaches the database
        ' until Save.
        If Me.dgvInfo.CurrentRow IsNot Nothing Then CType(Me.dgvInfo.CurrentRow.DataBoundItem, DataRowView).Delete()
    End Sub
    Private Sub tSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Commits the open cell edit and then the row edit, so a name just typed is in DT before
        ' the empty-name check runs.
        Me.dgvInfo.EndEdit()
        Me.BindingContext(Dv1).EndCurrentEdit()
        ' ISNULL catches both null and blank names. Select skips rows already marked deleted, so a
        ' deleted blank row does not block saving.
        If DT.Select("ISNULL(名称, '') = ''").Length > 0 Then
            MsgBox("名称不能为空！", MsgBoxStyle.Exclamation)
            Return
        End If
        db.SaveTable(DT, "数据字典", "编号")
        ' Rebuilds both views from the database so the grids show what was stored.
        LoadData()
    End Sub
#End Region
End Class
