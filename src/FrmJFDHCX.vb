' Fills dt with every jfdh row, oldest rq first, when the form loads and binds it to dgvInfo. The
' other handlers close the form, pass the grid to dgvCopy, hand each painted row to dgvNo, or call
' sysLogg with userNo on closing.
Imports System.Data.SqlClient
Public Class FrmJFDHCX
    Private dt As DataTable

    Private Sub FrmJFDHCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nothing filters the query, so every record loads at once. Rows that share the same rq
        ' come back in no fixed order.
        dt = pubDb.GetTable("SELECT hykh 卡号, jp 兑换品, sl 数量, jf 积分, rq 日期, czy 操作员 FROM jfdh ORDER BY rq")
        dgvInfo.DataSource = dt
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        dgvCopy(dgvInfo)
    End Sub

    Private Sub FrmJFDHCX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        sysLogg("积分兑换查询：关闭", userNo)
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(dgvInfo, e)
    End Sub
End Class
