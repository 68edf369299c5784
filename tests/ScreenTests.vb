''' <summary>
''' Drives the editing and query screens through their buttons, each test on a fresh database, and
''' checks both what the grids show and what the tables hold. Exec seeds rows by opening a new
''' DataBase per statement against the current DbPath. Rejected input is checked by Modal catching
''' exactly one message box while the table stays as it was.
''' </summary>
Public Class ScreenTests
    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        ' The values array is passed as the ParamArray itself, so its items bind as @p0, @p1 and
        ' so on, in order.
        Call New DataBase().ExecuteSql(sql, values)
    End Sub

    <Fact>
    Sub PersonnelAreAddedChangedAndDeleted()
        Dim main = StartMain()
        Dim f = Open(Of FrmRYSZ)(main, main.tsmRYSZ)
        ' Rows typed straight into the grid have no Tag, so the save inserts them.
        f.dgvInfo.Rows.Add("001", "张三", "一车间")
        f.dgvInfo.Rows.Add("002", "李四", "二车间")
        f.btnSave.PerformClick()
        f.btnClose.PerformClick()
        f = Open(Of FrmRYSZ)(main, main.tsmRYSZ)
        Assert.Equal({"001|张三|一车间", "002|李四|二车间"}, Rows(f.dgvInfo))
        ' Renaming 001 and removing 002 makes one update and one delete on the next save.
        f.dgvInfo.Rows(0).Cells("姓名").Value = "张三丰"
        f.dgvInfo.Rows.RemoveAt(1)
        f.btnSave.PerformClick()
        f.btnClose.PerformClick()
        f = Open(Of FrmRYSZ)(main, main.tsmRYSZ)
        Assert.Equal({"001|张三丰|一车间"}, Rows(f.dgvInfo))
        ' The blank name in the new row blocks the whole save, so the removal of 001 in the same
        ' edit is not written either.
        f.dgvInfo.Rows.Add("003", "", "三车间")
        f.dgvInfo.Rows.RemoveAt(0)
        Assert.Single(Modal(Sub() f.btnSave.PerformClick()))
        Assert.Equal({"001|张三丰|一车间"}, Rows("SELECT * FROM 人员"))
        main.Close()
    End Sub

    <Fact>
    Sub ProductIsEditedAndSaved()
        Dim main = StartMain()
        Dim f = Open(Of FrmCPSZ)(main, main.tsmCPSZ)
        ' Editing with an empty list leaves the code box empty instead of failing.
        f.tsbEdit.PerformClick()
        Assert.Equal("", f.txtBM.Text)
        For Each code In {"P1", "P2", "P3"}
            Exec("INSERT INTO 产品 (编码, 名称, 数量, 停用) VALUES (@p0, @p1, 10, '否')", code, "产品" & code)
        Next
        ' Rows inserted behind the screen appear only after a refresh.
        f.tsbRefresh.PerformClick()
        Assert.Equal(3, Rows(f.dgvInfo).Length)
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(1).Cells(0)
        f.tsbEdit.PerformClick()
        Assert.Equal({"P2", "产品P2", "10", "否"}, {f.txtBM.Text, f.txtMC.Text, f.txtSL.Text, f.cboStop.Text})
        f.txtMC.Text = "新名称"
        f.txtSL.Text = "25"
        f.btnSave.PerformClick()
        Dim expected = {"P1|产品P1|10", "P2|新名称|25", "P3|产品P3|10"}
        Assert.Equal(expected, Rows("SELECT 编码, 名称, 数量 FROM 产品 ORDER BY 编码"))
        ' The grid row must begin with the code, the new name, five empty cells and then the new
        ' quantity.
        Assert.StartsWith("P2|新名称||||||25|", Rows(f.dgvInfo)(1))
        ' A blank name is refused with one message, and the table keeps the earlier values.
        f.txtMC.Text = " "
        Assert.Single(Modal(Sub() f.btnSave.PerformClick()))
        Assert.Equal(expected, Rows("SELECT 编码, 名称, 数量 FROM 产品 ORDER BY 编码"))
        main.Close()
    End Sub

    <Fact>
    Sub PieceRateIsEditedAndSaved()
        Dim main = StartMain()
        ' One multi-row insert seeds two processes, and the screen lists them as soon as it opens.
        Exec("INSERT INTO 工序 (编码, 名称, 工价) VALUES ('G1', '车削', 0.5), ('G2', '钻孔', 0.8)")
        Dim f = Open(Of FrmJGMX)(main, main.tsmJGMX)
        Assert.Equal(2, Rows(f.dgvInfo).Length)
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(1).Cells(0)
        f.tsbEdit.PerformClick()
        Assert.Equal({"G2", "钻孔", "0.8"}, {f.txtBM.Text, f.txtMC.Text, f.txtJG.Text})
        f.txtJG.Text = "1.25"
        f.btnSave.PerformClick()
        Dim expected = {"G1|0.5", "G2|1.25"}
        Assert.Equal(expected, Rows("SELECT 编码, 工价 FROM 工序 ORDER BY 编码"))
        Assert.StartsWith("G2|钻孔|||1.25|", Rows(f.dgvInfo)(1))
        ' A non-numeric rate is refused with one message, and the stored rates do not change.
        f.txtJG.Text = "abc"
        Assert.Single(Modal(Sub() f.btnSave.PerformClick()))
        Assert.Equal(expected, Rows("SELECT 编码, 工价 FROM 工序 ORDER BY 编码"))
        main.Close()
    End Sub

    <Fact>
    Sub DictionaryEntriesAreAddedDeletedAndSaved()
        Dim main = StartMain()
        Dim f = Open(Of FrmSJZD)(main, main.tsmSJZD)
        ' add clicks an add entry and then fills the last row of the DataView's table. A Nothing
        ' category keeps whatever the click put there.
        Dim add = Sub(item As ToolStripItem, category As String, name As String)
                      item.PerformClick()
                      Dim row = CType(f.dgvInfo.DataSource, DataView).Table.Rows.Cast(Of DataRow)().Last()
                      If category IsNot Nothing Then row("类别") = category
                      row("名称") = name
                  End Sub
        ' pick makes a category current in the left grid and returns the right grid's rows without
        ' their first cell.
        Dim pick = Function(category As String)
                       f.dgvLB.CurrentCell = f.dgvLB.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = category).Cells(0)
                       Return Rows(f.dgvInfo).Select(Function(r) r.Substring(r.IndexOf("|") + 1)).ToArray()
                   End Function
        add(f.tsbAdd, "部门", "一车间")
        add(f.tsmAdd_lb, "工种", "车工")
        f.tsbSave.PerformClick()
        f.tsbClose.PerformClick()
        f = Open(Of FrmSJZD)(main, main.tsmSJZD)
        Assert.Equal({"工种", "部门"}, Rows(f.dgvLB))
        Assert.Equal({"工种|车工"}, pick("工种"))
        ' No category was picked after reopening, so the new row takes the first listed category,
        ' 工种.
        add(f.tsbAdd, Nothing, "钳工")
        ' Saving through the category menu must store 钳工 as well.
        f.tsmSave_lb.PerformClick()
        Assert.Equal({"部门|一车间"}, pick("部门"))
        Assert.Equal({"工种|车工", "工种|钳工"}, pick("工种"))
        ' The right grid still shows 工种, whose first row is 车工, so 钳工 is the one that remains.
        f.dgvInfo.CurrentCell = f.dgvInfo.Rows(0).Cells("名称")
        f.tsbDel.PerformClick()
        f.tsbSave.PerformClick()
        f.tsbClose.PerformClick()
        f = Open(Of FrmSJZD)(main, main.tsmSJZD)
        Dim expected = {"部门|一车间", "工种|钳工"}
        Assert.Equal(expected, Rows("SELECT 类别, 名称 FROM 数据字典 ORDER BY 编号"))
        ' An empty name is refused with one message, and no entry is added.
        add(f.tsbAdd, "部门", "")
        Assert.Single(Modal(Sub() f.tsbSave.PerformClick()))
        Assert.Equal(expected, Rows("SELECT 类别, 名称 FROM 数据字典 ORDER BY 编号"))
        main.Close()
    End Sub

    <Fact>
    Sub ScanQueryListsRecordsByDocumentOrTotalsByPerson()
        Dim main = StartMain()
        Exec("INSERT INTO 人员 (编码, 姓名) VALUES ('001', '张三'), ('002', '李四')")
        Exec("INSERT INTO 工序 (编码, 名称) VALUES ('G1', '车削')")
        ' D1 falls outside the range searched next, and D2 has two people.
        Exec("INSERT INTO 计件记录 (单号, 日期, 人员编码, 工序编码, 数量) VALUES ('D1', '2026-01-01', '001', 'G1', 5), " &
             "('D2', '2026-01-02', '001', 'G1', 3), ('D2', '2026-01-02', '002', 'G1', 4), ('D3', '2026-01-03', '002', 'G1', 7)")
        Dim f = Open(Of FrmSMCX)(main, main.tsmSMCX)
        ' Both end days are included, so D2 and D3 are listed and D1 is not.
        f.dtpBegin.Value = New Date(2026, 1, 2)
        f.dtpEnd.Value = New Date(2026, 1, 3)
        f.btnFind.PerformClick()
        Assert.Equal({"2026-01-02|D2|张三|车削|3", "2026-01-02|D2|李四|车削|4", "2026-01-03|D3|李四|车削|7"}, Rows(f.dgvInfo))
        f.txtDH.Text = "D3"
        f.btnFind.PerformClick()
        Assert.Equal({"2026-01-03|D3|李四|车削|7"}, Rows(f.dgvInfo))
        ' Switching to per-person totals regroups at once without Find and drops the D3 filter: 李四
        ' gets 4 + 7 = 11, and 张三 gets 3.
        f.rdbRY.Checked = True
        Assert.Equal({"001|张三|3", "002|李四|11"}, Rows(f.dgvInfo))
        ' A range with no records empties the grid.
        f.dtpBegin.Value = New Date(2025, 1, 1)
        f.dtpEnd.Value = New Date(2025, 12, 31)
        f.btnFind.PerformClick()
        Assert.Empty(Rows(f.dgvInfo))
        main.Close()
    End Sub

    <Fact>
    Sub PasswordIsChangedOnlyWithTheRightOldOneAndAMatchingRepeat()
        Dim main = StartMain()
        ' change fills in and answers the password window. It returns the window's title first,
        ' then any message boxes.
        Dim change = Function(old As String, pw As String, repeat As String) Modal(
            Sub() main.tsmXGMM.PerformClick(),
            Sub(f)
                Dim x As FrmXGMM = f
                x.txtYMM.Text = old
                x.txtNewPW.Text = pw
                x.txtPWRE.Text = repeat
                x.btnSave.PerformClick()
                If x.Visible Then x.btnClose.PerformClick()
            End Sub)
        ' The initial password is empty, so a matching change gives the title plus one message.
        Assert.Equal(2, change("", "abc", "abc").Count)
        Assert.Equal({"abc"}, Rows("SELECT 密码 FROM 用户 WHERE 编码 = 'admin'"))
        Dim wrongOld = change("xyz", "def", "def")
        Dim mismatch = change("abc", "def", "deg")
        ' A wrong old password and a mismatched repeat show different messages, and neither one
        ' changes the stored password.
        Assert.NotEqual(wrongOld(1), mismatch(1))
        Assert.Equal({"abc"}, Rows("SELECT 密码 FROM 用户 WHERE 编码 = 'admin'"))
        main.Close()
    End Sub
End Class
