Imports System.IO

''' <summary>
''' 主窗口：启动、菜单、工具栏与三棵树。
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    Private Function Password() As String
        Return pubDb.GetTable("SELECT mm FROM users WHERE yhbh = @p0", userNo).Rows(0)(0)
    End Function

    <Test>
    Public Sub StartupOpensDatabaseAndSetsOperator()
        ' "001" comes from the userNo setting read by Startup, and the rebuilt database must hold
        ' exactly one users row for it.
        Assert.That(userNo, [Is].EqualTo("001"))
        Assert.That(pubDb.GetTable("SELECT yhmc FROM users WHERE yhbh = @p0", userNo).Rows.Count, [Is].EqualTo(1))
        Assert.That(frmMain.MenuInfo.Visible And frmMain.Tools.Visible And frmMain.stsZT.Visible And frmMain.TabLeft.Visible)
        ' The three trees together must hold nine top-level nodes.
        Assert.That(frmMain.trvWork.Nodes.Count + frmMain.trvQuery.Nodes.Count + frmMain.trvSystem.Nodes.Count, [Is].EqualTo(9))
    End Sub

    <Test>
    Public Sub MenuAndToolbarExitCloseThroughFormClosing()
        For Each item As ToolStripItem In {frmMain.tsmClose, frmMain.tsbExit}
            ' Each item gets its own new main form, so closing it leaves the fixture's frmMain
            ' open. The item from frmMain only decides which control is clicked on the new form.
            Dim frm As New FrmMain
            Dim blnClosing As Boolean = False
            AddHandler frm.FormClosing, Sub() blnClosing = True
            frm.Show()
            If item Is frmMain.tsmClose Then frm.tsmClose.PerformClick() Else frm.tsbExit.PerformClick()
            ' The test passes only if FormClosing ran and the form ended up disposed; item.Name
            ' labels the failing item.
            Assert.That(blnClosing And frm.IsDisposed, item.Name)
        Next
    End Sub

    <Test>
    Public Sub ChangePasswordSavesAndLogs()
        ' The answers go to successive input boxes: old password "123", then the new one twice.
        ' Nothing presses Cancel on a fourth dialog if one appears.
        Answer("123", "新密码", "新密码", Nothing)
        frmMain.tsmXGMM.PerformClick()
        Assert.That(Password, [Is].EqualTo("新密码"))
        Assert.That(pubDb.GetTable("SELECT * FROM xtrz WHERE yhbh = @p0 AND nr = @p1", userNo, "修改密码").Rows.Count, [Is].EqualTo(1))
    End Sub

    <TestCase("12", "原密码不正确！")>
    <TestCase("123", "新密码不能为空！", "")>
    <TestCase("123", "两次输入的新密码不一致！", "a", "b")>
    Public Sub ChangePasswordRefusals(ByVal strOld As String, ByVal strMessage As String, ByVal ParamArray strNew() As String)
        ' The old password comes first, then the TestCase's new entries. For example, the second
        ' case answers "123" and then "", and expects the empty-password message.
        Answer({strOld}.Concat(strNew).ToArray)
        frmMain.tsmXGMM.PerformClick()
        ' Messages holds only the message boxes that Answer closed, so exactly one box with that
        ' text must appear.
        Assert.That(Messages, [Is].EqualTo({strMessage}))
        Assert.That(Password, [Is].EqualTo("123"))
        ' A refusal must write no log rows at all.
        Assert.That(pubDb.GetTable("SELECT * FROM xtrz").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub NoticeIsSavedAndShownAgainAtStart()
        ' The single answer is the notice text typed into the input box that tsmReg opens.
        Answer("今日会员八折")
        frmMain.tsmReg.PerformClick()
        Assert.That(frmMain.tslInfo.Text, [Is].EqualTo("今日会员八折"))
        ' A second main form shows the same text, which proves the notice was stored and not only
        ' displayed.
        Using frm As New FrmMain
            frm.Show()
            Assert.That(frm.tslInfo.Text, [Is].EqualTo("今日会员八折"))
        End Using
    End Sub

    <Test>
    Public Sub PrivilegesEditsAreSaved()
        frmMain.tsmQXFP.PerformClick()
        Dim frm As Form = frmMain.ActiveMdiChild
        Dim dgv As DataGridView = frm.Controls.OfType(Of DataGridView).Single
        ' Typing into row 0's 权限 cell through the editing control imitates a user edit. The form's
        ' only button must then commit and save it for user 001.
        dgv.CurrentCell = dgv.Rows(0).Cells("权限")
        dgv.BeginEdit(True)
        dgv.EditingControl.Text = "充值,消费"
        frm.Controls.OfType(Of Button).Single.PerformClick()
        Assert.That(pubDb.GetTable("SELECT qx FROM users WHERE yhbh = @p0", "001").Rows(0)(0), [Is].EqualTo("充值,消费"))
    End Sub

    <Test>
    Public Sub OperationLogNewestFirstReadOnly()
        ' The older entry is inserted first, so the expected order 今天, 昨天 holds only if the grid
        ' sorts by time, newest first.
        pubDb.Execute("INSERT INTO xtrz (sj, yhbh, nr) VALUES (NOW() - INTERVAL 1 DAY, @p0, @p1)", userNo, "昨天")
        sysLogg("今天", userNo)
        frmMain.tsmCZRZ.PerformClick()
        Dim dgv As DataGridView = frmMain.ActiveMdiChild.Controls.OfType(Of DataGridView).Single
        Assert.That(dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("内容").Value), [Is].EqualTo({"今天", "昨天"}))
        ' The log must be view-only: no editing and no new-row placeholder.
        Assert.That(dgv.ReadOnly And Not dgv.AllowUserToAddRows)
    End Sub

    <Test>
    Public Sub BackupWritesEveryTableOrNothingWhenCancelled()
        Dim strFile As String = Path.Combine(Path.GetTempPath, "hyglxt_bak.xml")
        ' The file is deleted so that a file left over from an earlier run cannot pass the cancel
        ' check.
        File.Delete(strFile)
        ' The code passes an array holding one Nothing, because a bare Nothing would become a null
        ' ParamArray; the save dialog then gets Cancel.
        Answer(New String() {Nothing})
        frmMain.tsmBF.PerformClick()
        Assert.That(File.Exists(strFile), [Is].False)
        sysLogg("备份前", userNo)
        Answer(strFile)
        frmMain.tsmBF.PerformClick()
        Dim ds As New DataSet
        ds.ReadXml(strFile)
        ' The backup must hold one DataTable per table listed by SHOW TABLES.
        Assert.That(ds.Tables.Count, [Is].EqualTo(pubDb.GetTable("SHOW TABLES").Rows.Count))
        Assert.That(ds.Tables("users").Rows(0)("yhbh"), [Is].EqualTo("001"))
        Assert.That(ds.Tables("xtrz").Rows(0)("nr"), [Is].EqualTo("备份前"))
    End Sub

    <Test>
    Public Sub DataDictionaryEditsAreSaved()
        frmMain.tsmSJZD.PerformClick()
        Dim frm As Form = frmMain.ActiveMdiChild
        Dim dgv As DataGridView = frm.Controls.OfType(Of DataGridView).Single
        dgv.CurrentCell = dgv.Rows(0).Cells(0)
        ' The row goes straight into the bound DataTable, so the save must pick up an Added row;
        ' the check reads it back by lb.
        CType(dgv.DataSource, DataTable).Rows.Add("会员类型", "金卡")
        frm.Controls.OfType(Of Button).Single.PerformClick()
        Assert.That(pubDb.GetTable("SELECT z FROM sjzd WHERE lb = @p0", "会员类型").Rows(0)(0), [Is].EqualTo("金卡"))
    End Sub

    <Test>
    Public Sub WorkTreeOpensItsForms()
        ' 会员充值 and 会员消费 both use FrmHYCZ and differ only in which tab is selected.
        SelectNode(frmMain.trvWork, "会员登记")
        Assert.That(frmMain.ActiveMdiChild, [Is].InstanceOf(Of FrmHYDJ))
        SelectNode(frmMain.trvWork, "会员充值")
        Assert.That(Child(Of FrmHYCZ).Tab.SelectedTab, [Is].SameAs(Child(Of FrmHYCZ).TabHYCZ))
        SelectNode(frmMain.trvWork, "会员消费")
        Assert.That(Child(Of FrmHYCZ).Tab.SelectedTab, [Is].SameAs(Child(Of FrmHYCZ).TabHYXF))
        SelectNode(frmMain.trvWork, "积分兑换")
        Assert.That(frmMain.ActiveMdiChild, [Is].InstanceOf(Of FrmJFXF))
        ' Double-clicking the selected 积分兑换 node must open a second FrmJFXF instead of reusing the
        ' first.
        DoubleClick(frmMain.trvWork)
        Assert.That(frmMain.MdiChildren.OfType(Of FrmJFXF).Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub QueryTreeOpensItsForms()
        SelectNode(frmMain.trvQuery, "充值消费查询")
        Assert.That(frmMain.ActiveMdiChild, [Is].InstanceOf(Of FrmCZCX))
        SelectNode(frmMain.trvQuery, "积分明细")
        Assert.That(frmMain.ActiveMdiChild, [Is].InstanceOf(Of FrmJFMX))
        SelectNode(frmMain.trvQuery, "积分兑换查询")
        Assert.That(frmMain.ActiveMdiChild, [Is].InstanceOf(Of FrmJFDHCX))
    End Sub

    <Test>
    Public Sub SystemTreeOpensItsDialogs()
        Dim lst As New List(Of String)
        ' Each modal form is recorded by type name and caption, then closed at once, so SelectNode
        ' returns and the next node can be selected.
        OnModal(Sub(f)
                    lst.Add(f.GetType.Name & ":" & f.Text)
                    f.Close()
                End Sub)
        SelectNode(frmMain.trvSystem, "创建数据库")
        SelectNode(frmMain.trvSystem, "系统初始化")
        ' The order of the list shows that each node opened its own dialog with its own title.
        Assert.That(lst, [Is].EqualTo({"FrmCreatDb:创建数据库", "FrmCSH:系统初始化"}))
    End Sub
End Class
