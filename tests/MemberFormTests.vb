''' <summary>
''' 会员与系统窗体：FrmCSH、FrmCreatDb、FrmHYCZ、FrmHYDJ、FrmJFXF。
''' </summary>
Public Class MemberFormTests
    Inherits FormTest

    <Test>
    Public Sub InitDialogShowsStrDialogAndCancelCloses()
        Dim frm As FrmCSH = Nothing
        ' The check runs inside the timer tick while the dialog is modal. frm is kept so that its
        ' state can be checked after SelectNode returns.
        OnModal(Sub(f)
                    frm = f
                    ' The caption must equal the node text, passed to the dialog through
                    ' StrDialog.
                    Assert.That(frm.Text, [Is].EqualTo("系统初始化"))
                    frm.btnCancel.PerformClick()
                End Sub)
        SelectNode(frmMain.trvSystem, "系统初始化")
        ' Cancel must close only the dialog and leave the main window open.
        Assert.That(frm.IsDisposed And Not frmMain.IsDisposed)
    End Sub

    <Test>
    Public Sub CreateDbDialogCloseClosesOnlyItself()
        Dim frm As FrmCreatDb = Nothing
        Dim lst As New List(Of String)
        OnModal(Sub(f)
                    frm = f
                    ' The label texts are captured before closing. txtServer is filled so that the
                    ' close is tried on a form with input.
                    lst.AddRange({frm.lblServer.Text, frm.lblID.Text, frm.lblPwd.Text})
                    frm.txtServer.Text = "localhost"
                    frm.btnClose.PerformClick()
                End Sub)
        SelectNode(frmMain.trvSystem, "创建数据库")
        Assert.That(lst, [Is].EqualTo({"服务器地址", "登录名", "密码"}))
        Assert.That(frm.IsDisposed And frmMain.Visible)
    End Sub

    <Test>
    Public Sub RechargeFormFocusAndCloseButtons()
        ' Two recharge records for A01 give the grid a known count of 2 in both modes.
        pubDb.Execute("INSERT INTO czjl (hykh, je, rq, czy) VALUES (@p0, 10, NOW(), @p1), (@p0, 20, NOW(), @p1)", "A01", userNo)
        Dim check = Sub(strNode As String, pick As Func(Of FrmHYCZ, Button))
                        SelectNode(frmMain.trvWork, strNode)
                        Dim frm As FrmHYCZ = Child(Of FrmHYCZ)()
                        Dim btn As Button = pick(frm)
                        Assert.That(frm.dgvCZJL.Rows.Count, [Is].EqualTo(2))
                        ' Focusing the sex combo must drop its list open.
                        frm.cboSex.Focus()
                        Assert.That(frm.cboSex.DroppedDown)
                        ' Focusing the close or cancel button must move focus to the card box
                        ' txtIC. The button's text labels any failure.
                        btn.Focus()
                        Assert.That(frm.ActiveControl, [Is].SameAs(frm.txtIC), btn.Text)
                        btn.PerformClick()
                        Assert.That(frm.IsDisposed, btn.Text)
                    End Sub
        ' Three rounds run: recharge mode with Close, consumption mode with its own close button,
        ' then recharge with Cancel. Each round opens a new FrmHYCZ because the previous one was
        ' closed.
        check("会员充值", Function(f) f.btnClose)
        check("会员消费", Function(f) f.btnClose_xf)
        check("会员充值", Function(f) f.btnCancel)
    End Sub

    <Test>
    Public Sub MemberListCopiesToExcelAndCloses()
        ' Two members make sure row index 1 exists, and its header must show a drawn number.
        pubDb.Execute("INSERT INTO hyxx (hykh, xm, ye) VALUES (@p0, @p1, 50), (@p2, @p3, 0)", "A01", "张三", "A02", "李四")
        SelectNode(frmMain.trvWork, "会员登记")
        Dim frm As FrmHYDJ = Child(Of FrmHYDJ)()
        Assert.That(HeaderInk(frm.dgvInfo, 1), [Is].GreaterThan(0))
        frm.tsbExcel.PerformClick()
        ' Only each line's first field is compared: the header 会员卡号, then both card numbers in
        ' order. RemoveEmptyEntries drops the empty piece after the trailing CRLF.
        Assert.That(Clipboard.GetText.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) s.Split(vbTab)(0)), [Is].EqualTo({"会员卡号", "A01", "A02"}))
        frm.tsbClose.PerformClick()
        Assert.That(frm.IsDisposed)
    End Sub

    <Test>
    Public Sub PointsRedemptionCancelCloses()
        SelectNode(frmMain.trvWork, "积分兑换")
        Dim frm As FrmJFXF = Child(Of FrmJFXF)()
        ' Cancel on the toolbar must close the redemption form.
        frm.tsbCancel.PerformClick()
        Assert.That(frm.IsDisposed)
    End Sub
End Class
