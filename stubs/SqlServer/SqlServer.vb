' Stand-in for SQL Server, for the shop manager (SQL Server can't be had here): a small server on
' 127.0.0.1 that speaks the part of TDS 7.4 that Mono's System.Data.SqlClient uses, and runs each
' statement in SQLite. The data lives in <dataFolder>\BravaZa.mdf (an SQLite file) with
' BravaZa_log.ldf beside it; a missing data file is made from <dataFolder>\BravaZa.sql.
' Start: dotnet SqlServer.dll <dataFolder> [port]   (port 1433 by default)
Module SqlServer

    Dim connectionString As String

    Sub Main(args As String())
        Dim folder = args(0)
        Dim port = If(args.Length > 1, CInt(args(1)), 1433)
        Dim mdf = Path.Combine(folder, "BravaZa.mdf")
        ' Pooling off, so that each session opens the file afresh and sees a restored copy.
        connectionString = New SqliteConnectionStringBuilder With {.DataSource = mdf, .Pooling = False}.ToString()
        If Not File.Exists(mdf) Then
            Using conn As New SqliteConnection(connectionString), cmd = conn.CreateCommand()
                conn.Open()
                cmd.CommandText = File.ReadAllText(Path.Combine(folder, "BravaZa.sql"))
                cmd.ExecuteNonQuery()
                RefuseTextInDecimals(conn)
            End Using
        End If
        Dim ldf = Path.Combine(folder, "BravaZa_log.ldf")
        If Not File.Exists(ldf) Then File.WriteAllBytes(ldf, {})

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    ' SQL Server's answer to a text that it can't convert for a DECIMAL column (error 8114).
    Const ConversionError = "Error converting data type nvarchar to numeric."

    ' SQLite keeps any text in a DECIMAL column; SQL Server refuses one that isn't a number. Each
    ' table with DECIMAL columns gets triggers that undo an INSERT or UPDATE leaving text in one.
    Sub RefuseTextInDecimals(conn As SqliteConnection)
        Dim checks As New List(Of (Table As String, Columns As String))
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT m.name, group_concat('typeof(NEW.[' || c.name || '])', ', ') " &
                "FROM sqlite_master m JOIN pragma_table_info(m.name) c " &
                "WHERE m.type = 'table' AND upper(c.type) LIKE 'DECIMAL%' GROUP BY m.name"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    checks.Add((r.GetString(0), r.GetString(1)))
                End While
            End Using
        End Using
        For Each check In checks
            For Each action In {"INSERT", "UPDATE"}
                Using cmd = conn.CreateCommand()
                    cmd.CommandText = $"CREATE TRIGGER [{check.Table}_{action}_Decimal] AFTER {action} ON [{check.Table}] " &
                        $"WHEN 'text' IN ({check.Columns}) BEGIN SELECT RAISE(ABORT, '{ConversionError}'); END"
                    cmd.ExecuteNonQuery()
                End Using
            Next
        Next
    End Sub

    Function OpenDatabase() As SqliteConnection
        Dim conn As New SqliteConnection(connectionString)
        conn.Open()
        Return conn
    End Function

    ' SQLite takes the program's SQL Server text once dbo. prefixes go and a + that joins a string
    ' literal (LIKE @Filter + '%') becomes ||. Text inside literals is left alone.
    Function Rewrite(sql As String) As String
        ' Only dbo. prefixes and a + next to a string literal are translated. Other T-SQL that
        ' SQLite lacks, such as TOP or GETDATE(), fails here, while SQL Server runs it.
        Dim parts = Regex.Split(sql, "('(?:[^']|'')*')")
        For i = 0 To parts.Length - 1 Step 2
            Dim p = Regex.Replace(parts(i), "\bdbo\.", "", RegexOptions.IgnoreCase)
            If i > 0 Then p = Regex.Replace(p, "^(\s*)\+", "$1||")
            If i < parts.Length - 1 Then p = Regex.Replace(p, "\+(\s*)$", "||$1")
            parts(i) = p
        Next
        Return String.Concat(parts)
    End Function

    ' One client connection: reads TDS messages and answers each with one reply.
    Class Session
        ReadOnly client As TcpClient
        ReadOnly stream As NetworkStream
        Dim db As SqliteConnection
        Dim packetSize As Integer = 4096
        Dim reply As New MemoryStream
        Dim w As New BinaryWriter(reply)

        Sub New(client As TcpClient)
            Me.client = client
            stream = client.GetStream()
        End Sub

        Sub Run()
            Try
                Do
                    Dim type = 0, status = 0
                    Dim msg = ReadMessage(type, status)
                    If msg Is Nothing Then Exit Do
                    reply.SetLength(0)
                    Select Case type
                        Case &H12 : PreLogin()
                        Case &H10 : Login(msg)
                        Case 1, 3
                            ' A pooled connection that SqlClient hands out again asks for a reset.
                            If (status And &H18) <> 0 Then
                                db.Dispose()
                                db = OpenDatabase()
                                EnvChange(18, {}, {})
                            End If
                            If type = 1 Then
                                Dim skip = BitConverter.ToInt32(msg, 0)
                                Execute(Encoding.Unicode.GetString(msg, skip, msg.Length - skip), New List(Of SqliteParameter))
                            Else
                                Rpc(msg)
                            End If
                        ' An attention is answered at once with DONE_ATTN. This session handles
                        ' one message at a time, so the statement it would cancel has already
                        ' finished, unlike SQL Server, which stops a running request.
                        Case 6 : Done(&H20, 0, 0)
                        Case 14 : Transaction(msg)
                        Case Else : Continue Do
                    End Select
                    Send(reply.ToArray())
                Loop
            Catch ex As Exception
            Finally
                db?.Dispose()
                client.Close()
            End Try
        End Sub

        ' A message may come in several packets; the last one has status bit 1.
        Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
            Dim msg As New MemoryStream
            Dim header(7) As Byte
            Do
                If Not ReadFully(header) Then Return Nothing
                type = header(0)
                status = status Or header(1)
                Dim body(header(2) * 256 + header(3) - 9) As Byte
                If Not ReadFully(body) Then Return Nothing
                msg.Write(body, 0, body.Length)
            Loop Until (header(1) And 1) = 1
            Return msg.ToArray()
        End Function

        Function ReadFully(buffer As Byte()) As Boolean
            Dim pos = 0
            While pos < buffer.Length
                Dim n = stream.Read(buffer, pos, buffer.Length - pos)
                If n = 0 Then Return False
                pos += n
            End While
            Return True
        End Function

        ' The reply goes out in packets of the agreed size.
        Sub Send(data As Byte())
            Dim packets As New MemoryStream
            Dim pos = 0, id = 1
            Do
                Dim n = Math.Min(packetSize - 8, data.Length - pos)
                Dim last = pos + n = data.Length
                packets.Write(New Byte() {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0})
                packets.Write(data, pos, n)
                pos += n
                id += 1
            Loop Until pos = data.Length
            stream.Write(packets.ToArray())
        End Sub

        ' Options VERSION, ENCRYPTION (2, not supported: the connection stays plain), INSTOPT, MARS.
        Sub PreLogin()
            w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                16, 0, 0, 0, 0, 0, 2, 0, 0})
        End Sub

        ' Any login is accepted.
        Sub Login(msg As Byte())
            Dim size = BitConverter.ToInt32(msg, 8)
            If size > 0 Then packetSize = size
            db = OpenDatabase()
            ' The database named back is always BravaZa, whatever catalog the login asked for. SQL
            ' Server switches to the requested database and refuses the login if that database
            ' does not exist.
            EnvChange(1, Encoding.Unicode.GetBytes("BravaZa"), Encoding.Unicode.GetBytes("master"))
            ' SQL_Latin1_General_CP1_CI_AS; SqlClient needs a collation before its first parameter.
            EnvChange(7, New Byte() {9, 4, &HD0, 0, &H34}, {})
            Dim name = Encoding.Unicode.GetBytes("SQL Server")
            w.Write(CByte(&HAD))
            w.Write(CShort(10 + name.Length))
            w.Write(New Byte() {1, &H74, 0, 0, 4, CByte(name.Length \ 2)})
            w.Write(name)
            w.Write(New Byte() {16, 0, 0, 0})
            EnvChange(4, Encoding.Unicode.GetBytes(CStr(packetSize)), Encoding.Unicode.GetBytes("4096"))
            Done(0, 0, 0)
        End Sub

        ' Values are sent with a length byte; for text that byte counts characters.
        Sub EnvChange(type As Byte, value As Byte(), old As Byte())
            Dim unit = If(type = 1 OrElse type = 4, 2, 1)
            w.Write(CByte(&HE3))
            w.Write(CShort(3 + value.Length + old.Length))
            w.Write(type)
            w.Write(CByte(value.Length \ unit))
            w.Write(value)
            w.Write(CByte(old.Length \ unit))
            w.Write(old)
        End Sub

        ' A transaction manager request: begin (5), commit (7) or roll back (8) the one transaction
        ' that this session's SQLite connection holds. Its descriptor is always 1.
        Sub Transaction(msg As Byte())
            Dim id = BitConverter.GetBytes(1L)
            Select Case BitConverter.ToUInt16(msg, BitConverter.ToInt32(msg, 0))
                Case 5 : EnvChange(8, id, {}) : Execute("BEGIN", New List(Of SqliteParameter))
                Case 7 : EnvChange(9, {}, id) : Execute("COMMIT", New List(Of SqliteParameter))
                Case 8 : EnvChange(10, {}, id) : Execute("ROLLBACK", New List(Of SqliteParameter))
            End Select
        End Sub

        Sub Done(status As Integer, command As Integer, count As Long)
            w.Write(CByte(&HFD))
            w.Write(CShort(status))
            w.Write(CShort(command))
            w.Write(count)
        End Sub

        ' sp_executesql: @stmt, @params, then one value for each declared parameter.
        Sub Rpc(msg As Byte())
            Dim pos = BitConverter.ToInt32(msg, 0)
            Dim nameLength = BitConverter.ToUInt16(msg, pos)
            pos += If(nameLength = &HFFFF, 4, 2 + nameLength * 2) + 2
            Dim values As New List(Of SqliteParameter)
            Try
                While pos < msg.Length
                    Dim name = Encoding.Unicode.GetString(msg, pos + 1, msg(pos) * 2)
                    pos += 2 + msg(pos) * 2
                    values.Add(New SqliteParameter(name, If(ReadValue(msg, pos), DBNull.Value)))
                End While
            Catch ex As Exception
                Fail(ex.Message)
                Return
            End Try
            Execute(CStr(values(0).Value), values.Skip(2).ToList())
        End Sub

        Function ReadValue(msg As Byte(), ByRef pos As Integer) As Object
            Dim type = msg(pos)
            Dim length As Integer
            Select Case type
                Case &HE7 ' NVARCHAR: max length, collation, then the value
                    Dim max = BitConverter.ToUInt16(msg, pos + 1)
                    pos += 8
                    If max = &HFFFF Then ' (MAX): total length, then chunks up to a zero length
                        If BitConverter.ToInt64(msg, pos) = -1 Then pos += 8 : Return Nothing
                        Dim text As New StringBuilder
                        pos += 8
                        Do
                            length = BitConverter.ToInt32(msg, pos)
                            text.Append(Encoding.Unicode.GetString(msg, pos + 4, length))
                            pos += 4 + length
                        Loop Until length = 0
                        Return text.ToString()
                    End If
                    length = BitConverter.ToUInt16(msg, pos)
                    pos += 2
                    If length = &HFFFF Then Return Nothing
                    pos += length
                    Return Encoding.Unicode.GetString(msg, pos - length, length)
                Case &H6A, &H6C ' DECIMALN, NUMERICN: length, precision, scale; sign and magnitude
                    Dim scale = msg(pos + 3)
                    length = msg(pos + 4)
                    pos += 5 + length
                    If length = 0 Then Return Nothing
                    Dim magnitude(15) As Byte
                    Array.Copy(msg, pos - length + 1, magnitude, 0, length - 1)
                    Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4),
                                       BitConverter.ToInt32(magnitude, 8), msg(pos - length) = 0, scale)
                Case &H26, &H6F, &H6D, &H68 ' INTN, DATETIMN, FLTN, BITN: length, then the value
                    length = msg(pos + 2)
                    pos += 3 + length
                    Dim at = pos - length
                    Select Case If(length = 0, 0, type * 16 + length)
                        Case 0 : Return Nothing
                        Case &H261 : Return CInt(msg(at))
                        Case &H262 : Return CInt(BitConverter.ToInt16(msg, at))
                        Case &H264 : Return BitConverter.ToInt32(msg, at)
                        Case &H268 : Return BitConverter.ToInt64(msg, at)
                        Case &H6F4 : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(msg, at)).AddMinutes(BitConverter.ToUInt16(msg, at + 2))
                        Case &H6F8 : Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(msg, at)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(msg, at + 4) / 0.3))
                        Case &H6D4 : Return CDbl(BitConverter.ToSingle(msg, at))
                        Case &H6D8 : Return BitConverter.ToDouble(msg, at)
                        Case Else : Return msg(at) <> 0
                    End Select
            End Select
            Throw New NotSupportedException("Parameter type " & type & " is not supported.")
        End Function

        ' Runs the statements and answers with their rows and counts, or with SQLite's error.
        Sub Execute(sql As String, parameters As List(Of SqliteParameter))
            Dim mark = reply.Length
            Try
                Using cmd = db.CreateCommand()
                    cmd.CommandText = Rewrite(sql)
                    cmd.Parameters.AddRange(parameters)
                    Using r = cmd.ExecuteReader()
                        Do
                            If r.FieldCount > 0 Then SendRows(r)
                        Loop While r.NextResult()
                        ' One DONE token closes the whole batch, carrying SQLite's count of
                        ' changed rows. SQL Server sends one per statement, so a client reading
                        ' per-statement counts sees only this total.
                        Done(If(r.RecordsAffected >= 0, &H10, 0), 0, Math.Max(r.RecordsAffected, 0))
                    End Using
                End Using
            Catch ex As Exception
                reply.SetLength(mark)
                If ex.Message.Contains(ConversionError) Then Fail(ConversionError, 8114) Else Fail(ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Every error except the conversion error carries number 50000, state 1 and class 16. SQL
        ''' Server reports each error's own number, so code that branches on SqlException.Number
        ''' sees only these two numbers here.
        ''' </summary>
        Sub Fail(message As String, Optional number As Integer = 50000)
            Dim server = Encoding.Unicode.GetBytes("127.0.0.1")
            Dim text = Encoding.Unicode.GetBytes(message)
            w.Write(CByte(&HAA))
            w.Write(CShort(14 + text.Length + server.Length))
            w.Write(number)
            w.Write(New Byte() {1, 16})
            w.Write(CShort(message.Length))
            w.Write(text)
            w.Write(CByte(server.Length \ 2))
            w.Write(server)
            w.Write(CByte(0))
            w.Write(1)
            Done(2, 0, 0)
        End Sub

        ' Column types follow the declared types; a column with none (SUM(...) and the like) is
        ' text if it holds text, else a number that comes back as Decimal.
        Sub SendRows(r As SqliteDataReader)
            Dim n = r.FieldCount
            Dim declared(n - 1) As String
            Dim rows As New List(Of Object())
            For i = 0 To n - 1
                declared(i) = r.GetDataTypeName(i).ToUpperInvariant()
            Next
            While r.Read()
                Dim row(n - 1) As Object
                r.GetValues(row)
                rows.Add(row)
            End While

            Dim kinds(n - 1) As Char, scales(n - 1) As Byte
            For i = 0 To n - 1
                Dim c = i, t = declared(i)
                If t = "INTEGER" OrElse t = "REAL" OrElse t = "TEXT" OrElse t = "BLOB" OrElse t = "" Then
                    t = If(rows.Any(Function(row) TypeOf row(c) Is String), "TEXT", "DECIMAL")
                End If
                kinds(i) = If(t.Contains("CHAR") OrElse t.Contains("TEXT"), "S"c, If(t.Contains("INT"), "I"c, If(t.Contains("BIT"), "B"c,
                           If(t.Contains("DEC") OrElse t.Contains("NUM") OrElse t.Contains("MONEY"), "D"c,
                           If(t.Contains("DATE") OrElse t.Contains("TIME"), "T"c, If(t.Contains("FLOA") OrElse t.Contains("REAL") OrElse t.Contains("DOUB"), "F"c, "S"c))))))
                For Each row In rows
                    row(i) = ToKind(row(i), kinds(i))
                Next
                ' SQLite keeps no scale: the largest in the values, at least 2 as for money.
                scales(i) = 2
                For Each row In rows
                    If kinds(i) = "D"c AndAlso row(i) IsNot Nothing Then scales(i) = Math.Max(scales(i), (Decimal.GetBits(CDec(row(i)))(3) >> 16) And 255)
                Next
            Next

            w.Write(CByte(&H81))
            w.Write(CShort(n))
            For i = 0 To n - 1
                w.Write(0)
                w.Write(CShort(1))
                Select Case kinds(i)
                    Case "S"c : w.Write(New Byte() {&HE7, &HFF, &HFF, 9, 4, &HD0, 0, &H34})
                    Case "I"c : w.Write(New Byte() {&H26, 4})
                    Case "B"c : w.Write(New Byte() {&H68, 1})
                    Case "D"c : w.Write(New Byte() {&H6A, 17, 38, scales(i)})
                    Case "T"c : w.Write(New Byte() {&H6F, 8})
                    Case "F"c : w.Write(New Byte() {&H6D, 8})
                End Select
                Dim name = r.GetName(i)
                w.Write(CByte(name.Length))
                w.Write(Encoding.Unicode.GetBytes(name))
            Next

            For Each row In rows
                w.Write(CByte(&HD1))
                For i = 0 To n - 1
                    Dim v = row(i)
                    If kinds(i) = "S"c Then
                        If v Is Nothing Then w.Write(-1L) : Continue For
                        Dim text = Encoding.Unicode.GetBytes(CStr(v))
                        w.Write(CLng(text.Length))
                        If text.Length > 0 Then w.Write(text.Length) : w.Write(text)
                        w.Write(0)
                        Continue For
                    End If
                    If v Is Nothing Then w.Write(CByte(0)) : Continue For
                    Select Case kinds(i)
                        Case "I"c : w.Write(CByte(4)) : w.Write(CInt(v))
                        Case "B"c : w.Write(New Byte() {1, If(CBool(v), 1, 0)})
                        Case "F"c : w.Write(CByte(8)) : w.Write(CDbl(v))
                        Case "T"c
                            Dim d = CDate(v)
                            w.Write(CByte(8))
                            w.Write((d.Date - New DateTime(1900, 1, 1)).Days)
                            w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                        Case "D"c
                            Dim d = CDec(v)
                            Dim magnitude(15) As Byte
                            Dim bytes = New BigInteger(Decimal.Round(Math.Abs(d), scales(i)) * CDec(10 ^ scales(i))).ToByteArray()
                            Array.Copy(bytes, magnitude, Math.Min(16, bytes.Length))
                            w.Write(New Byte() {17, If(d < 0, 0, 1)})
                            w.Write(magnitude)
                    End Select
                Next
            Next
            Done(&H11, &HC1, rows.Count)
        End Sub

        ' A stored value that doesn't read as its column's type comes back as NULL.
        Shared Function ToKind(v As Object, kind As Char) As Object
            If v Is DBNull.Value Then Return Nothing
            Dim inv = CultureInfo.InvariantCulture
            Try
                Select Case kind
                    Case "I"c : Return Convert.ToInt32(v, inv)
                    Case "B"c : Return Convert.ToBoolean(If(TypeOf v Is String, v, Convert.ToInt64(v)), inv)
                    Case "D"c : Return Convert.ToDecimal(v, inv)
                    Case "F"c : Return Convert.ToDouble(v, inv)
                    Case "T"c : Return DateTime.Parse(Convert.ToString(v, inv), inv)
                    Case Else : Return Convert.ToString(v, inv)
                End Select
            Catch ex As Exception
                Return Nothing
            End Try
        End Function
    End Class

End Module
