Imports System.IO
Imports System.Reflection
Imports System.Runtime.CompilerServices

Public Class WindowTests
    ''' <summary>
    ''' Every control the window declares is made and placed, and every button and menu entry has its text.
    ''' </summary>
    Private Shared Sub AssertLaidOut(ByVal f As Form)
        ' Only fields marked with AccessedThroughPropertyAttribute, the ones backing WithEvents
        ' controls, are checked.
        For Each field In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic).Where(Function(x) x.IsDefined(GetType(AccessedThroughPropertyAttribute)))
            Dim value = field.GetValue(f)
            Dim name = f.Name & "." & field.Name
            Assert.True(value IsNot Nothing, name)
            ' Context menus are exempt from the parent check because they are shown on their own.
            If TypeOf value Is Control AndAlso Not TypeOf value Is ContextMenuStrip Then Assert.True(value.Parent IsNot Nothing, name)
            If TypeOf value Is ToolStripItem Then Assert.True(value.Owner IsNot Nothing, name)
            If TypeOf value Is ButtonBase OrElse TypeOf value Is ToolStripButton OrElse TypeOf value Is ToolStripMenuItem Then Assert.True(value.Text <> "", name)
        Next
    End Sub

    <Fact>
    Sub EveryMenuEntryOpensItsScreenWhichClosesByItsOwnButton()
        Dim main = StartMain()
        AssertLaidOut(main)
        ' Each tuple gives the entry to click, the child type it must open, and the control that
        ' closes it. Several entries open the same screen.
        For Each entry In {("tsmCPSZ", GetType(FrmCPSZ), "btnClose"), ("tsbCPSZ", GetType(FrmCPSZ), "btnClose"),
                           ("tsmRYSZ", GetType(FrmRYSZ), "btnClose"), ("tsbRYSZ", GetType(FrmRYSZ), "btnClose"),
                           ("tsmYHGL", GetType(FrmUser), "btnQuit"), ("tsmJJGZ", GetType(FrmGRMX), "btnQuit"),
                           ("tsmXMCX", GetType(FrmSMCX), "btnQuit"), ("tsmSMCX", GetType(FrmSMCX), "btnQuit"),
                           ("tsmCPGX", GetType(FrmCPGX), "btnClose"), ("tsbCPGX", GetType(FrmCPGX), "btnClose"),
                           ("tsmJJKJ", GetType(FrmSMJJ), "tsbClose"), ("tsbJJLR", GetType(FrmSMJJ), "tsbClose"),
                           ("tsmLRJL", GetType(FrmSMJJ), "tsbClose"), ("tsmSMJJ", GetType(FrmSMJJ), "tsbClose"),
                           ("tsmCPCX", GetType(FrmCPCX), "btnQuit"), ("tsmJGMX", GetType(FrmJGMX), "tsbClose"),
                           ("tsbJGMX", GetType(FrmJGMX), "tsbClose"), ("tsmSJZD", GetType(FrmSJZD), "tsbClose"),
                           ("tsmGSCX", GetType(FrmGSCX), "btnQuit"), ("tsmGSB", GetType(FrmGSB), "btnQuit"),
                           ("tsmOption", GetType(FrmOption), Nothing)}
            Member(main, entry.Item1).PerformClick()
            Application.DoEvents()
            ' Single also proves the previous child was closed, so each entry starts on an empty
            ' MDI area.
            Dim f = main.MdiChildren.Single()
            Assert.IsType(entry.Item2, f)
            AssertLaidOut(f)
            ' FrmOption has no closing control named here, so it is closed directly.
            If entry.Item3 Is Nothing Then f.Close() Else Member(f, entry.Item3).PerformClick()
            ' Checking IsDisposed rather than hidden proves the screen really closed.
            Assert.True(f.IsDisposed, entry.Item1)
        Next
        ' These entries open modal dialogs instead of MDI children. Modal hands each one to the
        ' callback, which checks it and closes it.
        For Each entry In {("tsmXGMM", GetType(FrmXGMM)), ("tsmSJBF", GetType(FrmBakUp)), ("tsmRJZC", GetType(FrmReg)), ("tsmAbout", GetType(AboutBox1))}
            Dim shown As Form = Nothing
            Modal(Sub() Member(main, entry.Item1).PerformClick(), Sub(f)
                                                                      shown = f
                                                                      AssertLaidOut(f)
                                                                      f.Close()
                                                                  End Sub)
            Assert.IsType(entry.Item2, shown)
        Next
        ' The two print windows are constructed and checked without being shown.
        AssertLaidOut(New FrmPrintEmployee())
        AssertLaidOut(New FrmPrintGXMX())
        main.Close()
    End Sub

    <Fact>
    Sub RemoteAssistanceStartsMsraForANovice()
        ' A fresh folder becomes TMPDIR before the main window starts. The test expects msra.log
        ' in that folder to gain one "msra /novice" line per click.
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        Environment.SetEnvironmentVariable("TMPDIR", dir)
        Dim main = StartMain()
        Dim log = Path.Combine(dir, "msra.log")
        For Each item In {main.tsmRemote, CType(main.tsbRemote, ToolStripItem)}
            ' Counting the lines before each click lets the wait tell a new line from earlier
            ' ones.
            Dim before = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
            item.PerformClick()
            ' SpinUntil just gives up after ten seconds. A missing line fails at the final
            ' assertion.
            Threading.SpinWait.SpinUntil(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length > before, 10000)
        Next
        Assert.Equal({"msra /novice", "msra /novice"}, File.ReadAllLines(log))
        main.Close()
    End Sub

    <Fact>
    Sub AboutShowsTitleAndVersionAndClosesOnOK()
        Dim main = StartMain()
        Dim about As AboutBox1 = Nothing
        ' The dialog is closed through its OK button and checked after Modal returns.
        Modal(Sub() main.tsmAbout.PerformClick(), Sub(f)
                                                      about = f
                                                      about.OKButton.PerformClick()
                                                  End Sub)
        Assert.Contains("计件工资管理软件", about.Text)
        ' The version label must contain the assembly version that Load writes.
        Assert.Contains(GetType(FrmMain).Assembly.GetName().Version.ToString(), about.LabelVersion.Text)
        Assert.False(about.Visible)
        main.Close()
    End Sub

    <Fact>
    Sub RegistrationRefusesACodeAndAnEmptyCodeWithItsOwnMessage()
        Dim main = StartMain()
        ' Modal returns the window title, then the message for the entered code, then the one for
        ' the empty code.
        Dim seen = Modal(Sub() main.tsmRJZC.PerformClick(), Sub(f)
                                                                Dim reg As FrmReg = f
                                                                reg.txtZCM.Text = "1234-5678-90AB"
                                                                reg.btnReg.PerformClick()
                                                                reg.txtZCM.Text = ""
                                                                reg.btnReg.PerformClick()
                                                                reg.btnClose.PerformClick()
                                                            End Sub)
        Assert.Equal(3, seen.Count)
        Assert.NotEqual(seen(1), seen(2))
        main.Close()
    End Sub

    <Fact>
    Sub BackupCopiesTheDatabaseIntoTheFolder()
        Dim main = StartMain()
        Call New DataBase().ExecuteSql("INSERT INTO 人员 (编码, 姓名) VALUES (@p0, @p1)", "007", "李四")
        Dim dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        ' The first click has no folder and must only warn; the second click copies.
        Dim seen = Modal(Sub() main.tsmSJBF.PerformClick(), Sub(f)
                                                                Dim bak As FrmBakUp = f
                                                                bak.btnBak.PerformClick()
                                                                bak.txtPath.Text = dir
                                                                bak.btnBak.PerformClick()
                                                                bak.btnClose.PerformClick()
                                                            End Sub)
        Dim copy = Directory.GetFiles(dir).Single()
        ' The fourteen digits are the yyyyMMddHHmmss timestamp.
        Assert.Matches("计件工资_\d{14}\.db$", copy)
        ' The warning names no backup file, while the success message names the copy.
        Assert.DoesNotContain("计件工资_", seen(1))
        Assert.Contains(copy, seen(2))
        main.Close()
        ' Pointing DbPath at the copy shows that it holds the person inserted before the backup.
        DbPath = copy
        Assert.Equal({"007|李四|"}, Rows("SELECT * FROM 人员"))
    End Sub
End Class
