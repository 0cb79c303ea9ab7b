''' <summary>
''' A form holding a DataTable, a Database and two string fields, closed by its Close button.
''' </summary>
Public Class FrmCreatDb

    Private odt As DataTable
    Private db As Database
    Private IP1, IP2 As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


End Class
