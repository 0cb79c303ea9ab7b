' Fills dt with every jfmx row, oldest rq first, when the form loads and binds it to dgvInfo. The
' other handlers close the form, pass the grid to dgvCopy, hand each painted row to dgvNo, or call
' sysLogg with userNo on closing.
Imports System.Data.SqlClient
Public Class FrmJFMX
    Private dt As DataTable

    Private Sub FrmJFMX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only four columns are read. Rows that share the same rq have no guaranteed order.
        dt = pubDb.GetTable("SELECT hykh 卡号, jf 积分, rq 日期, sm 说明 FROM jfmx ORDER BY rq")
        dgvInfo.DataSource = dt
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        dgvCopy(dgvInfo)
    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        dgvNo(dgvInfo, e)
    End Sub

    Private Sub FrmJFMX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        sysLogg("积分明细：关闭", userNo)
    End Sub
End Class
