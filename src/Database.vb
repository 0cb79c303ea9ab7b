Imports MySqlConnector

''' <summary>
''' 会员数据库的数据访问：取表、执行语句、保存表格的修改。参数依次名为 @p0、@p1 ……
''' </summary>
Public Class Database
    ''' <summary>
    ''' One connection, opened once in the constructor, serves every query, statement and save
    ''' below.
    ''' </summary>
    Private ReadOnly conn As MySqlConnection

    Public Sub New(ByVal strConn As String)
        conn = New MySqlConnection(strConn)
        ' Opening here means a bad connection string or an unreachable server fails at
        ' construction rather than at the first query.
        conn.Open()
    End Sub

    Private Function NewCommand(ByVal sql As String, ByVal args() As Object) As MySqlCommand
        Dim cmd As New MySqlCommand(sql, conn)
        For i As Integer = 0 To args.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, args(i))
        Next
        Return cmd
    End Function

    ''' <summary>SELECT 的结果表。</summary>
    Public Function GetTable(ByVal sql As String, ByVal ParamArray args() As Object) As DataTable
        Dim dt As New DataTable
        Using da As New MySqlDataAdapter(NewCommand(sql, args))
            ' Fill builds the table's columns and rows from the result, so an empty result still
            ' gives a table with its columns.
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>执行语句，返回受影响的行数。</summary>
    Public Function Execute(ByVal sql As String, ByVal ParamArray args() As Object) As Integer
        Using cmd As MySqlCommand = NewCommand(sql, args)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>把由 sql 取得的表在表格中的修改写回数据库。</summary>
    Public Sub Save(ByVal sql As String, ByVal dt As DataTable)
        ' The command builder derives INSERT, UPDATE and DELETE from this SELECT, so sql must
        ' select from one table including its key. Update then writes only rows whose RowState
        ' shows a change.
        Using da As New MySqlDataAdapter(sql, conn), cb As New MySqlCommandBuilder(da)
            da.Update(dt)
        End Using
    End Sub
End Class
