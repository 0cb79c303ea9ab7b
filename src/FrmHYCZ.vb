' Form that opens on either a consumption tab or a top-up tab, chosen by the shared strFrom value
' that Load reads, so callers set it before showing the form. On load it fills the top-up record
' grid from the czjl table. Focus that lands on any of the three close or cancel buttons is sent
' back to txtIC.
Imports System.Management
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Partial Public Class FrmHYCZ

    ''' <summary>
    ''' Shared, so the value carries over to every later instance until it is reassigned.
    ''' </summary>
    Public Shared strFrom As String

    Private dt_hyczmb, dtHY, dtHYlx, dt_rowcz, dtczjl, dtXFJL As DataTable

    Private strStatus As String  'save,edit,search,load
    Private old_zjhmc As String
    Private dIntegral, dCZJE, dZKBL As Double
    Private IsMbCz As Boolean  '模板充值？
    Private strKNKK As String
    Private intSelIndex As Integer
    Private IsZK As Boolean = False '是折扣还是抵扣 false折扣，true抵扣
    Private ReadICdone As Boolean = True  'true为读完，false为没读完
    Private DomitoryidepID As String '依附的会员卡卡号
    ''' <summary>
    ''' 是否卡内扣卡 true为卡内扣卡，false为卡外扣卡
    ''' </summary>
    ''' <remarks></remarks>
    Private strIsKnkk As String
    Private strLSH As String
    Private AutoCz_or_xf As Integer
    Private m_streams As IList(Of Stream)

    Private Sub cboSex_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSex.GotFocus
        ' Opens the list as soon as the box gets focus, so no extra click is needed.
        cboSex.DroppedDown = True
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Because focus returns at once to txtIC, tabbing never rests on these buttons.
    ''' </summary>
    Private Sub Button_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.GotFocus, btnCancel.GotFocus, btnClose_xf.GotFocus
        txtIC.Focus()
    End Sub

    Private Sub btnClose_xf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose_xf.Click
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub dgvCZJL_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvCZJL.RowPostPaint
        dgvNo(dgvCZJL, e)
    End Sub

    ''' <summary>
    ''' strFrom 为打开本窗体的功能：会员消费打开消费页，其余打开充值页。
    ''' </summary>
    Private Sub FrmHYCZ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any other strFrom value, including Nothing, selects the top-up tab.
        Tab.SelectedTab = If(strFrom = "会员消费", TabHYXF, TabHYCZ)
        ' The column aliases become the grid headers, and rows are listed oldest first.
        dtczjl = pubDb.GetTable("SELECT hykh 卡号, je 充值金额, rq 充值时间, czy 操作员 FROM czjl ORDER BY rq")
        dgvCZJL.DataSource = dtczjl
    End Sub

    Private Sub TextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
End Class
