<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHYCZ
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbHYXX = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIC = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboSex = New System.Windows.Forms.ComboBox()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabHYCZ = New System.Windows.Forms.TabPage()
        Me.dgvCZJL = New System.Windows.Forms.DataGridView()
        Me.pnlLeft_cz = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TabHYXF = New System.Windows.Forms.TabPage()
        Me.btnClose_xf = New System.Windows.Forms.Button()
        '
        'grbHYXX
        '
        Me.grbHYXX.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtIC, Me.Label7, Me.cboSex})
        Me.grbHYXX.Dock = System.Windows.Forms.DockStyle.Top
        Me.grbHYXX.Height = 55
        Me.grbHYXX.Text = "会员信息"
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Text = "卡号"
        Me.Label1.Width = 40
        Me.txtIC.Location = New System.Drawing.Point(50, 22)
        Me.txtIC.Width = 150
        Me.Label7.Location = New System.Drawing.Point(220, 25)
        Me.Label7.Text = "性别"
        Me.Label7.Width = 40
        Me.cboSex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSex.Items.AddRange(New Object() {"男", "女"})
        Me.cboSex.Location = New System.Drawing.Point(260, 22)
        Me.cboSex.Width = 60
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabHYCZ)
        Me.Tab.Controls.Add(Me.TabHYXF)
        Me.Tab.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TabHYCZ
        '
        Me.TabHYCZ.Controls.Add(Me.dgvCZJL)
        Me.TabHYCZ.Controls.Add(Me.pnlLeft_cz)
        Me.TabHYCZ.Text = "会员充值"
        Me.dgvCZJL.AllowUserToAddRows = False
        Me.dgvCZJL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCZJL.ReadOnly = True
        Me.pnlLeft_cz.Controls.Add(Me.btnCancel)
        Me.pnlLeft_cz.Controls.Add(Me.btnClose)
        Me.pnlLeft_cz.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlLeft_cz.Height = 35
        Me.btnCancel.Location = New System.Drawing.Point(5, 5)
        Me.btnCancel.Text = "取消"
        Me.btnClose.Location = New System.Drawing.Point(85, 5)
        Me.btnClose.Text = "关闭"
        '
        'TabHYXF
        '
        Me.TabHYXF.Controls.Add(Me.btnClose_xf)
        Me.TabHYXF.Text = "会员消费"
        Me.btnClose_xf.Location = New System.Drawing.Point(5, 5)
        Me.btnClose_xf.Text = "关闭"
        '
        'FrmHYCZ
        '
        Me.ClientSize = New System.Drawing.Size(650, 420)
        Me.Controls.Add(Me.Tab)
        Me.Controls.Add(Me.grbHYXX)
        Me.Text = "会员充值消费"
    End Sub
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCZJE As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtIC As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMobile As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtHYBZ As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboSex As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtXM As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grbHYCZ As System.Windows.Forms.GroupBox
    Friend WithEvents txtYE As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnFGS As System.Windows.Forms.Button
    Friend WithEvents btnGS As System.Windows.Forms.Button
    Friend WithEvents btnTK As System.Windows.Forms.Button
    Friend WithEvents txtZT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbJD As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents grbHYXX As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents grbLeft As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtKH As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtJF As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents dtpCSRQ As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtCS As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnMBGL As System.Windows.Forms.Button
    Friend WithEvents cboCZMB As System.Windows.Forms.ComboBox
    Friend WithEvents rdbMB As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPT As System.Windows.Forms.RadioButton
    Friend WithEvents txtBZ_cz As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHDJF As System.Windows.Forms.TextBox
    Friend WithEvents txtWX As System.Windows.Forms.TextBox
    Friend WithEvents txtZFB As System.Windows.Forms.TextBox
    Friend WithEvents txtYHK As System.Windows.Forms.TextBox
    Friend WithEvents txtXJ As System.Windows.Forms.TextBox
    Friend WithEvents grbZFFS As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHYLX As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtZFJE As System.Windows.Forms.TextBox
    Friend WithEvents grbHYXF As System.Windows.Forms.GroupBox
    Friend WithEvents grbJE_xf As System.Windows.Forms.GroupBox
    Friend WithEvents txtDZJE_xf As System.Windows.Forms.TextBox
    Friend WithEvents txtKNKK_xf As System.Windows.Forms.TextBox
    Friend WithEvents lblKNKK_xf As System.Windows.Forms.Label
    Friend WithEvents lblDZJE_xf As System.Windows.Forms.Label
    Friend WithEvents lblLSH_xf As System.Windows.Forms.Label
    Friend WithEvents txtYSJE_xf As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblHDJF_xf As System.Windows.Forms.Label
    Friend WithEvents txtHDJF_xf As System.Windows.Forms.TextBox
    Friend WithEvents txtSYJE_xf As System.Windows.Forms.Label
    Friend WithEvents grbZFFS_xf As System.Windows.Forms.GroupBox
    Friend WithEvents txtXJ_xf As System.Windows.Forms.TextBox
    Friend WithEvents lblWX_xf As System.Windows.Forms.Label
    Friend WithEvents txtYHK_xf As System.Windows.Forms.TextBox
    Friend WithEvents lblZFB_xf As System.Windows.Forms.Label
    Friend WithEvents lblBZ_xf As System.Windows.Forms.Label
    Friend WithEvents txtZFB_xf As System.Windows.Forms.TextBox
    Friend WithEvents txtWX_xf As System.Windows.Forms.TextBox
    Friend WithEvents txtBZ_xf As System.Windows.Forms.TextBox
    Friend WithEvents lblYHK_xf As System.Windows.Forms.Label
    Friend WithEvents lblXJ_xf As System.Windows.Forms.Label
    Friend WithEvents btnClose_xf As System.Windows.Forms.Button
    Friend WithEvents btnXF_xf As System.Windows.Forms.Button
    Friend WithEvents tctInfo_xf As System.Windows.Forms.TabControl
    Friend WithEvents TabLSXF As System.Windows.Forms.TabPage
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents pnlLeft_xf As System.Windows.Forms.Panel
    Friend WithEvents dgvXFJL As System.Windows.Forms.DataGridView
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabHYCZ As System.Windows.Forms.TabPage
    Friend WithEvents TabHYXF As System.Windows.Forms.TabPage
    Friend WithEvents tctLSCZ_cz As System.Windows.Forms.TabControl
    Friend WithEvents TabCZJL As System.Windows.Forms.TabPage
    Friend WithEvents dgvCZJL As System.Windows.Forms.DataGridView
    Friend WithEvents Splitter3 As System.Windows.Forms.Splitter
    Friend WithEvents pnlLeft_cz As System.Windows.Forms.Panel
    Friend WithEvents chkJZ_xf As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TimerIC As System.Windows.Forms.Timer
    Friend WithEvents ctmCZ As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPrint_cz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmClose_cz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ctmXF As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmPrint_XF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
End Class
