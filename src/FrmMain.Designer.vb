<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuInfo = New System.Windows.Forms.MenuStrip()
        Me.tsmSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmXGMM = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmReg = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmQXFP = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCZRZ = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmBF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSJZD = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tools = New System.Windows.Forms.ToolStrip()
        Me.tsbExit = New System.Windows.Forms.ToolStripButton()
        Me.stsZT = New System.Windows.Forms.StatusStrip()
        Me.tslInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabLeft = New System.Windows.Forms.TabControl()
        Me.TabWork = New System.Windows.Forms.TabPage()
        Me.trvWork = New System.Windows.Forms.TreeView()
        Me.TabQuery = New System.Windows.Forms.TabPage()
        Me.trvQuery = New System.Windows.Forms.TreeView()
        Me.TabSystem = New System.Windows.Forms.TabPage()
        Me.trvSystem = New System.Windows.Forms.TreeView()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        '
        'MenuInfo
        '
        Me.MenuInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSystem, Me.tsmTools})
        Me.tsmSystem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmXGMM, Me.tsmReg, Me.tsmQXFP, Me.tsmCZRZ, Me.tsmBF, Me.ToolStripMenuItem20, Me.tsmClose})
        Me.tsmSystem.Text = "系统(&S)"
        Me.tsmXGMM.Text = "修改密码"
        Me.tsmReg.Text = "提示设置"
        Me.tsmQXFP.Text = "权限分配"
        Me.tsmCZRZ.Text = "操作日志"
        Me.tsmBF.Text = "数据备份"
        Me.tsmClose.Text = "退出"
        Me.tsmTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSJZD})
        Me.tsmTools.Text = "工具(&T)"
        Me.tsmSJZD.Text = "数据字典"
        '
        'Tools
        '
        Me.Tools.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbExit})
        Me.tsbExit.Text = "退出"
        '
        'stsZT
        '
        Me.stsZT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslInfo})
        '
        'TabLeft
        '
        Me.TabLeft.Controls.Add(Me.TabWork)
        Me.TabLeft.Controls.Add(Me.TabQuery)
        Me.TabLeft.Controls.Add(Me.TabSystem)
        Me.TabLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.TabLeft.Width = 180
        Me.TabWork.Controls.Add(Me.trvWork)
        Me.TabWork.Text = "工作"
        Me.trvWork.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvWork.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("会员登记"), New System.Windows.Forms.TreeNode("会员充值"), New System.Windows.Forms.TreeNode("会员消费"), New System.Windows.Forms.TreeNode("积分兑换")})
        Me.TabQuery.Controls.Add(Me.trvQuery)
        Me.TabQuery.Text = "查询"
        Me.trvQuery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvQuery.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("充值消费查询"), New System.Windows.Forms.TreeNode("积分明细"), New System.Windows.Forms.TreeNode("积分兑换查询")})
        Me.TabSystem.Controls.Add(Me.trvSystem)
        Me.TabSystem.Text = "系统"
        Me.trvSystem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvSystem.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("创建数据库"), New System.Windows.Forms.TreeNode("系统初始化")})
        '
        'FrmMain
        '
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.TabLeft)
        Me.Controls.Add(Me.Tools)
        Me.Controls.Add(Me.stsZT)
        Me.Controls.Add(Me.MenuInfo)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuInfo
        Me.Text = "会员管理系统"
    End Sub

    Friend WithEvents tsmView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZTL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmContrl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuInfo As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmXGMM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmReg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmYHGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmQXFP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmCZRZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCSH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmQH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmXTXX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmWindows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmCD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSPPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCZPP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPLTB As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmBZZT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stsZT As System.Windows.Forms.StatusStrip
    Friend WithEvents tslInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslReg As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslIE As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslUnit As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tslTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents trvWork As System.Windows.Forms.TreeView
    Friend WithEvents TabWork As System.Windows.Forms.TabPage
    Public WithEvents notify As System.Windows.Forms.NotifyIcon
    Friend WithEvents trvSystem As System.Windows.Forms.TreeView
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents TabSystem As System.Windows.Forms.TabPage
    Friend WithEvents trvQuery As System.Windows.Forms.TreeView
    Friend WithEvents TabLeft As System.Windows.Forms.TabControl
    Friend WithEvents TabQuery As System.Windows.Forms.TabPage
    Friend WithEvents TimeJM As System.Windows.Forms.Timer
    Friend WithEvents tsbSRCX As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimeNow As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Tools As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbHYCZ As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHYXF As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCXTJ As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbCale As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbBak As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmSJZD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工作ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHYCZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHYXF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查询ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbHYGL As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmCZXF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJFMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHYGL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmJPSZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJFDH As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSRCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDHCX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
End Class
