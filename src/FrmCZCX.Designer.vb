<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCZCX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabYE = New System.Windows.Forms.TabPage()
        Me.dgvYE = New System.Windows.Forms.DataGridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnExcel = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TabCZ = New System.Windows.Forms.TabPage()
        Me.dgvCZ = New System.Windows.Forms.DataGridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtKH_cz = New System.Windows.Forms.TextBox()
        Me.btnCD_CZ = New System.Windows.Forms.Button()
        Me.btnOut_cz = New System.Windows.Forms.Button()
        Me.btnClose_cz = New System.Windows.Forms.Button()
        Me.TabXF = New System.Windows.Forms.TabPage()
        Me.dgvXF = New System.Windows.Forms.DataGridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnOut_xf = New System.Windows.Forms.Button()
        Me.btnClose_xf = New System.Windows.Forms.Button()
        Me.TabTK = New System.Windows.Forms.TabPage()
        Me.dgvTK = New System.Windows.Forms.DataGridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnOut_tk = New System.Windows.Forms.Button()
        Me.btnClose_tk = New System.Windows.Forms.Button()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabYE, Me.TabCZ, Me.TabXF, Me.TabTK})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'TabYE
        '
        Me.TabYE.Controls.Add(Me.dgvYE)
        Me.TabYE.Controls.Add(Me.Panel1)
        Me.TabYE.Text = "余额"
        Me.dgvYE.AllowUserToAddRows = False
        Me.dgvYE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvYE.ReadOnly = True
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnExcel, Me.btnClose})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Height = 35
        Me.btnExcel.Location = New System.Drawing.Point(5, 5)
        Me.btnExcel.Text = "导出"
        Me.btnClose.Location = New System.Drawing.Point(85, 5)
        Me.btnClose.Text = "关闭"
        '
        'TabCZ
        '
        Me.TabCZ.Controls.Add(Me.dgvCZ)
        Me.TabCZ.Controls.Add(Me.Panel2)
        Me.TabCZ.Text = "充值"
        Me.dgvCZ.AllowUserToAddRows = False
        Me.dgvCZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvCZ.ReadOnly = True
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label9, Me.txtKH_cz, Me.btnCD_CZ, Me.btnOut_cz, Me.btnClose_cz})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Height = 35
        Me.Label9.Location = New System.Drawing.Point(5, 10)
        Me.Label9.Text = "卡号"
        Me.Label9.Width = 40
        Me.txtKH_cz.Location = New System.Drawing.Point(45, 7)
        Me.btnCD_CZ.Location = New System.Drawing.Point(150, 5)
        Me.btnCD_CZ.Text = "重读"
        Me.btnOut_cz.Location = New System.Drawing.Point(230, 5)
        Me.btnOut_cz.Text = "导出"
        Me.btnClose_cz.Location = New System.Drawing.Point(310, 5)
        Me.btnClose_cz.Text = "关闭"
        '
        'TabXF
        '
        Me.TabXF.Controls.Add(Me.dgvXF)
        Me.TabXF.Controls.Add(Me.Panel3)
        Me.TabXF.Text = "消费"
        Me.dgvXF.AllowUserToAddRows = False
        Me.dgvXF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvXF.ReadOnly = True
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOut_xf, Me.btnClose_xf})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Height = 35
        Me.btnOut_xf.Location = New System.Drawing.Point(5, 5)
        Me.btnOut_xf.Text = "导出"
        Me.btnClose_xf.Location = New System.Drawing.Point(85, 5)
        Me.btnClose_xf.Text = "关闭"
        '
        'TabTK
        '
        Me.TabTK.Controls.Add(Me.dgvTK)
        Me.TabTK.Controls.Add(Me.Panel4)
        Me.TabTK.Text = "退款"
        Me.dgvTK.AllowUserToAddRows = False
        Me.dgvTK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTK.ReadOnly = True
        Me.Panel4.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnOut_tk, Me.btnClose_tk})
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Height = 35
        Me.btnOut_tk.Location = New System.Drawing.Point(5, 5)
        Me.btnOut_tk.Text = "导出"
        Me.btnClose_tk.Location = New System.Drawing.Point(85, 5)
        Me.btnClose_tk.Text = "关闭"
        '
        'FrmCZCX
        '
        Me.ClientSize = New System.Drawing.Size(650, 420)
        Me.Controls.Add(Me.TabControl1)
        Me.Text = "充值消费查询"
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabYE As System.Windows.Forms.TabPage
    Friend WithEvents dgvYE As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnExcel As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents cboZT As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabCZ As System.Windows.Forms.TabPage
    Friend WithEvents TabXF As System.Windows.Forms.TabPage
    Friend WithEvents TabTK As System.Windows.Forms.TabPage
    Friend WithEvents dgvCZ As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd_cz As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin_cz As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnClose_cz As System.Windows.Forms.Button
    Friend WithEvents btnOut_cz As System.Windows.Forms.Button
    Friend WithEvents btnFind_cx As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvXF As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd_xf As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin_xf As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnClose_xf As System.Windows.Forms.Button
    Friend WithEvents btnOut_xf As System.Windows.Forms.Button
    Friend WithEvents btnFind_xf As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgvTK As System.Windows.Forms.DataGridView
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents dtpEnd_tk As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin_tk As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnClose_tk As System.Windows.Forms.Button
    Friend WithEvents btnOut_tk As System.Windows.Forms.Button
    Friend WithEvents btnFind_tk As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCD_CZ As System.Windows.Forms.Button
    Friend WithEvents btnCD_TK As System.Windows.Forms.Button
    Friend WithEvents txtKH_ye As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtKH_cz As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKH_xf As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtKH_tk As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
