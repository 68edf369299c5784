Imports Microsoft.Data.Sqlite

''' <summary>
''' SQLite 数据库（Module1.DbPath）；文件不存在时按 schema.sql 建库。值作为参数 @p0, @p1 … 传入。
''' </summary>
Public Class DataBase
    ''' <summary>
    ''' The schema is built only when the database file is missing. In that case schema.sql from the
    ''' program folder runs as one batch, and the connection opened by RunCommand creates the file.
    ''' An existing file is used as it is, so later changes to schema.sql never reach it.
    ''' </summary>
    Public Sub New()
        If Not IO.File.Exists(DbPath) Then
            ExecuteSql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
        End If
    End Sub

    Private Function RunCommand(Of T)(ByVal sql As String, ByVal values() As Object, ByVal run As Func(Of SqliteCommand, T)) As T
        Using conn As New SqliteConnection("Data Source=" & DbPath)
            conn.Open()
            Using cmd As SqliteCommand = conn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                Return run(cmd)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' 查询，返回数据表。
    ''' </summary>
    Public Function GetTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' Columns are added without a type, so they take DataTable's default String type and every
        ' non-null value is stored as text (a stored 10 reads back as "10"). AcceptChanges marks
        ' the loaded rows Unchanged, so SaveTable sees only edits made afterwards.
        Return RunCommand(sql, values,
            Function(cmd)
                Dim dt As New DataTable
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    For i As Integer = 0 To r.FieldCount - 1
                        dt.Columns.Add(r.GetName(i))
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        r.GetValues(row)
                        dt.Rows.Add(row)
                    End While
                End Using
                dt.AcceptChanges()
                Return dt
            End Function)
    End Function

    ''' <summary>
    ''' 执行语句，返回受影响的行数。
    ''' </summary>
    Public Function ExecuteSql(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Return RunCommand(sql, values, Function(cmd) cmd.ExecuteNonQuery())
    End Function

    ''' <summary>
    ''' 把表格中新增、修改、删除的行写回数据库表 table（主键列 key）。
    ''' </summary>
    Public Sub SaveTable(ByVal dt As DataTable, ByVal table As String, ByVal key As String)
        ' GetChanges copies only rows that are added, modified or deleted. Nothing means there is
        ' nothing to write.
        Dim changes As DataTable = dt.GetChanges()
        If changes Is Nothing Then Return
        For Each row As DataRow In changes.Rows
            Select Case row.RowState
                Case DataRowState.Deleted
                    ' A deleted row can be read only through its Original version.
                    ExecuteSql("DELETE FROM " & table & " WHERE " & key & " = @p0", row(key, DataRowVersion.Original))
                Case DataRowState.Modified
                    ' Every column is set, not only the changed ones. Column ordinal n binds to
                    ' @pn, and the original key goes last. With 3 columns this gives SET a = @p0,
                    ' b = @p1, c = @p2 WHERE key = @p3, so an edited key still finds its row.
                    Dim sets = changes.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName & " = @p" & c.Ordinal)
                    ExecuteSql("UPDATE " & table & " SET " & String.Join(", ", sets) & " WHERE " & key & " = @p" & changes.Columns.Count,
                               row.ItemArray.Concat({row(key, DataRowVersion.Original)}).ToArray())
                Case DataRowState.Added
                    ' Null cells are left out of the INSERT, and the remaining columns are
                    ' renumbered from @p0.
                    Dim cols = changes.Columns.Cast(Of DataColumn).Where(Function(c) Not IsDBNull(row(c))).ToArray()
                    ExecuteSql("INSERT INTO " & table & " (" & String.Join(", ", cols.Select(Function(c) c.ColumnName)) & ") VALUES (" &
                               String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")", cols.Select(Function(c) row(c)).ToArray())
            End Select
        Next
        ' If any statement throws, the rows already written stay written and dt keeps all its
        ' pending changes.
        dt.AcceptChanges()
    End Sub
End Class
