''' <summary>
''' 查询窗体：FrmCZCX、FrmJFMX、FrmJFDHCX。
''' </summary>
Public Class QueryFormTests
    Inherits FormTest

    <Test>
    Public Sub RechargeQueryTabsExportTheirOwnGrid()
        pubDb.Execute("INSERT INTO hyxx (hykh, xm, ye) VALUES (@p0, @p1, 50), (@p2, @p3, 0)", "A01", "张三", "A02", "李四")
        ' The same two A01 records, 10 and 20, go into the recharge, consumption and refund
        ' tables. The table name is concatenated because identifiers cannot be parameters.
        For Each strTable As String In {"czjl", "xfjl", "tkjl"}
            pubDb.Execute("INSERT INTO " & strTable & " (hykh, je, rq, czy) VALUES (@p0, 10, NOW(), @p1), (@p0, 20, NOW(), @p1)", "A01", userNo)
        Next
        SelectNode(frmMain.trvQuery, "充值消费查询")
        Dim frm As FrmCZCX = Child(Of FrmCZCX)()
        ' Each tuple pairs an export button with its grid and the header line it must copy. This
        ' shows that each tab's button copies its own grid and not another one.
        For Each pair In {Tuple.Create(frm.btnExcel, frm.dgvYE, "卡号	姓名	余额"), Tuple.Create(frm.btnOut_cz, frm.dgvCZ, "卡号	充值金额	充值时间	操作员"),
                          Tuple.Create(frm.btnOut_xf, frm.dgvXF, "卡号	消费金额	消费时间	操作员"), Tuple.Create(frm.btnOut_tk, frm.dgvTK, "卡号	退款金额	退款时间	操作员")}
            ' The grid's tab is selected and events are pumped so the grid is shown and painted
            ' before rows and header ink are counted.
            frm.TabControl1.SelectedTab = pair.Item2.Parent
            Application.DoEvents()
            ' dgvYE lists the two members, and each other grid lists the two records inserted into
            ' its table.
            Assert.That(pair.Item2.Rows.Count, [Is].EqualTo(2))
            Assert.That(HeaderInk(pair.Item2, 1), [Is].GreaterThan(0), pair.Item2.Name)
            pair.Item1.PerformClick()
            Assert.That(CopiedHeader, [Is].EqualTo(pair.Item3))
        Next
        ' The consumption tab is selected before its close button is used.
        frm.TabControl1.SelectedTab = frm.TabXF
        frm.btnClose_xf.PerformClick()
        Assert.That(frm.IsDisposed)
    End Sub

    <Test>
    Public Sub RechargeQueryRereadFocusesTopUpCardBox()
        SelectNode(frmMain.trvQuery, "充值消费查询")
        Dim frm As FrmCZCX = Child(Of FrmCZCX)()
        frm.TabControl1.SelectedTab = frm.TabCZ
        ' Rereading on the recharge tab must put focus in the card box txtKH_cz.
        frm.btnCD_CZ.PerformClick()
        Application.DoEvents()
        Assert.That(frm.ActiveControl, [Is].SameAs(frm.txtKH_cz))
    End Sub

    <TestCase("积分明细", "积分明细：关闭")>
    <TestCase("积分兑换查询", "积分兑换查询：关闭")>
    Public Sub PointsQueriesListCopyAndLogClosing(ByVal strNode As String, ByVal strLog As String)
        ' One row goes into each points table, so either query form must list exactly one row.
        pubDb.Execute("INSERT INTO jfmx (hykh, jf, rq, sm) VALUES (@p0, 5, NOW(), @p1)", "A01", "充值送积分")
        pubDb.Execute("INSERT INTO jfdh (hykh, jp, sl, jf, rq, czy) VALUES (@p0, @p1, 1, 5, NOW(), @p2)", "A01", "毛巾", userNo)
        SelectNode(frmMain.trvQuery, strNode)
        Dim frm As Form = frmMain.ActiveMdiChild
        Dim dgv As DataGridView = frm.Controls.OfType(Of DataGridView).Single
        Assert.That(dgv.Rows.Count, [Is].EqualTo(1))
        ' The copy and close buttons are found by their text inside the form's single GroupBox.
        Dim buttons = frm.Controls.OfType(Of GroupBox).Single.Controls.OfType(Of Button)
        buttons.First(Function(b) b.Text = "复制").PerformClick()
        ' The copy must start with a 卡号 header and include the A01 row.
        Assert.That(Clipboard.GetText, Does.StartWith("卡号	").And.Contains("A01"))
        buttons.First(Function(b) b.Text = "关闭").PerformClick()
        Assert.That(frm.IsDisposed)
        ' Closing must write exactly one log entry under the operator, with the node name plus 关闭
        ' as its text.
        Assert.That(pubDb.GetTable("SELECT * FROM xtrz WHERE yhbh = @p0 AND nr = @p1", userNo, strLog).Rows.Count, [Is].EqualTo(1))
    End Sub
End Class
