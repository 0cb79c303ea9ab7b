' The only handler closes the form when tsbCancel is clicked. Three fields hold periods, item
' types and items.
Imports System.Data.SqlClient
Public Class FrmJFXF
    Private dtSD As DataTable   '时段
    Private dtLX As DataTable   '积分兑换品类型
    Private dtJP As DataTable   '积分兑换品
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCancel.Click
        Me.Close()
    End Sub

End Class
