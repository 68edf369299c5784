' Main MDI window of the program. A shared constructor starts the ZalbeRa library once, and Load
' then creates the database object. Menu and toolbar clicks either open a modal dialog (create it,
' ShowDialog, then Dispose) or pass a new form to ShowChild, which places it inside this window.
' Several public click handlers only forward to private ones in the "打开窗口" region, passing Nothing
' because those handlers ignore their arguments. The remaining commands arrange the child windows
' or start Windows Remote Assistance.
Imports System.Management
Imports ZalbeRa
Imports SimpleUpdater

Partial Public Class FrmMain
    Private DB As DataBase
    Private view As DataView
    Dim notiWin As DeviceNotify
    Dim OnBehalfUser As String     '委托的职员
    Dim OnBehalfUserName As String '委托的名称

    ''' <summary>
    ''' A shared constructor runs once, before the first FrmMain is created, so ZalbeRa.Startup
    ''' finishes before Load or any click handler can run.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub

    ''' <summary>
    ''' 打开数据库，第一次运行时建库。
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Load fires before the form is first shown, so DB is set before the user can click any
        ' menu item. It is held for the life of the form.
        DB = New DataBase()
    End Sub

    ''' <summary>
    ''' One handler serves both the menu item and the toolbar button. Closing the MDI parent also
    ''' closes every open child window.
    ''' </summary>
    Private Sub tsmExit_Click(sender As Object, e As EventArgs) Handles tsmExit.Click, tsbExit.Click
        Me.Close()
    End Sub

    Private Sub tsmRemote_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmRemote.Click, tsbRemote.Click
        ' Both arguments are Nothing because RemoteAssistance uses neither.
        RemoteAssistance(Nothing, Nothing)
    End Sub

    Private Sub tsmCPSZ1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCPSZ.Click, tsbCPSZ.Click
        ' The menu item and the toolbar button both forward to the private handler, so the form
        ' they open is chosen in one place.
        tsmCPSZ_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmRYSZ1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmRYSZ.Click, tsbRYSZ.Click
        tsmRYSZ_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmYHGL1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmYHGL.Click
        tsmYHGL_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmJJGZ1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmJJGZ.Click
        tsmJJGZ_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmRJZC1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmRJZC.Click
        ' ShowDialog blocks until the dialog closes. A form shown this way is not disposed on
        ' close, so Dispose is called explicitly.
        Dim frm As New FrmReg()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tsmAbout1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmAbout.Click
        Dim frm As New AboutBox1()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tsmExit1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub tsmSJBF1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSJBF.Click
        Dim frm As New FrmBakUp()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tsmXGMM1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmXGMM.Click
        Dim frm As New FrmXGMM()
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub tsmJJKJ1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmJJKJ.Click, tsbJJLR.Click
        ' The JJKJ menu item and the JJLR toolbar button reach tsmLRJL_Click. They open the same
        ' FrmSMJJ as the LRJL and SMJJ menu items.
        tsmLRJL_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmXMCX1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmXMCX.Click
        tsmXMCX_Click(Nothing, Nothing)
    End Sub

    Private Sub tsmCD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCD.Click
        ' LayoutMdi moves only this form's MDI children, not the main window itself.
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TsmTileH_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSPPP.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub TsmTileV_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCZPP.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TsmArrangeIcons_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmPLTB.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub tsmCPGX1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCPGX.Click, tsbCPGX.Click
        tsmCPGX_Click(Nothing, Nothing)
    End Sub

#Region "打开窗口"
    ''' <summary>
    ''' 以主窗口的子窗口打开。
    ''' </summary>
    Private Sub ShowChild(ByVal frm As Form)
        ' MdiParent is set before Show so the form opens inside this window's client area. Callers
        ' pass a new instance on each click, so clicking twice opens two copies.
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub tsmCPSZ_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowChild(New FrmCPSZ())
    End Sub

    Private Sub tsmRYSZ_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowChild(New FrmRYSZ())
    End Sub

    Private Sub tsmYHGL_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowChild(New FrmUser())
    End Sub

    Private Sub tsmJJGZ_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowChild(New FrmGRMX())
    End Sub

    Private Sub tsmXMCX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSMCX.Click
        ' Reached directly from tsmSMCX, and from tsmXMCX through tsmXMCX1_Click, so both menu
        ' items open FrmSMCX.
        ShowChild(New FrmSMCX())
    End Sub

    Private Sub tsmCPGX_Click(ByVal sender As Object, ByVal e As EventArgs)
        ShowChild(New FrmCPGX())
    End Sub

    Private Sub tsmLRJL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmLRJL.Click, tsmSMJJ.Click
        ShowChild(New FrmSMJJ())
    End Sub

    Private Sub tsmCPCX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmCPCX.Click
        ShowChild(New FrmCPCX())
    End Sub

    Private Sub tsmJGMX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmJGMX.Click, tsbJGMX.Click
        ShowChild(New FrmJGMX())
    End Sub

    Private Sub tsmSJZD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSJZD.Click
        ShowChild(New FrmSJZD())
    End Sub

    Private Sub tsmGSCX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmGSCX.Click
        ShowChild(New FrmGSCX())
    End Sub

    Private Sub tsmGSB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmGSB.Click
        ShowChild(New FrmGSB())
    End Sub

    Private Sub tsmOption_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmOption.Click
        ShowChild(New FrmOption())
    End Sub
#End Region

    ''' <summary>
    ''' 启动 Windows 远程协助，由用户邀请他人帮助。
    ''' </summary>
    Private Sub RemoteAssistance(ByVal sender As Object, ByVal e As EventArgs)
        ' The /novice switch starts Remote Assistance in the mode where this user invites a
        ' helper. Process.Start returns at once and does not wait for msra.exe to exit.
        Process.Start("msra.exe", "/novice")
    End Sub
End Class
