' A stand-in for Microsoft SQL Server, used by this project where no SQL Server can be had.
' It is a small TDS server on 127.0.0.1 that speaks what the program's SqlClient sends
' (pre-login, login, SQL batches and sp_executesql calls) and hands every statement on to a
' SQLite database file (Microsoft.Data.Sqlite), translating only what the project's SQL needs.
'
' Usage: SqlServer <port> <database file> <schema file>
' A database file that does not exist yet is made from the schema file (T-SQL).
Module Program

    Public DatabasePath As String

    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: SqlServer <port> <database file> <schema file>")
            Return 2
        End If
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        DatabasePath = Path.GetFullPath(args(1))
        If Not File.Exists(DatabasePath) Then CreateDatabase(args(2))

        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & args(0) & ", database " & DatabasePath)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    Function OpenDatabase() As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & DatabasePath)
        connection.Open()
        Return connection
    End Function

    ' Runs the schema's statements into a new database file; a failed schema leaves no file.
    Private Sub CreateDatabase(schemaPath As String)
        Try
            Using connection = OpenDatabase()
                For Each statement In SqlText.Split(File.ReadAllText(schemaPath))
                    Using command = connection.CreateCommand()
                        command.CommandText = statement.Text
                        command.ExecuteNonQuery()
                    End Using
                Next
            End Using
        Catch
            SqliteConnection.ClearAllPools()
            File.Delete(DatabasePath)
            Throw
        End Try
    End Sub

End Module

' One statement of a batch as SQLite takes it, with the @parameters it names.
Class Statement
    Public Text As String
    Public ReadOnly Parameters As New List(Of String)

    Public ReadOnly Property Verb As String
        Get
            Dim m = RegularExpressions.Regex.Match(Text, "^\W*(\w+)")
            Return m.Groups(1).Value.ToUpperInvariant()
        End Get
    End Property
End Class

' Splits T-SQL into statements (at ";" and at GO lines) and translates the little that SQLite
' reads otherwise: the dbo schema prefix and N'...' literals. Brackets and quoted names stay.
Module SqlText

    Function Split(sql As String) As List(Of Statement)
        Dim result As New List(Of Statement)
        Dim current As New Statement
        Dim text As New StringBuilder
        Dim i = 0
        Do While i < sql.Length
            Dim c = sql(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim closing = If(c = "["c, "]"c, c)
                Dim j = i + 1
                Do While j < sql.Length
                    If sql(j) = closing Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = closing Then j += 1 Else Exit Do
                    End If
                    j += 1
                Loop
                j = Math.Min(j + 1, sql.Length)
                Dim quoted = sql.Substring(i, j - i)
                i = j
                If quoted.Equals("[dbo]", StringComparison.OrdinalIgnoreCase) AndAlso At(sql, i) = "."c Then
                    i += 1
                Else
                    text.Append(quoted)
                End If
            ElseIf c = "-"c AndAlso At(sql, i + 1) = "-"c Then
                Do While i < sql.Length AndAlso sql(i) <> vbLf : i += 1 : Loop
            ElseIf c = "/"c AndAlso At(sql, i + 1) = "*"c Then
                Dim j = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(j < 0, sql.Length, j + 2)
                text.Append(" "c)
            ElseIf c = ";"c Then
                Flush(current, text, result)
                i += 1
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim j = i + 1
                Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse "_@#$".Contains(sql(j)))
                    j += 1
                Loop
                Dim word = sql.Substring(i, j - i)
                i = j
                If word.Equals("N", StringComparison.OrdinalIgnoreCase) AndAlso At(sql, i) = "'"c Then
                    ' N'...' is a plain literal in SQLite, whose strings are all Unicode
                ElseIf word.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso At(sql, i) = "."c Then
                    i += 1
                ElseIf word.Equals("GO", StringComparison.OrdinalIgnoreCase) AndAlso IsGoLine(sql, i - 2, i) Then
                    Flush(current, text, result)
                Else
                    If word.StartsWith("@") AndAlso Not word.StartsWith("@@") Then current.Parameters.Add(word)
                    text.Append(word)
                End If
            Else
                text.Append(c)
                i += 1
            End If
        Loop
        Flush(current, text, result)
        Return result
    End Function

    Private Function At(sql As String, i As Integer) As Char
        Return If(i < sql.Length, sql(i), ChrW(0))
    End Function

    ' GO separates batches only when it stands alone on its line.
    Private Function IsGoLine(sql As String, start As Integer, finish As Integer) As Boolean
        Dim lineStart = sql.LastIndexOf(vbLf, Math.Max(start - 1, 0), StringComparison.Ordinal) + 1
        If start > 0 AndAlso sql.Substring(lineStart, start - lineStart).Trim() <> "" Then Return False
        Dim lineEnd = sql.IndexOf(vbLf, finish, StringComparison.Ordinal)
        Return sql.Substring(finish, If(lineEnd < 0, sql.Length, lineEnd) - finish).Trim() = ""
    End Function

    Private Sub Flush(ByRef current As Statement, text As StringBuilder, result As List(Of Statement))
        current.Text = text.ToString().Trim()
        If current.Text <> "" Then result.Add(current)
        current = New Statement
        text.Clear()
    End Sub

End Module
