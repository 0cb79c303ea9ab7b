Imports PublicModule
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form
    Private Datatable1 As DataTable
    Private DefaultView1 As DataView
    Dim deviceNotifyObj As DeviceNotify
    Dim IsStart As Boolean
    ''' <summary>
    ''' Shared, so every FrmMain instance sees one value.
    ''' </summary>
    Public Shared DevicePath As String

    ''' <summary>
    ''' Close raises FormClosing, so menu and toolbar exits take the same closing path as the
    ''' window's close box.
    ''' </summary>
    Private Sub CloseForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmClose.Click
        Close()
    End Sub

    Private Sub ChangePassword(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmXGMM.Click
        XGMM(Nothing, Nothing)
    End Sub

    Private Sub tsmReg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmReg.Click
        TSSZ(Nothing, Nothing)
    End Sub

    Private Sub tsmQXFP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmQXFP.Click
        AssignPrivileges(Nothing, Nothing)
    End Sub

    Private Sub tsmCZRZ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmCZRZ.Click
        ChangeLog(Nothing, Nothing)
    End Sub

    Private Sub tsmBF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmBF.Click
        BackupData(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Also fires when the selection changes from code, not only from a click.
    ''' </summary>
    Private Sub trvWork_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvWork.AfterSelect
        ' Opens the function named by the newly selected node's text.
        OpenWorkNode()
    End Sub

    Private Sub trvSystem_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvSystem.AfterSelect
        OpenSystemNode()
    End Sub

    Private Sub tsbExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbExit.Click
        Close()
    End Sub

    Private Sub tsmSJZD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSJZD.Click
        DataDictionary(Nothing, Nothing)
    End Sub

    Private Sub trvQuery_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles trvQuery.AfterSelect
        OpenQueryNode()
    End Sub

    ''' <summary>
    ''' Clicking a node that is already selected raises no AfterSelect, so double-clicking reopens
    ''' that node's function.
    ''' </summary>
    Private Sub trvWork_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trvWork.DoubleClick
        OpenWorkNode()
    End Sub

    Private Sub trvSystem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trvSystem.DoubleClick
        OpenSystemNode()
    End Sub

    Private Sub trvQuery_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles trvQuery.DoubleClick
        OpenQueryNode()
    End Sub

    ''' <summary>
    ''' Runs once, before the first FrmMain is created or any shared member such as DevicePath is
    ''' touched, so Startup always precedes form setup.
    ''' </summary>
    Shared Sub New()
        Program.Startup()
    End Sub

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the tip text stored under the key 提示, the same key TSSZ writes. With no such row,
        ' the status bar keeps the text it already had.
        Dim dt As DataTable = pubDb.GetTable("SELECT z FROM xtsz WHERE mc = @p0", "提示")
        If dt.Rows.Count > 0 Then tslInfo.Text = dt.Rows(0)("z")
    End Sub

    ''' <summary>
    ''' 修改密码：先问原密码，再问两次新密码；原密码不对、新密码为空或两次不同时不修改。
    ''' </summary>
    Private Sub XGMM(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The stored password is fetched by user number and compared in memory.
        Dim dt As DataTable = pubDb.GetTable("SELECT mm FROM users WHERE yhbh = @p0", userNo)
        ' OrElse stops when no row exists, so the prompt never appears and Rows(0) is never read.
        ' Cancelling the prompt returns "", which is compared like any other answer.
        If dt.Rows.Count = 0 OrElse dt.Rows(0)("mm") <> InputBox("请输入原密码：", "修改密码") Then
            MessageBox.Show("原密码不正确！", "修改密码")
            Exit Sub
        End If
        ' Cancelling this prompt also returns "", so it falls into the empty check and nothing
        ' changes.
        Dim strNew As String = InputBox("请输入新密码：", "修改密码")
        If strNew = "" Then
            MessageBox.Show("新密码不能为空！", "修改密码")
        ElseIf InputBox("请再次输入新密码：", "修改密码") <> strNew Then
            MessageBox.Show("两次输入的新密码不一致！", "修改密码")
        Else
            ' The update runs first, then the log entry and the message, so the log records only a
            ' change that was sent to the database.
            pubDb.Execute("UPDATE users SET mm = @p0 WHERE yhbh = @p1", strNew, userNo)
            sysLogg("修改密码", userNo)
            MessageBox.Show("密码已修改。", "修改密码")
        End If
    End Sub

    ''' <summary>
    ''' 提示设置：保存提示内容并显示在状态栏。
    ''' </summary>
    Private Sub TSSZ(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The prompt starts with the current status bar text. Cancel and empty input both return
        ' "", so this prompt can never clear the tip.
        Dim strTS As String = InputBox("请输入提示内容：", "提示设置", tslInfo.Text)
        If strTS = "" Then Exit Sub
        ' REPLACE INTO overwrites an existing 提示 row only when mc is a unique or primary key.
        pubDb.Execute("REPLACE INTO xtsz (mc, z) VALUES (@p0, @p1)", "提示", strTS)
        tslInfo.Text = strTS
    End Sub

    Private Sub AssignPrivileges(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Editable but with no adding or deleting, so only existing users' columns can change.
        ShowTable("权限分配", "SELECT yhbh 编号, yhmc 姓名, qx 权限 FROM users ORDER BY yhbh", True, False)
    End Sub

    Private Sub ChangeLog(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Both flags are False: a read-only list with no Save button, newest first, with id
        ' breaking ties between entries with the same time.
        ShowTable("操作日志", "SELECT sj 时间, yhbh 操作员, nr 内容 FROM xtrz ORDER BY sj DESC, id DESC", False, False)
    End Sub

    Private Sub DataDictionary(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The only table here that allows adding and deleting rows.
        ShowTable("数据字典", "SELECT lb 类别, z 值 FROM sjzd ORDER BY lb, z", True, True)
    End Sub

    ''' <summary>
    ''' 在子窗体的表格中显示 sql 的结果；可编辑时，"保存"把修改写回数据库。
    ''' </summary>
    Private Sub ShowTable(ByVal strTitle As String, ByVal sql As String, ByVal blnEdit As Boolean, ByVal blnAdd As Boolean)
        ' The aliased columns become the grid headers.
        Dim dt As DataTable = pubDb.GetTable(sql)
        Dim frm As New Form With {.Text = strTitle}
        ' Editing follows blnEdit, and adding and deleting both follow blnAdd.
        Dim dgv As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = dt, .ReadOnly = Not blnEdit,
                                          .AllowUserToAddRows = blnAdd, .AllowUserToDeleteRows = blnAdd}
        frm.Controls.Add(dgv)
        If blnEdit Then
            Dim btnSave As New Button With {.Text = "保存", .Dock = DockStyle.Bottom}
            ' The lambda captures this call's dt, dgv and sql, so each child window saves only its
            ' own table.
            AddHandler btnSave.Click, Sub()
                                          ' EndEdit commits the cell being typed in, and
                                          ' EndCurrentEdit pushes the pending row into dt. Without
                                          ' them, the last value typed would be missing when Save
                                          ' runs.
                                          dgv.EndEdit()
                                          dgv.BindingContext(dt).EndCurrentEdit()
                                          '表格为新行预备的空行不保存
                                          For Each row As DataRow In dt.Select("", "", DataViewRowState.Added)
                                              ' dt.Select returns an array, so removing rows
                                              ' inside the loop does not disturb it. A new row
                                              ' with even one value set, for example a category
                                              ' with no value, is kept.
                                              If row.ItemArray.All(Function(v) IsDBNull(v)) Then dt.Rows.Remove(row)
                                          Next
                                          ' Save receives the same SQL the grid was filled from,
                                          ' together with the changed table.
                                          pubDb.Save(sql, dt)
                                      End Sub
            frm.Controls.Add(btnSave)
        End If
        ' The child is not modal, so its Save button stays live until the window closes.
        ShowChild(frm)
    End Sub

    ''' <summary>
    ''' 数据备份：把数据库的每个表连同全部行写入所选文件。
    ''' </summary>
    Private Sub BackupData(ByVal sender As Object, ByVal e As System.EventArgs)
        Using dlg As New SaveFileDialog With {.Filter = "备份文件 (*.xml)|*.xml"}
            ' Cancelling the dialog writes nothing.
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' The DataSet name becomes the root element of the XML file.
            Dim ds As New DataSet("hyglxt")
            ' SHOW TABLES returns one column of table names, read as row(0).
            For Each row As DataRow In pubDb.GetTable("SHOW TABLES").Rows
                ' Backticks let a table name that is a keyword or has unusual characters still
                ' work in the query.
                Dim dt As DataTable = pubDb.GetTable("SELECT * FROM `" & row(0) & "`")
                ' A DataSet rejects two tables with the same name, so each is renamed to its
                ' database name before Add.
                dt.TableName = row(0)
                ds.Tables.Add(dt)
            Next
            ' WriteSchema puts column types in the file, so ReadXml can rebuild typed tables from
            ' it.
            ds.WriteXml(dlg.FileName, XmlWriteMode.WriteSchema)
        End Using
    End Sub

    Private Sub ShowChild(ByVal frm As Form)
        ' Setting MdiParent throws unless this form is an MDI container.
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub OpenWorkNode()
        If trvWork.SelectedNode Is Nothing Then Exit Sub
        ' Routing depends on the exact node text. A renamed node matches no Case and silently does
        ' nothing.
        Select Case trvWork.SelectedNode.Text
            Case "会员登记"
                ShowChild(New FrmHYDJ)
            Case "会员充值", "会员消费"
                ' The node text is stored before the form is created, so one form class serves
                ' both top-up and spending.
                FrmHYCZ.strFrom = trvWork.SelectedNode.Text
                ShowChild(New FrmHYCZ)
            Case "积分兑换"
                ShowChild(New FrmJFXF)
        End Select
    End Sub

    Private Sub OpenQueryNode()
        If trvQuery.SelectedNode Is Nothing Then Exit Sub
        Select Case trvQuery.SelectedNode.Text
            Case "充值消费查询"
                ShowChild(New FrmCZCX)
            Case "积分明细"
                ShowChild(New FrmJFMX)
            Case "积分兑换查询"
                ShowChild(New FrmJFDHCX)
        End Select
    End Sub

    Private Sub OpenSystemNode()
        If trvSystem.SelectedNode Is Nothing Then Exit Sub
        Select Case trvSystem.SelectedNode.Text
            Case "创建数据库"
                ' Dialogs are modal and disposed by Using when closed, unlike MDI children, which
                ' stay open.
                Using frm As New FrmCreatDb
                    frm.ShowDialog(Me)
                End Using
            Case "系统初始化"
                ' StrDialog gets the node text before the dialog opens.
                StrDialog = trvSystem.SelectedNode.Text
                Using frm As New FrmCSH
                    frm.ShowDialog(Me)
                End Using
        End Select
    End Sub
End Class
