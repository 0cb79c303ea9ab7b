<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCreatDb
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.lblID = New System.Windows.Forms.Label()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.lblPwd = New System.Windows.Forms.Label()
        Me.txtPwd = New System.Windows.Forms.TextBox()
        Me.btnClose = New System.Windows.Forms.Button()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblServer, Me.txtServer, Me.lblID, Me.txtID, Me.lblPwd, Me.txtPwd})
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Size = New System.Drawing.Size(300, 120)
        Me.GroupBox1.Text = "数据库服务器"
        Me.lblServer.Location = New System.Drawing.Point(10, 25)
        Me.lblServer.Text = "服务器地址"
        Me.txtServer.Location = New System.Drawing.Point(110, 22)
        Me.txtServer.Width = 170
        Me.lblID.Location = New System.Drawing.Point(10, 55)
        Me.lblID.Text = "登录名"
        Me.txtID.Location = New System.Drawing.Point(110, 52)
        Me.txtID.Width = 170
        Me.lblPwd.Location = New System.Drawing.Point(10, 85)
        Me.lblPwd.Text = "密码"
        Me.txtPwd.Location = New System.Drawing.Point(110, 82)
        Me.txtPwd.PasswordChar = "*"c
        Me.txtPwd.Width = 170
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(237, 140)
        Me.btnClose.Text = "关闭"
        '
        'FrmCreatDb
        '
        Me.ClientSize = New System.Drawing.Size(324, 175)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Text = "创建数据库"
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnBegin As System.Windows.Forms.Button
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents dgvInfo As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPwd As System.Windows.Forms.TextBox
    Friend WithEvents lblPwd As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cboLX As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
