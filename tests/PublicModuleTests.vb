Imports System.Drawing

''' <summary>
''' PublicModule 中各窗体共用的 dgvCopy、dgvNo、sysLogg。
''' </summary>
Public Class PublicModuleTests
    Inherits FormTest

    Private Function NewGrid(ByVal blnNumbers As Boolean) As DataGridView
        Dim dt As New DataTable
        dt.Columns.Add("卡号")
        dt.Columns.Add("姓名")
        dt.Rows.Add("A01", "张三")
        dt.Rows.Add("A02", "李四")
        ' The grid is shown in an MDI child of frmMain, and events are pumped so it binds and
        ' paints before the test reads it.
        Dim frm As New Form With {.MdiParent = frmMain}
        Dim dgv As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = dt}
        ' dgvNo is hooked only on request, which gives a numbered grid and an unnumbered grid to
        ' compare.
        If blnNumbers Then AddHandler dgv.RowPostPaint, Sub(s, e) dgvNo(dgv, e)
        frm.Controls.Add(dgv)
        frm.Show()
        Application.DoEvents()
        Return dgv
    End Function

    <Test>
    Public Sub CopyPutsHeadersAndEveryRowOnClipboard()
        dgvCopy(NewGrid(False))
        ' Tabs separate the columns, and every row, the last included, ends with CRLF.
        Assert.That(Clipboard.GetText, [Is].EqualTo("卡号	姓名" & vbCrLf & "A01	张三" & vbCrLf & "A02	李四" & vbCrLf))
    End Sub

    <Test>
    Public Sub RowNumbersAreDrawnNotStored()
        Dim dgv As DataGridView = NewGrid(True)
        ' The numbered grid must show more dark pixels in row 1's header than an identical grid
        ' without numbers.
        Assert.That(HeaderInk(dgv, 1), [Is].GreaterThan(HeaderInk(NewGrid(False), 1)))
        ' The number must be neither stored in the header cell nor added as a data column.
        Assert.That(dgv.Rows(1).HeaderCell.Value, [Is].Null)
        Assert.That(CType(dgv.DataSource, DataTable).Columns.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub LogWritesTimeUserAndText()
        ' The apostrophe checks that text passed as a parameter is stored exactly as written.
        sysLogg("测试'日志", "007")
        Dim row As DataRow = pubDb.GetTable("SELECT sj, yhbh, nr FROM xtrz").Rows.Cast(Of DataRow).Single
        Assert.That(row("yhbh"), [Is].EqualTo("007"))
        Assert.That(row("nr"), [Is].EqualTo("测试'日志"))
        ' sj comes from the server's NOW(), so it is compared with a one-minute tolerance.
        Assert.That(CDate(row("sj")), [Is].EqualTo(Now).Within(TimeSpan.FromMinutes(1)))
    End Sub
End Class
