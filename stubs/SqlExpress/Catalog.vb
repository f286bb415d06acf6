' Part of the SQL Server stand-in: a catalog (Northwind, AdventureWorks) kept in SQLite files.
' The schema names dbo and Sales are SQLite databases attached under those names, so
' Sales.SalesOrderHeader, [Sales].[SalesOrderDetail] and dbo.[Order Details] work as written.
' The one rewrite of the client's SQL is SELECT TOP n ... to SELECT ... LIMIT n.
' Values are kept in one canonical form so that a value written and read back compares equal:
' datetime as text yyyy-MM-dd HH:mm:ss.fff, uniqueidentifier as upper-case text, money and
' decimal as SQLite reals, bit as 0 or 1.
Friend Class Catalog

    Friend Shared DataFolder As String = Path.GetFullPath("sqlexpress-data")
    Friend Shared ReadOnly Seeds As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ' One statement at a time over all catalogs: no SQLite file is ever busy.
    Friend Shared ReadOnly Gate As New Object
    Private Shared ReadOnly Schemas() As String = {"dbo", "Sales"}
    Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"

    Friend Class Result
        Friend Names As New List(Of String)
        Friend DeclaredTypes As New List(Of String)
        Friend Rows As New List(Of Object())
        Friend Changes As Long
        Friend IsQuery As Boolean
    End Class

    Private ReadOnly m_connection As SqliteConnection

    ''' <summary>Opens the catalog, creating its files from its seed script the first time.</summary>
    Friend Sub New(ByVal name As String)
        If Not Seeds.ContainsKey(name) Then Throw New CatalogException("Cannot open database """ & name & """ requested by the login. The login failed.")
        Dim mainFile As String = Path.Combine(DataFolder, name & ".db")
        SyncLock Gate
            Dim isNew As Boolean = Not File.Exists(mainFile)
            m_connection = New SqliteConnection("Data Source=" & mainFile & ";Foreign Keys=True;Pooling=False")
            m_connection.Open()
            For Each schema As String In Schemas
                Using attach As SqliteCommand = m_connection.CreateCommand()
                    attach.CommandText = "ATTACH DATABASE @file AS " & schema
                    attach.Parameters.AddWithValue("@file", Path.Combine(DataFolder, name & "." & schema & ".db"))
                    attach.ExecuteNonQuery()
                End Using
            Next
            If isNew Then
                Try
                    Using seed As SqliteCommand = m_connection.CreateCommand()
                        seed.CommandText = File.ReadAllText(Seeds(name))
                        seed.ExecuteNonQuery()
                    End Using
                Catch
                    m_connection.Dispose()
                    For Each f As String In Directory.GetFiles(DataFolder, name & ".*db")
                        File.Delete(f)
                    Next
                    Throw
                End Try
            End If
        End SyncLock
    End Sub

    Friend Sub Close()
        m_connection.Dispose()
    End Sub

    ''' <summary>Runs each statement of a batch; a failing statement throws CatalogException,
    ''' with the results of the statements before it left in results.</summary>
    Friend Sub Run(ByVal sql As String, ByVal parameters As Dictionary(Of String, Object), ByVal results As List(Of Result))
        Dim db As sqlite3 = m_connection.Handle
        Dim rest As String = RewriteTop(sql)
        SyncLock Gate
            Do While rest.Trim().Length > 0
                Dim stmt As sqlite3_stmt = Nothing
                If raw.sqlite3_prepare_v2(db, rest, stmt, rest) <> raw.SQLITE_OK Then Throw New CatalogException(raw.sqlite3_errmsg(db).utf8_to_string())
                If stmt Is Nothing OrElse stmt.IsInvalid Then Exit Do
                Try
                    results.Add(Execute(db, stmt, parameters))
                Finally
                    stmt.Dispose()
                End Try
            Loop
        End SyncLock
    End Sub

    Private Shared Function Execute(ByVal db As sqlite3, ByVal stmt As sqlite3_stmt, ByVal parameters As Dictionary(Of String, Object)) As Result
        For i As Integer = 1 To raw.sqlite3_bind_parameter_count(stmt)
            Dim value As Object = Nothing
            If parameters IsNot Nothing AndAlso parameters.TryGetValue(raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string(), value) Then Bind(stmt, i, value)
        Next
        Dim result As New Result
        Dim columns As Integer = raw.sqlite3_column_count(stmt)
        result.IsQuery = columns > 0
        For c As Integer = 0 To columns - 1
            result.Names.Add(raw.sqlite3_column_name(stmt, c).utf8_to_string())
            result.DeclaredTypes.Add(raw.sqlite3_column_decltype(stmt, c).utf8_to_string())
        Next
        Do
            Dim rc As Integer = raw.sqlite3_step(stmt)
            If rc = raw.SQLITE_DONE Then Exit Do
            If rc <> raw.SQLITE_ROW Then Throw New CatalogException(raw.sqlite3_errmsg(db).utf8_to_string())
            Dim row(columns - 1) As Object
            For c As Integer = 0 To columns - 1
                Select Case raw.sqlite3_column_type(stmt, c)
                    Case raw.SQLITE_INTEGER : row(c) = raw.sqlite3_column_int64(stmt, c)
                    Case raw.SQLITE_FLOAT : row(c) = raw.sqlite3_column_double(stmt, c)
                    Case raw.SQLITE_TEXT : row(c) = raw.sqlite3_column_text(stmt, c).utf8_to_string()
                    Case raw.SQLITE_BLOB : row(c) = raw.sqlite3_column_blob(stmt, c).ToArray()
                End Select
            Next
            result.Rows.Add(row)
        Loop
        If raw.sqlite3_stmt_readonly(stmt) = 0 Then result.Changes = raw.sqlite3_changes(db)
        Return result
    End Function

    Private Shared Sub Bind(ByVal stmt As sqlite3_stmt, ByVal index As Integer, ByVal value As Object)
        If value Is Nothing Then
            raw.sqlite3_bind_null(stmt, index)
        ElseIf TypeOf value Is String Then
            raw.sqlite3_bind_text(stmt, index, CStr(value))
        ElseIf TypeOf value Is Date Then
            raw.sqlite3_bind_text(stmt, index, CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture))
        ElseIf TypeOf value Is Guid Then
            raw.sqlite3_bind_text(stmt, index, CType(value, Guid).ToString("D").ToUpperInvariant())
        ElseIf TypeOf value Is Boolean Then
            raw.sqlite3_bind_int64(stmt, index, If(CBool(value), 1, 0))
        ElseIf TypeOf value Is Single Then
            ' A real goes in as the double of its shortest text, as a literal 0.15 would.
            raw.sqlite3_bind_double(stmt, index, Double.Parse(CSng(value).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture))
        ElseIf TypeOf value Is Double OrElse TypeOf value Is Decimal Then
            raw.sqlite3_bind_double(stmt, index, CDbl(value))
        ElseIf TypeOf value Is Byte() Then
            raw.sqlite3_bind_blob(stmt, index, CType(value, Byte()))
        Else
            raw.sqlite3_bind_int64(stmt, index, CLng(value))
        End If
    End Sub

    ''' <summary>SELECT TOP n ... becomes SELECT ... LIMIT n, the LIMIT placed at the end of that
    ''' SELECT: before the parenthesis that closes its subquery, a semicolon, or the end.</summary>
    Friend Shared Function RewriteTop(ByVal sql As String) As String
        Dim top As New Regex("\bSELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
        Dim m As Match = top.Match(sql)
        Do While m.Success
            Dim i As Integer = m.Index + m.Length
            Dim depth As Integer = 0
            Do While i < sql.Length
                Dim c As Char = sql(i)
                If c = "'"c OrElse c = "["c Then
                    i = sql.IndexOf(If(c = "["c, "]"c, "'"c), i + 1)
                    If i < 0 Then i = sql.Length
                ElseIf c = "("c Then
                    depth += 1
                ElseIf c = ")"c Then
                    If depth = 0 Then Exit Do
                    depth -= 1
                ElseIf c = ";"c AndAlso depth = 0 Then
                    Exit Do
                End If
                i += 1
            Loop
            sql = sql.Substring(0, m.Index) & "SELECT " & sql.Substring(m.Index + m.Length, i - m.Index - m.Length).TrimEnd() & _
                  " LIMIT " & m.Groups(1).Value & sql.Substring(i)
            m = top.Match(sql)
        Loop
        Return sql
    End Function

End Class

Friend Class CatalogException
    Inherits Exception

    Friend Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
