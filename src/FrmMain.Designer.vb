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
