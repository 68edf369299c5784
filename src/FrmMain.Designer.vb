<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuInfo As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGLB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCPSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRYSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJGMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSJLR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbJJLR As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbRBB As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCPSZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbRYSZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbJGMX As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tls7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslIE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslReg As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslZT As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslUnit As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerNow As System.Windows.Forms.Timer
    Friend WithEvents tsmQXFP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmYHGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRJZC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeJM As System.Windows.Forms.Timer
    Friend WithEvents tls8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSJBF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGRJJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBYGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXGMM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBHGYY As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmBMSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmYBB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGRHZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRBB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmJJGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmLRJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJSGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJSJL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGZSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmQTGZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXMCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbQJLR As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCPGX As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmCPGX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmJJKJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmCPCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBHGCP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCPMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMPCK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMPCKCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmWindows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSPPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCZPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPLTB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSJZD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSMJJ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSMCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGSCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGSB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSMGX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmRemote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbRemote As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tsmSZ = New ToolStripMenuItem With {.Text = "系统设置"}
        Me.tsmYHGL = New ToolStripMenuItem With {.Text = "用户管理"}
        Me.tsmQXFP = New ToolStripMenuItem With {.Text = "权限分配"}
        Me.tsmXGMM = New ToolStripMenuItem With {.Text = "修改密码"}
        Me.tsmBMSZ = New ToolStripMenuItem With {.Text = "部门设置"}
        Me.tsmSJZD = New ToolStripMenuItem With {.Text = "数据字典"}
        Me.tsmOption = New ToolStripMenuItem With {.Text = "选项"}
        Me.tsmSJBF = New ToolStripMenuItem With {.Text = "数据备份"}
        Me.tsmCSH = New ToolStripMenuItem With {.Text = "初始化"}
        Me.tsmExit = New ToolStripMenuItem With {.Text = "退出"}
        Me.tsmJGLB = New ToolStripMenuItem With {.Text = "加工类别"}
        Me.tsmCPSZ = New ToolStripMenuItem With {.Text = "产品设置"}
        Me.tsmRYSZ = New ToolStripMenuItem With {.Text = "人员设置"}
        Me.tsmJGMX = New ToolStripMenuItem With {.Text = "工价明细"}
        Me.tsmCPGX = New ToolStripMenuItem With {.Text = "产品工序"}
        Me.tsmGZSZ = New ToolStripMenuItem With {.Text = "工资设置"}
        Me.tsmSJLR = New ToolStripMenuItem With {.Text = "数据录入"}
        Me.tsmLRJL = New ToolStripMenuItem With {.Text = "录入记录"}
        Me.tsmJJKJ = New ToolStripMenuItem With {.Text = "计件快捷"}
        Me.tsmSMJJ = New ToolStripMenuItem With {.Text = "扫描计件"}
        Me.tsmSMGX = New ToolStripMenuItem With {.Text = "扫描工序"}
        Me.tsmJSJL = New ToolStripMenuItem With {.Text = "计时记录"}
        Me.tsmMPCK = New ToolStripMenuItem With {.Text = "毛坯出库"}
        Me.tsmGZ = New ToolStripMenuItem With {.Text = "工资"}
        Me.tsmJJGZ = New ToolStripMenuItem With {.Text = "计件工资"}
        Me.tsmJSGZ = New ToolStripMenuItem With {.Text = "计时工资"}
        Me.tsmQTGZ = New ToolStripMenuItem With {.Text = "其他工资"}
        Me.tsmBYGZ = New ToolStripMenuItem With {.Text = "本月工资"}
        Me.tsmCX = New ToolStripMenuItem With {.Text = "查询"}
        Me.tsmXMCX = New ToolStripMenuItem With {.Text = "项目查询"}
        Me.tsmSMCX = New ToolStripMenuItem With {.Text = "扫描查询"}
        Me.tsmCPCX = New ToolStripMenuItem With {.Text = "产品查询"}
        Me.tsmCPMX = New ToolStripMenuItem With {.Text = "产品明细"}
        Me.tsmGSCX = New ToolStripMenuItem With {.Text = "工时查询"}
        Me.tsmGSB = New ToolStripMenuItem With {.Text = "工时表"}
        Me.tsmGRJJ = New ToolStripMenuItem With {.Text = "个人计件"}
        Me.tsmGRHZ = New ToolStripMenuItem With {.Text = "个人汇总"}
        Me.tsmRBB = New ToolStripMenuItem With {.Text = "日报表"}
        Me.tsmYBB = New ToolStripMenuItem With {.Text = "月报表"}
        Me.tsmBHGCP = New ToolStripMenuItem With {.Text = "不合格产品"}
        Me.tsmBHGYY = New ToolStripMenuItem With {.Text = "不合格原因"}
        Me.tsmMPCKCX = New ToolStripMenuItem With {.Text = "毛坯出库查询"}
        Me.tsmWindows = New ToolStripMenuItem With {.Text = "窗口"}
        Me.tsmCD = New ToolStripMenuItem With {.Text = "层叠"}
        Me.tsmSPPP = New ToolStripMenuItem With {.Text = "水平平铺"}
        Me.tsmCZPP = New ToolStripMenuItem With {.Text = "垂直平铺"}
        Me.tsmPLTB = New ToolStripMenuItem With {.Text = "排列图标"}
        Me.tsmHelp = New ToolStripMenuItem With {.Text = "帮助"}
        Me.tsmBZ = New ToolStripMenuItem With {.Text = "帮助"}
        Me.tsmRJZC = New ToolStripMenuItem With {.Text = "软件注册"}
        Me.tsmRemote = New ToolStripMenuItem With {.Text = "远程协助"}
        Me.tsmAbout = New ToolStripMenuItem With {.Text = "关于"}
        Me.tls1 = New ToolStripSeparator
        Me.tls2 = New ToolStripSeparator
        Me.tls3 = New ToolStripSeparator
        Me.tls4 = New ToolStripSeparator
        Me.tls5 = New ToolStripSeparator
        Me.tls6 = New ToolStripSeparator
        Me.tls8 = New ToolStripSeparator
        Me.ToolStripMenuItem1 = New ToolStripSeparator
        Me.ToolStripMenuItem2 = New ToolStripSeparator
        Me.ToolStripMenuItem3 = New ToolStripSeparator
        Me.ToolStripMenuItem4 = New ToolStripSeparator
        Me.ToolStripMenuItem5 = New ToolStripSeparator
        Me.ToolStripMenuItem6 = New ToolStripSeparator
        Me.ToolStripMenuItem7 = New ToolStripSeparator
        Me.ToolStripMenuItem8 = New ToolStripSeparator
        Me.tsmSZ.DropDownItems.AddRange(New ToolStripItem() {Me.tsmYHGL, Me.tsmQXFP, Me.tsmXGMM, Me.tls1, Me.tsmBMSZ, Me.tsmSJZD, Me.tsmOption, Me.ToolStripMenuItem4, Me.tsmSJBF, Me.ToolStripMenuItem8, Me.tsmCSH, Me.tls8, Me.tsmExit})
        Me.tsmJGLB.DropDownItems.AddRange(New ToolStripItem() {Me.tsmCPSZ, Me.tsmRYSZ, Me.tls2, Me.tsmJGMX, Me.tsmCPGX, Me.ToolStripMenuItem1, Me.tsmGZSZ})
        Me.tsmSJLR.DropDownItems.AddRange(New ToolStripItem() {Me.tsmLRJL, Me.tsmJJKJ, Me.tls3, Me.tsmSMJJ, Me.tsmSMGX, Me.ToolStripMenuItem2, Me.tsmJSJL, Me.tsmMPCK})
        Me.tsmGZ.DropDownItems.AddRange(New ToolStripItem() {Me.tsmJJGZ, Me.tsmJSGZ, Me.tls4, Me.tsmQTGZ, Me.tsmBYGZ})
        Me.tsmCX.DropDownItems.AddRange(New ToolStripItem() {Me.tsmXMCX, Me.tsmSMCX, Me.tls5, Me.tsmCPCX, Me.tsmCPMX, Me.tsmGSCX, Me.tsmGSB, Me.ToolStripMenuItem5, Me.tsmGRJJ, Me.tsmGRHZ, Me.tsmRBB, Me.tsmYBB, Me.tls6, Me.tsmBHGCP, Me.tsmBHGYY, Me.ToolStripMenuItem7, Me.tsmMPCKCX})
        Me.tsmWindows.DropDownItems.AddRange(New ToolStripItem() {Me.tsmCD, Me.tsmSPPP, Me.tsmCZPP, Me.tsmPLTB})
        Me.tsmHelp.DropDownItems.AddRange(New ToolStripItem() {Me.tsmBZ, Me.tsmRJZC, Me.tsmRemote, Me.ToolStripMenuItem3, Me.ToolStripMenuItem6, Me.tsmAbout})
        Me.MenuInfo = New MenuStrip With {.MdiWindowListItem = Me.tsmWindows}
        Me.MenuInfo.Items.AddRange(New ToolStripItem() {Me.tsmSZ, Me.tsmJGLB, Me.tsmSJLR, Me.tsmGZ, Me.tsmCX, Me.tsmWindows, Me.tsmHelp})
        Me.tsbJJLR = New ToolStripButton With {.Text = "计件录入"}
        Me.tsbQJLR = New ToolStripButton With {.Text = "请假录入"}
        Me.tsbRBB = New ToolStripButton With {.Text = "日报表"}
        Me.ToolStripSeparator1 = New ToolStripSeparator
        Me.tsbCPSZ = New ToolStripButton With {.Text = "产品设置"}
        Me.tsbRYSZ = New ToolStripButton With {.Text = "人员设置"}
        Me.tsbJGMX = New ToolStripButton With {.Text = "工价明细"}
        Me.tsbCPGX = New ToolStripButton With {.Text = "产品工序"}
        Me.ToolStripSeparator2 = New ToolStripSeparator
        Me.tsbRemote = New ToolStripButton With {.Text = "远程协助"}
        Me.tls7 = New ToolStripSeparator
        Me.tsbExit = New ToolStripButton With {.Text = "退出"}
        Me.Tools = New ToolStrip
        Me.Tools.Items.AddRange(New ToolStripItem() {Me.tsbJJLR, Me.tsbQJLR, Me.tsbRBB, Me.ToolStripSeparator1, Me.tsbCPSZ, Me.tsbRYSZ, Me.tsbJGMX, Me.tsbCPGX, Me.ToolStripSeparator2, Me.tsbRemote, Me.tls7, Me.tsbExit})
        Me.tslName = New ToolStripStatusLabel With {.Text = "用户"}
        Me.tslZT = New ToolStripStatusLabel With {.Text = "状态"}
        Me.tslUnit = New ToolStripStatusLabel With {.Text = "单位"}
        Me.tslReg = New ToolStripStatusLabel With {.Text = "注册"}
        Me.tslIE = New ToolStripStatusLabel
        Me.tslTime = New ToolStripStatusLabel With {.Text = "时间"}
        Me.stsZT = New StatusStrip
        Me.stsZT.Items.AddRange(New ToolStripItem() {Me.tslName, Me.tslZT, Me.tslUnit, Me.tslReg, Me.tslIE, Me.tslTime})
        Me.TimerNow = New Timer(Me.components)
        Me.TimeJM = New Timer(Me.components)
        Me.IsMdiContainer = True
        Me.Controls.AddRange(New Control() {Me.stsZT, Me.Tools, Me.MenuInfo})
        Me.MainMenuStrip = Me.MenuInfo
        Me.ClientSize = New Size(1000, 700)
        Me.Text = "计件工资管理软件"
    End Sub
End Class
