Imports System.Drawing
Imports System.IO
Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' 每个测试：重建测试库，打开主窗口；结束时关闭。
''' </summary>
Public MustInherit Class FormTest
    ''' <summary>
    ''' A new FrmMain is created for every test by OpenMain and disposed by CloseMain.
    ''' </summary>
    Protected frmMain As FrmMain

    <SetUp>
    Public Sub OpenMain()
        frmMain = New FrmMain
        ' schema.sql from the test output folder rebuilds the database as one batch before Show,
        ' so whatever the form reads on load sees the same fresh data in every test.
        pubDb.Execute(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "schema.sql")))
        frmMain.Show()
        ' DoEvents lets loading and painting finish before the test starts.
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub CloseMain()
        ' The dialog timer is stopped first, so it cannot act on forms of the next test.
        StopAnswering()
        frmMain.Dispose()
    End Sub

    ''' <summary>选中树中文字为 strText 的节点，打开其功能。</summary>
    Protected Sub SelectNode(ByVal trv As TreeView, ByVal strText As String)
        ' Each tree sits on its own tab page, so that page is selected first. Setting SelectedNode
        ' raises the selection that opens the function.
        frmMain.TabLeft.SelectedTab = trv.Parent
        ' Only top-level nodes are searched, and First throws if no node has that text.
        trv.SelectedNode = trv.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = strText)
        Application.DoEvents()
    End Sub

    Protected Sub DoubleClick(ByVal trv As TreeView)
        ' OnDoubleClick is protected, so it is invoked by reflection to raise DoubleClick for the
        ' currently selected node, as a user double-click would.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(trv, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Protected Function Child(Of T As Form)() As T
        ' Last picks the most recently opened child of that type when several exist.
        Return frmMain.MdiChildren.OfType(Of T).Last
    End Function

    ''' <summary>剪贴板上的第一行（列标题）。</summary>
    Protected Function CopiedHeader() As String
        ' Element 0 after splitting on CRLF is the header row that dgvCopy writes first.
        Return Clipboard.GetText.Split({vbCrLf}, StringSplitOptions.None)(0)
    End Function

    ''' <summary>表格画出后第 intRow 行的行标题中深色像素的个数。</summary>
    Protected Shared Function HeaderInk(ByVal dgv As DataGridView, ByVal intRow As Integer) As Integer
        Dim rect As Rectangle = dgv.GetRowDisplayRectangle(intRow, True)
        Using bmp As New Bitmap(dgv.Width, dgv.Height)
            dgv.DrawToBitmap(bmp, New Rectangle(0, 0, dgv.Width, dgv.Height))
            Dim n As Integer = 0
            ' Only the row header is scanned, with a 2-pixel margin inside each edge to skip
            ' borders. Pixels with brightness below 0.4 count as ink, so a drawn row number raises
            ' the count.
            For x As Integer = rect.X + 2 To rect.X + dgv.RowHeadersWidth - 3
                For y As Integer = rect.Y + 2 To rect.Bottom - 3
                    If bmp.GetPixel(x, y).GetBrightness < 0.4 Then n += 1
                Next
            Next
            Return n
        End Using
    End Function
End Class
