Imports System.Drawing

Public Class MainTests
    <Fact>
    Sub FirstStartCreatesTheDatabaseAndTheNextKeepsIt()
        Dim main = StartMain()
        Assert.Equal("计件工资管理软件", main.Text)
        Assert.True(main.IsMdiContainer)
        Assert.Same(main.MenuInfo, main.MainMenuStrip)
        Assert.Equal(7, main.MenuInfo.Items.Count)
        Assert.Contains(main.tsbExit, main.Tools.Items.Cast(Of ToolStripItem)())
        Assert.Contains(main.tslTime, main.stsZT.Items.Cast(Of ToolStripItem)())
        ' A fresh database comes from schema.sql with a single admin row whose last column is
        ' empty.
        Assert.Equal({"admin|系统管理员|"}, Rows("SELECT * FROM 用户"))
        Call New DataBase().ExecuteSql("INSERT INTO 人员 VALUES (@p0, @p1, @p2)", "001", "张三", "车间")
        main.Close()
        ' Reopening on the same DbPath must keep the inserted person, because schema.sql runs only
        ' when the file is missing.
        main = New FrmMain()
        main.Show()
        Assert.Equal({"001|张三|车间"}, Rows("SELECT * FROM 人员"))
        main.Close()
    End Sub

    <Fact>
    Sub ExitInMenuAndToolbarClosesTheMainWindow()
        ' Each exit control gets its own fresh main window, since a successful click disposes the
        ' window.
        For Each item In {"tsmExit", "tsbExit"}
            Dim main = StartMain()
            Member(main, item).PerformClick()
            Assert.True(main.IsDisposed)
        Next
    End Sub

    <Fact>
    Sub WindowMenuArrangesTheChildWindows()
        Dim main = StartMain()
        Dim a = Open(Of FrmCPCX)(main, main.tsmCPCX)
        Dim b = Open(Of FrmGSB)(main, main.tsmGSB)
        ' Cascading puts the later window below and to the right. The next two entries stack the
        ' windows vertically and then side by side.
        main.tsmCD.PerformClick()
        Assert.True(b.Left > a.Left AndAlso b.Top > a.Top)
        main.tsmSPPP.PerformClick()
        Assert.True(a.Left = b.Left AndAlso a.Top <> b.Top)
        main.tsmCZPP.PerformClick()
        Assert.True(a.Top = b.Top AndAlso a.Left <> b.Left)
        ' This entry is only clicked; its layout is not asserted.
        main.tsmPLTB.PerformClick()
        main.Close()
    End Sub

    <Fact>
    Sub RowHeadersShowOneBasedRowNumbers()
        Dim main = StartMain()
        ' Ten people give row indexes 0 to 9, so the grid shows both one-digit and two-digit
        ' numbers.
        For i = 1 To 10
            Call New DataBase().ExecuteSql("INSERT INTO 人员 (编码, 姓名) VALUES (@p0, @p1)", i.ToString("00"), "人" & i)
        Next
        Dim grid = Open(Of FrmRYSZ)(main, main.tsmRYSZ).dgvInfo
        Dim bmp As New Bitmap(grid.Width, grid.Height)
        grid.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        ' Width of the dark pixels in the right half of a row header: the row with index 8 shows "9", the next "10".
        Dim inkWidth = Function(row As Integer)
                           Dim r = grid.GetRowDisplayRectangle(row, False)
                           Dim xs = From x In Enumerable.Range(grid.RowHeadersWidth \ 2, grid.RowHeadersWidth \ 2)
                                    From y In Enumerable.Range(r.Top, r.Height) Where bmp.GetPixel(x, y).GetBrightness() < 0.5 Select x
                           Return If(xs.Any(), xs.Max() - xs.Min() + 1, 0)
                       End Function
        ' Row 8's single digit must be 1 to 10 pixels wide, and row 9's two digits must be more
        ' than 2 pixels wider.
        Assert.InRange(inkWidth(8), 1, 10)
        Assert.True(inkWidth(9) > inkWidth(8) + 2)
        main.Close()
    End Sub
End Class
