' Shows member records in a grid: on load the member table is read once and bound to dgvInfo, the
' toolbar passes the grid to dgvCopy, and each painted row goes to dgvNo.
Imports System.Data.SqlClient


Public Class FrmHYDJ

    Dim dtHY As DataTable         '会员基本信息表
    Dim dtKLX As DataTable     '卡类型表

    Dim dtYW As DataTable       '业务表

    Dim blnAdd As Boolean       '判断是添加还是修改，True:添加，False:修改

    Dim strOldHYKH As String  '存储修改前的会员卡号
    Dim strHYKH As String

    Dim intRow As Integer    '当前行号

    Dim blnKeyboard As Boolean

    Dim strLX As String

    Private Sub FrmHYDJ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Chinese aliases become the grid's column headers, and rows arrive sorted by card
        ' number.
        dtHY = pubDb.GetTable("SELECT hykh 会员卡号, xm 姓名, xb 性别, dh 电话, ye 余额, jf 积分, zt 状态 FROM hyxx ORDER BY hykh")
        dgvInfo.DataSource = dtHY
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click
        Me.Close()
    End Sub


    Private Sub tsbExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbExcel.Click
        dgvCopy(dgvInfo)

    End Sub

    Private Sub dgvInfo_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvInfo.RowPostPaint
        ' Runs after each row is painted, handing dgvNo the grid and that row's paint arguments.
        dgvNo(dgvInfo, e)

    End Sub
End Class
