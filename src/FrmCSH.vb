''' <summary>
''' A dialog that takes its caption from the shared StrDialog value on load and closes on Cancel.
''' </summary>
Public Class FrmCSH

    Private Sub FrmCSH_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = StrDialog
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    
End Class
