' One client connection of the SQL Server stand-in (see Program.vb): reads TDS messages, runs
' their SQL on SQLite and answers with TDS tokens (result sets, row counts, errors).
Class TdsSession

    ' Arabic_CI_AS: LCID 0x0401 with the case, kana and width insensitive flags, code page 1256.
    Private Shared ReadOnly Collation As Byte() = {&H1, &H4, &HD0, &H0, &H0}

    Private Enum Kind
        Int1
        Int2
        Int4
        Int8
        Bit
        Float
        DateTime
        Text
        Binary
    End Enum

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private db As SqliteConnection
    Private packetSize As Integer = 4096
    Private output As New MemoryStream
    Private w As New BinaryWriter(output, Encoding.Unicode)
    Private ReadOnly declaredTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    Sub New(client As TcpClient)
        Me.client = client
        client.NoDelay = True
        stream = client.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    ' Answers without reading the client's pre-login options. A client that
                    ' requires encryption therefore cannot connect here, where SQL Server would
                    ' set up TLS.
                    Case &H12 : PreLogin()
                    Case &H10 : Login(message)
                    Case &H1 : RunSql(SqlBatchText(message), Nothing, False)
                    Case &H3 : Rpc(message)
                    ' An attention is acknowledged at once with DONE_ATTN. Each batch has already
                    ' run to its end before the next message is read, so nothing is cancelled,
                    ' unlike SQL Server, which stops the running batch.
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                    Case Else
                        ' This includes transaction manager requests (type 14), which SqlClient
                        ' sends for BeginTransaction and which SQL Server carries out; here they
                        ' fail with this error.
                        ErrorToken("The SQL Server stand-in does not take TDS messages of type " & type & ".")
                        Done(&HFD, &H2, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            db?.Dispose()
            client.Close()
        End Try
    End Sub

    ' Reads the packets of one message; the status bits other than end-of-message (connection
    ' resets of pooled connections) ask nothing more of a server without session state.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadFully(header) Then Return Nothing
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadFully(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadFully(buffer As Byte()) As Boolean
        Dim read = 0
        Do While read < buffer.Length
            Dim n = stream.Read(buffer, read, buffer.Length - read)
            If n = 0 Then Return False
            read += n
        Loop
        Return True
    End Function

    ' Sends the tokens written so far as one message, in packets of the agreed size.
    Private Sub Send()
        Dim data = output.ToArray()
        output.SetLength(0)
        Dim offset = 0, packetId = 1
        Do
            Dim length = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + length = data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF),
                                    0, 0, CByte(packetId And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, length)
            offset += length
            packetId += 1
            If last Then Exit Do
        Loop
    End Sub

    ' Pre-login answer: version 15.0, encryption not supported, no instance, no MARS.
    Private Sub PreLogin()
        Dim options = {(0, 6), (1, 1), (2, 1), (3, 0), (4, 1)}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            w.Write(CByte(o.Item1))
            WriteBigEndian16(offset)
            WriteBigEndian16(o.Item2)
            offset += o.Item2
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {15, 0, 7, &HD0, 0, 0})
        w.Write(New Byte() {2, 0, 0})
    End Sub

    Private Sub Login(message As Byte())
        ' Only the packet size and the database name are read from the login; the user name and
        ' password are never checked, where SQL Server rejects a bad login.
        packetSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(message, 8)))
        Dim database = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        ' Every connection opens the same SQLite file, whatever database the client names; SQL
        ' Server would switch to that database or refuse the login.
        db = OpenDatabase()
        EnvChange(1, If(database = "", "master", database), "master")
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + Collation.Length))
        w.Write(CByte(7))
        w.Write(CByte(Collation.Length))
        ' The collation is the same fixed one for every session, not taken from the named
        ' database.
        w.Write(Collation)
        w.Write(CByte(0))
        EnvChange(4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        Dim name = "Microsoft SQL Server"
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(name)
        w.Write(New Byte() {15, 0, 7, &HD0})
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        w.Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Private Shared Function SqlBatchText(message As Byte()) As String
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Encoding.Unicode.GetString(message, headers, message.Length - headers)
    End Function

    ' An RPC request: only sp_executesql (procedure id 10), whose first two parameters are the
    ' statement and the declaration of the parameters that follow.
    Private Sub Rpc(message As Byte())
        Dim r As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
        r.BaseStream.Position = BitConverter.ToInt32(message, 0)
        Dim nameLength = r.ReadUInt16()
        Dim procedure = If(nameLength = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLength)))
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Try
            Do While r.BaseStream.Position < message.Length
                Dim name = New String(r.ReadChars(r.ReadByte()))
                r.ReadByte()
                values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
            Loop
        Catch ex As Exception When TypeOf ex Is NotSupportedException OrElse TypeOf ex Is EndOfStreamException
            ErrorToken(ex.Message)
            Done(&HFE, &H2, 0, 0)
            Return
        End Try
        ' A procedure sent by name counts as sp_executesql if its name ends that way, for example
        ' "sys.sp_executesql". Any other procedure fails here, where SQL Server would run it.
        If Not procedure.ToLowerInvariant().EndsWith("sp_executesql") OrElse values.Count = 0 Then
            ErrorToken("Could not find stored procedure '" & procedure & "'.")
            Done(&HFE, &H2, 0, 0)
            Return
        End If
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim declared = If(values.Count > 1, DeclaredNames(CStr(values(1).Value)), New List(Of String))
        For i = 2 To values.Count - 1
            Dim name = If(values(i).Key <> "", values(i).Key, If(i - 2 < declared.Count, declared(i - 2), ""))
            parameters(name) = values(i).Value
        Next
        RunSql(CStr(values(0).Value), parameters, True)
    End Sub

    ' The names in an @params declaration such as "@A int,@B decimal(18,2)".
    Private Shared Function DeclaredNames(declaration As String) As List(Of String)
        Dim names As New List(Of String)
        For Each m As RegularExpressions.Match In RegularExpressions.Regex.Matches(If(declaration, ""), "(?:^|,)\s*(@\w+)")
            names.Add(m.Groups(1).Value)
        Next
        Return names
    End Function

    ' Reads one parameter's TYPE_INFO and value.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        ' Parameters of the date, time, datetime2, datetimeoffset or uniqueidentifier types reach
        ' the NotSupportedException below, while SQL Server takes them.
        Select Case type
            Case &H30 : Return r.ReadByte()
            Case &H32 : Return r.ReadByte() <> 0
            Case &H34 : Return r.ReadInt16()
            Case &H38 : Return r.ReadInt32()
            Case &H7F : Return r.ReadInt64()
            Case &H3B : Return r.ReadSingle()
            Case &H3E : Return r.ReadDouble()
            Case &H3D : Return ToDateTime(r.ReadInt32(), r.ReadUInt32())
            Case &H26, &H68, &H6D, &H6F, &H6E, &H6A, &H6C
                r.ReadByte()
                Dim precision = 0, scale = 0
                If type = &H6A OrElse type = &H6C Then precision = r.ReadByte() : scale = r.ReadByte()
                Dim length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return r.ReadByte()
                            Case 2 : Return r.ReadInt16()
                            Case 4 : Return r.ReadInt32()
                            Case Else : Return r.ReadInt64()
                        End Select
                    Case &H68 : Return r.ReadByte() <> 0
                    Case &H6D : Return If(length = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6E
                        If length = 4 Then Return r.ReadInt32() / 10000.0
                        Dim high As Long = r.ReadInt32()
                        Return ((high << 32) Or r.ReadUInt32()) / 10000.0
                    Case &H6F
                        If length = 4 Then Return New Date(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                        Return ToDateTime(r.ReadInt32(), r.ReadUInt32())
                    Case Else
                        Dim sign = r.ReadByte()
                        Dim magnitude As New Numerics.BigInteger(r.ReadBytes(length - 1), isUnsigned:=True)
                        ' Decimal and numeric parameters come back as Double, so digits beyond its
                        ' precision are lost, unlike SQL Server's exact decimal.
                        Return If(sign = 1, 1, -1) * CDbl(magnitude) / Math.Pow(10, scale)
                End Select
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLength = r.ReadUInt16()
                Dim collationBytes = If(type = &HA5 OrElse type = &HAD, Nothing, r.ReadBytes(5))
                Dim data As Byte()
                If maxLength = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim length = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                Return Decode(type, data, collationBytes)
            Case &H23, &H63, &H22
                r.ReadInt32()
                Dim collationBytes = If(type = &H22, Nothing, r.ReadBytes(5))
                Dim length = r.ReadInt32()
                Return Decode(type, If(length = -1, Nothing, r.ReadBytes(length)), collationBytes)
        End Select
        Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & type.ToString("X2") & ".")
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ' Unicode types are UTF-16; the others are in the code page of the collation sent with them.
    Private Shared Function Decode(type As Byte, data As Byte(), collationBytes As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        If collationBytes Is Nothing Then Return data
        If type = &HE7 OrElse type = &HEF OrElse type = &H63 Then Return Encoding.Unicode.GetString(data)
        Dim lcid = BitConverter.ToInt32(collationBytes, 0) And &HFFFFF
        Dim codePage = 1256
        Try
            codePage = CultureInfo.GetCultureInfo(lcid).TextInfo.ANSICodePage
        Catch ex As CultureNotFoundException
        End Try
        Return Encoding.GetEncoding(codePage).GetString(data)
    End Function

    Private Shared Function ToDateTime(days As Integer, ticks As UInteger) As Date
        Return New Date(1900, 1, 1).AddDays(days).AddTicks(ticks * 100000L \ 3)
    End Function

    ' Runs each statement of a batch; a statement that fails ends the batch with an error.
    Private Sub RunSql(sql As String, parameters As Dictionary(Of String, Object), isRpc As Boolean)
        Dim doneToken = If(isRpc, &HFF, &HFD)
        Dim failed = False
        For Each statement In SqlText.Split(sql)
            Dim mark = output.Length
            Try
                RunStatement(statement, parameters, doneToken)
            Catch ex As Exception
                output.SetLength(mark)
                ErrorToken(ex.Message)
                failed = True
                Exit For
            End Try
        Next
        Done(If(isRpc, &HFE, &HFD), If(failed, &H2, 0), 0, 0)
    End Sub

    Private Sub RunStatement(statement As Statement, parameters As Dictionary(Of String, Object), doneToken As Integer)
        Using command = db.CreateCommand()
            command.CommandText = statement.Text
            For Each name In statement.Parameters.Distinct()
                Dim value As Object = Nothing
                If parameters Is Nothing OrElse Not parameters.TryGetValue(name, value) Then
                    Throw New ArgumentException("Must declare the scalar variable """ & name & """.")
                End If
                command.Parameters.AddWithValue(name, ToSqlite(value))
            Next
            Dim verb = statement.Verb
            If verb = "CREATE" OrElse verb = "ALTER" OrElse verb = "DROP" Then declaredTypes.Clear()
            Using reader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    Dim counted = verb = "INSERT" OrElse verb = "UPDATE" OrElse verb = "DELETE"
                    Dim commandCode = If(verb = "INSERT", &HC3, If(verb = "DELETE", &HC4, If(verb = "UPDATE", &HC5, 0)))
                    Done(doneToken, If(counted, &H11, &H1), commandCode, Math.Max(0, reader.RecordsAffected))
                Else
                    Done(doneToken, &H11, &HC1, ResultSet(reader))
                End If
            End Using
        End Using
    End Sub

    ' Values as SQLite keeps them: strings without the trailing spaces that char columns pad
    ' them with (SQL Server ignores those in comparisons), dates as ISO text.
    Private Shared Function ToSqlite(value As Object) As Object
        Select Case True
            Case TypeOf value Is String : Return CStr(value).TrimEnd(" "c)
            Case TypeOf value Is Date : Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
            Case TypeOf value Is Boolean : Return If(CBool(value), 1L, 0L)
            Case TypeOf value Is Byte, TypeOf value Is Short, TypeOf value Is Integer : Return Convert.ToInt64(value)
            Case TypeOf value Is Single : Return Convert.ToDouble(value)
            Case Else : Return value
        End Select
    End Function

    ' Writes COLMETADATA and the rows; returns the row count. Column types follow the columns'
    ' declared SQL types, or the values for expressions.
    Private Function ResultSet(reader As SqliteDataReader) As Integer
        Dim count = reader.FieldCount
        Dim rows As New List(Of Object())
        Do While reader.Read()
            Dim row(count - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        Loop
        Dim schema = reader.GetSchemaTable()
        Dim kinds(count - 1) As Kind
        Dim widths(count - 1) As Integer
        For i = 0 To count - 1
            Dim declared = DeclaredType(schema.Rows(i))
            Dim m = RegularExpressions.Regex.Match(declared, "^\s*(\w+)\s*(?:\(\s*(\d+))?")
            Dim typeName = m.Groups(1).Value.ToLowerInvariant()
            Select Case typeName
                Case "tinyint" : kinds(i) = Kind.Int1
                Case "smallint" : kinds(i) = Kind.Int2
                Case "int" : kinds(i) = Kind.Int4
                Case "bigint", "integer" : kinds(i) = Kind.Int8
                Case "bit" : kinds(i) = Kind.Bit
                ' Decimal, numeric and money columns go to the client as float, so SqlClient reads
                ' a Double where SQL Server would give a Decimal.
                Case "float", "real", "decimal", "numeric", "money" : kinds(i) = Kind.Float
                Case "datetime", "smalldatetime", "date" : kinds(i) = Kind.DateTime
                Case "char", "nchar", "varchar", "nvarchar", "text", "ntext"
                    kinds(i) = Kind.Text
                    If typeName.EndsWith("char") AndAlso Not typeName.Contains("var") AndAlso m.Groups(2).Success Then widths(i) = Integer.Parse(m.Groups(2).Value)
                Case "binary", "varbinary", "image", "blob" : kinds(i) = Kind.Binary
                Case Else : kinds(i) = KindOfValues(rows, i)
            End Select
        Next

        w.Write(CByte(&H81))
        w.Write(CUShort(count))
        For i = 0 To count - 1
            w.Write(0UI)
            ' Every column is flagged nullable, whatever its table declares.
            w.Write(CUShort(1))
            Select Case kinds(i)
                Case Kind.Int1, Kind.Int2, Kind.Int4, Kind.Int8 : w.Write(New Byte() {&H26, IntegerSize(kinds(i))})
                Case Kind.Bit : w.Write(New Byte() {&H68, 1})
                Case Kind.Float : w.Write(New Byte() {&H6D, 8})
                Case Kind.DateTime : w.Write(New Byte() {&H6F, 8})
                Case Kind.Binary : w.Write(CByte(&HA5)) : w.Write(CUShort(8000))
                ' Text of every declared kind, char and varchar included, is sent as nvarchar with
                ' the fixed collation.
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            End Select
            BVarChar(reader.GetName(i))
        Next

        For Each row In rows
            w.Write(CByte(&HD1))
            For i = 0 To count - 1
                WriteValue(kinds(i), widths(i), row(i))
            Next
        Next
        Return rows.Count
    End Function

    ' The declared type of a result column that comes straight from a table column, as in
    ' the CREATE TABLE (for example "nchar(4)"); empty for expressions.
    Private Function DeclaredType(column As DataRow) As String
        Dim table = TryCast(column("BaseTableName"), String)
        Dim name = TryCast(column("BaseColumnName"), String)
        If String.IsNullOrEmpty(table) OrElse String.IsNullOrEmpty(name) Then Return ""
        Dim key = table & "." & name
        Dim declared As String = Nothing
        If Not declaredTypes.TryGetValue(key, declared) Then
            Using command = db.CreateCommand()
                command.CommandText = "SELECT type FROM pragma_table_info(@table) WHERE name = @name COLLATE NOCASE"
                command.Parameters.AddWithValue("@table", table)
                command.Parameters.AddWithValue("@name", name)
                declared = If(TryCast(command.ExecuteScalar(), String), "")
            End Using
            declaredTypes(key) = declared
        End If
        Return declared
    End Function

    Private Shared Function KindOfValues(rows As List(Of Object()), i As Integer) As Kind
        Dim result = Kind.Int4
        For Each row In rows
            Select Case True
                Case TypeOf row(i) Is String : Return Kind.Text
                Case TypeOf row(i) Is Byte() : Return Kind.Binary
                Case TypeOf row(i) Is Double : result = Kind.Float
                Case TypeOf row(i) Is Long AndAlso result = Kind.Int4
                    If CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue Then result = Kind.Int8
            End Select
        Next
        Return result
    End Function

    Private Shared Function IntegerSize(kind As Kind) As Byte
        Return If(kind = Kind.Int1, 1, If(kind = Kind.Int2, 2, If(kind = Kind.Int4, 4, 8)))
    End Function

    Private Sub WriteValue(kind As Kind, width As Integer, value As Object)
        If value Is DBNull.Value Then
            If kind = Kind.Text OrElse kind = Kind.Binary Then w.Write(&HFFFFUS) Else w.Write(CByte(0))
            Return
        End If
        Select Case kind
            Case Kind.Int1 : w.Write(CByte(1)) : w.Write(Convert.ToByte(value))
            Case Kind.Int2 : w.Write(CByte(2)) : w.Write(Convert.ToInt16(value))
            Case Kind.Int4 : w.Write(CByte(4)) : w.Write(Convert.ToInt32(value))
            Case Kind.Int8 : w.Write(CByte(8)) : w.Write(Convert.ToInt64(value))
            Case Kind.Bit : w.Write(CByte(1)) : w.Write(CByte(If(Convert.ToInt64(value) <> 0, 1, 0)))
            Case Kind.Float : w.Write(CByte(8)) : w.Write(Convert.ToDouble(value))
            Case Kind.DateTime
                Dim d = Date.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
                Dim days = (d.Date - New Date(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case Kind.Binary
                Dim data = CType(value, Byte())
                w.Write(CUShort(data.Length)) : w.Write(data)
            Case Else
                Dim text = Convert.ToString(value, CultureInfo.InvariantCulture).PadRight(width)
                w.Write(CUShort(text.Length * 2)) : w.Write(Encoding.Unicode.GetBytes(text))
        End Select
    End Sub

    Private Sub Done(token As Integer, status As Integer, commandCode As Integer, count As Long)
        w.Write(CByte(token))
        w.Write(CUShort(status))
        w.Write(CUShort(commandCode))
        w.Write(count)
    End Sub

    Private Sub ErrorToken(message As String)
        Console.Error.WriteLine("SQL error: " & message)
        Dim server = "SqlServer"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        BVarChar("")
        w.Write(1)
    End Sub

    Private Sub BVarChar(text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteBigEndian16(value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And &HFF))
    End Sub

End Class
