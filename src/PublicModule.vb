Namespace Global
    ''' <summary>
    ''' 全程序共用的变量与函数。
    ''' </summary>
    Public Module PublicModule
        ''' <summary>下一个 FrmCSH 显示的标题。</summary>
        Public StrDialog As String
        ''' <summary>操作员编号。</summary>
        Public userNo As String
        ''' <summary>程序使用的会员数据库。</summary>
        Public pubDb As 会员管理系统.Database

        ''' <summary>
        ''' 把表格的全部行连同列标题以制表符分隔复制到剪贴板，可直接粘贴到 Excel。
        ''' </summary>
        Public Sub dgvCopy(ByVal dgv As DataGridView)
            ' Only visible columns are copied, in on-screen DisplayIndex order rather than
            ' data-source order. c.Index still picks the right cell because cells are indexed by
            ' column position.
            Dim cols = dgv.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList
            Dim lines As New List(Of String) From {String.Join(vbTab, cols.Select(Function(c) c.HeaderText))}
            For Each row As DataGridViewRow In dgv.Rows
                ' The blank new-row placeholder is skipped. FormattedValue copies what the grid
                ' shows, so numbers and dates appear as displayed.
                If Not row.IsNewRow Then lines.Add(String.Join(vbTab, cols.Select(Function(c) row.Cells(c.Index).FormattedValue)))
            Next
            ' The trailing CRLF makes every line, the last included, end with a break; a header
            ' plus two rows gives three CRLF-terminated lines.
            Clipboard.SetText(String.Join(vbCrLf, lines) & vbCrLf)
        End Sub

        ''' <summary>
        ''' 在行标题中画出行号（第一行为 1），不写入表格数据。
        ''' </summary>
        Public Sub dgvNo(ByVal dgv As DataGridView, ByVal e As DataGridViewRowPostPaintEventArgs)
            ' The rectangle spans only the row header at this row's height, so the number is
            ' right-aligned inside the header. It is redrawn on every paint and never stored in a
            ' cell.
            Dim rect As New Rectangle(e.RowBounds.X, e.RowBounds.Y, dgv.RowHeadersWidth, e.RowBounds.Height)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, dgv.RowHeadersDefaultCellStyle.Font, rect,
                                  dgv.RowHeadersDefaultCellStyle.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Right)
        End Sub

        ''' <summary>
        ''' 在操作日志中记一行：时间、操作员编号、内容。
        ''' </summary>
        Public Sub sysLogg(ByVal strText As String, ByVal strUser As String)
            ' Values are passed as @p0/@p1, so quotes in the text are stored as written. NOW()
            ' takes the time from the database server.
            pubDb.Execute("INSERT INTO xtrz (sj, yhbh, nr) VALUES (NOW(), @p0, @p1)", strUser, strText)
        End Sub
    End Module
End Namespace
