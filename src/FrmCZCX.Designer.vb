<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCZCX
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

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
