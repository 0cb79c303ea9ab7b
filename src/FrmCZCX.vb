''' <summary>
''' Shows card data in four grids: the balance of each card, plus its recharge, spending and refund
''' records. The load handler fills four form-level DataTables with one query each and binds each
''' grid to its own table. The grids therefore show a snapshot taken when the form opened. Each grid
''' uses the same two helpers: its RowPostPaint event calls dgvNo and its export button calls
''' dgvCopy, each passing that grid. Every tab's close button closes the whole form, not just its
''' tab.
''' </summary>
Public Class FrmCZCX

    ''' <summary>
    ''' Each table is filled once in FrmCZCX_Load and stays its grid's DataSource for as long as the
    ''' form is open.
    ''' </summary>
    Dim dtYE As DataTable
    Dim dtCZ As DataTable
    Dim dtXF As DataTable
    Dim dttk As DataTable


    Private strDate1 As String
    Private strDate2 As String
    Private strDate3 As String
    Private strDate4 As String

    Private Sub FrmCZCX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The Chinese column aliases become the DataTable column names. The balance list is
        ' ordered by card number, and the three record lists by their time column rq.
        dtYE = pubDb.GetTable("SELECT hykh 卡号, xm 姓名, ye 余额 FROM hyxx ORDER BY hykh")
        dtCZ = pubDb.GetTable("SELECT hykh 卡号, je 充值金额, rq 充值时间, czy 操作员 FROM czjl ORDER BY rq")
        dtXF = pubDb.GetTable("SELECT hykh 卡号, je 消费金额, rq 消费时间, czy 操作员 FROM xfjl ORDER BY rq")
        dttk = pubDb.GetTable("SELECT hykh 卡号, je 退款金额, rq 退款时间, czy 操作员 FROM tkjl ORDER BY rq")
        ' Binding happens only after all four queries have returned. Nothing in this form reloads
        ' the tables, so new records appear only when the form is opened again.
        dgvYE.DataSource = dtYE
        dgvCZ.DataSource = dtCZ
        dgvXF.DataSource = dtXF
        dgvTK.DataSource = dttk
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click
        Call dgvCopy(dgvYE)
    End Sub

    Private Sub dgvYE_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvYE.RowPostPaint
        Call dgvNo(dgvYE, e)
    End Sub

    Private Sub btnClose_cz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_cz.Click
        Me.Close()
    End Sub

    Private Sub btnOut_cz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut_cz.Click
        Call dgvCopy(dgvCZ)
    End Sub

    Private Sub btnClose_xf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_xf.Click
        Me.Close()
    End Sub

    Private Sub btnOut_xf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut_xf.Click
        Call dgvCopy(dgvXF)
    End Sub

    Private Sub btnClose_tk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose_tk.Click
        Me.Close()
    End Sub

    Private Sub btnOut_tk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOut_tk.Click
        Call dgvCopy(dgvTK)
    End Sub
    Private Sub btnCD_CZ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCD_CZ.Click
        txtKH_cz.Focus()
    End Sub

    Private Sub dgvCZ_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvCZ.RowPostPaint
        Call dgvNo(dgvCZ, e)
    End Sub

    Private Sub dgvTK_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvTK.RowPostPaint
        Call dgvNo(dgvTK, e)
    End Sub

    Private Sub dgvXF_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgvXF.RowPostPaint
        Call dgvNo(dgvXF, e)
    End Sub

End Class
