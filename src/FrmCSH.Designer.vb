<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCSH
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnCancel = New System.Windows.Forms.Button()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(100, 40)
        Me.btnCancel.Text = "取消"
        '
        'FrmCSH
        '
        Me.ClientSize = New System.Drawing.Size(280, 100)
        Me.Controls.Add(Me.btnCancel)
    End Sub

    Friend WithEvents gboBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnHYXX As System.Windows.Forms.Button
    Friend WithEvents btnJPSZ As System.Windows.Forms.Button
    Friend WithEvents btnDHJL As System.Windows.Forms.Button
    Friend WithEvents btnCZXF As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
