' A stand-in for SQL Server on this machine, for RetrieveProperties' material and bolt look-ups
' (server=sqlhost.example\SQLEXPRESS, which /etc/hosts points at 127.0.0.1). It answers the
' instance query for SQLEXPRESS on UDP 127.0.0.1:1434 and speaks TDS 7.4 on 127.0.0.1:1433 only as
' far as Mono's SqlClient needs: pre-login without encryption, login and SQL batches. Each batch
' runs, as sent, on SQLite (Mono.Data.Sqlite) over the database that the login names, built from
' <scripts>/<database>.sql; a failing statement goes back as an error.
' Usage: mono SqlServer.exe [scripts folder]; the default is the SQL folder beside this program.
Module Program

    Const Instance As String = "SQLEXPRESS"
    Const TdsPort As Integer = 1433
    Const PacketSize As Integer = 4096
    Private Scripts As String

    Sub Main(ByVal args As String())
        Scripts = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SQL"))
        Dim tds As New TcpListener(IPAddress.Loopback, TdsPort)
        tds.Start()
        Dim browser As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Call New Thread(Sub() AnswerInstanceQueries(browser)) With {.IsBackground = True}.Start()
        Console.WriteLine("SQL Server stand-in: instance {0} on UDP 127.0.0.1:1434, TDS on 127.0.0.1:{1}, scripts in {2}", Instance, TdsPort, Scripts)
        Do
            Dim client As TcpClient = tds.AcceptTcpClient()
            Call New Thread(Sub() Serve(client)) With {.IsBackground = True}.Start()
        Loop
    End Sub

    ' Request 0x04 names one instance; the answer is 0x05, a little-endian length, then the text.
    Private Sub AnswerInstanceQueries(ByVal udp As UdpClient)
        Do
            Dim from As New IPEndPoint(IPAddress.Any, 0)
            Dim request As Byte() = udp.Receive(from)
            If request.Length < 2 OrElse request(0) <> 4 OrElse Not Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0)).Equals(Instance, StringComparison.OrdinalIgnoreCase) Then Continue Do
            Dim text As Byte() = Encoding.ASCII.GetBytes(String.Format("ServerName;{0};InstanceName;{1};IsClustered;No;Version;11.0.0.0;tcp;{2};;", Dns.GetHostName(), Instance, TdsPort))
            Dim reply As New List(Of Byte) From {5, CByte(text.Length And &HFF), CByte(text.Length >> 8)}
            reply.AddRange(text)
            udp.Send(reply.ToArray(), reply.Count, from)
        Loop
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Dim db As SqliteConnection = Nothing
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New MemoryStream
                    Dim w As New BinaryWriter(reply, Encoding.Unicode)
                    Select Case type
                        Case &H12
                            PreLogin(w)
                        Case &H10
                            db = Login(message, w)
                        Case &H1
                            ' ALL_HEADERS come first; their first 4 bytes are their length.
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            Batch(db, Encoding.Unicode.GetString(message, headers, message.Length - headers), w)
                        ' Any other message type, such as an RPC request or an attention signal,
                        ' is dropped with no reply here, whereas SQL Server answers both.
                        Case Else
                            Continue Do
                    End Select
                    WriteMessage(stream, reply.ToArray())
                Loop
            End Using
        Catch ex As IOException
        Finally
            If db IsNot Nothing Then db.Dispose()
        End Try
    End Sub

    ' A message is one or more packets: an 8-byte header (type, status, big-endian length, ...),
    ' the last with status bit 0x01.
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Byte) As Byte()
        Dim data As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadAll(stream, header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadAll(stream, body) Then Return Nothing
            data.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return data.ToArray()
    End Function

    Private Function ReadAll(ByVal stream As Stream, ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        End While
        Return True
    End Function

    Private Sub WriteMessage(ByVal stream As Stream, ByVal data As Byte())
        Dim id As Byte = 1
        Dim at As Integer = 0
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, data.Length - at)
            Dim last As Boolean = at + size = data.Length
            Dim length As Integer = size + 8
            stream.Write({&H4, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, id, 0}, 0, 8)
            stream.Write(data, at, size)
            at += size
            id = CByte((id + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub

    ' Options VERSION and ENCRYPTION = 2 (not supported), so the client sends all in the clear.
    Private Sub PreLogin(ByVal w As BinaryWriter)
        w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 11, 0, 0, 0, 0, 0, 2})
    End Sub

    ' LOGIN7 keeps the database name's offset and length (in characters) at bytes 68 and 70.
    Private Function Login(ByVal message As Byte(), ByVal w As BinaryWriter) As SqliteConnection
        ' Only the database name is read from LOGIN7, and user name and password are never
        ' checked. Any credentials succeed when the script exists, whereas SQL Server
        ' authenticates the login.
        Dim database As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 68), BitConverter.ToUInt16(message, 70) * 2)
        Dim script As String = Path.Combine(Scripts, database & ".sql")
        If Not File.Exists(script) Then
            ErrorToken(w, 4060, "Cannot open database """ & database & """ requested by the login. The login failed.")
            Done(w, 2, 0)
            Return Nothing
        End If
        ' Each login builds its own in-memory SQLite database from the script. A batch's changes
        ' therefore last only for that connection, and no other connection sees them, unlike SQL
        ' Server's shared, persistent database.
        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using build As New SqliteCommand(File.ReadAllText(script), db)
            build.ExecuteNonQuery()
        End Using
        Token(w, &HE3, Sub(b)
                           b.Write(CByte(1))
                           BVarChar(b, database)
                           BVarChar(b, "master")
                       End Sub)
        Token(w, &HAD, Sub(b)
                           b.Write(CByte(1))
                           b.Write(New Byte() {&H74, 0, 0, 4})
                           BVarChar(b, "Microsoft SQL Server")
                           b.Write(New Byte() {11, 0, 0, 0})
                       End Sub)
        Token(w, &HE3, Sub(b)
                           b.Write(CByte(4))
                           BVarChar(b, PacketSize.ToString())
                           BVarChar(b, PacketSize.ToString())
                       End Sub)
        Done(w, 0, 0)
        Return db
    End Function

    ' Column types follow the values: all integers INTN(8), all numbers FLTN(8), else NVARCHAR.
    Private Sub Batch(ByVal db As SqliteConnection, ByVal sql As String, ByVal w As BinaryWriter)
        Dim names As New List(Of String)
        Dim rows As New List(Of Object())
        Try
            Using command As New SqliteCommand(sql, db), reader As SqliteDataReader = command.ExecuteReader()
                For i As Integer = 0 To reader.FieldCount - 1
                    names.Add(reader.GetName(i))
                Next
                ' Only the first result set of a batch is read and sent here, since NextResult is
                ' never called, whereas SQL Server returns every result set the batch produces.
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
        Catch ex As Exception
            ' Every failure comes back as error 50000 with class 16 and SQLite's message text, not
            ' the number and text SQL Server would give for the same statement.
            ErrorToken(w, 50000, ex.Message)
            Done(w, 2, 0)
            Return
        End Try
        Dim types As Byte() = names.Select(Function(n, i)
                                               Dim values = rows.Select(Function(r) r(i)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
                                               If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Long) Then Return CByte(&H26)
                                               If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return CByte(&H6D)
                                               Return CByte(&HE7)
                                           End Function).ToArray()
        w.Write(CByte(&H81))
        w.Write(CUShort(names.Count))
        For i As Integer = 0 To names.Count - 1
            w.Write(0UI)
            w.Write(CUShort(1))
            w.Write(types(i))
            If types(i) = &HE7 Then
                w.Write(CUShort(8000))
                w.Write(New Byte() {9, 4, &HD0, 0, &H34})
            Else
                w.Write(CByte(8))
            End If
            BVarChar(w, names(i))
        Next
        For Each row As Object() In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To row.Length - 1
                Select Case types(i)
                    Case &H26, &H6D
                        If TypeOf row(i) Is DBNull Then
                            w.Write(CByte(0))
                        Else
                            w.Write(CByte(8))
                            If types(i) = &H26 Then w.Write(CLng(row(i))) Else w.Write(CDbl(row(i)))
                        End If
                    Case Else
                        If TypeOf row(i) Is DBNull Then
                            w.Write(UShort.MaxValue)
                        Else
                            Dim text As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(row(i), Globalization.CultureInfo.InvariantCulture))
                            w.Write(CUShort(text.Length))
                            w.Write(text)
                        End If
                End Select
            Next
        Next
        Done(w, &H10, rows.Count)
    End Sub

    Private Sub ErrorToken(ByVal w As BinaryWriter, ByVal number As Integer, ByVal text As String)
        Token(w, &HAA, Sub(b)
                           b.Write(number)
                           b.Write(CByte(1))
                           b.Write(CByte(16))
                           b.Write(CUShort(text.Length))
                           b.Write(Encoding.Unicode.GetBytes(text))
                           BVarChar(b, Instance)
                           BVarChar(b, "")
                           b.Write(1)
                       End Sub)
    End Sub

    Private Sub Done(ByVal w As BinaryWriter, ByVal status As UShort, ByVal count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(CUShort(0))
        w.Write(count)
    End Sub

    ' A token whose body follows a 2-byte length.
    Private Sub Token(ByVal w As BinaryWriter, ByVal id As Byte, ByVal body As Action(Of BinaryWriter))
        Dim data As New MemoryStream
        body(New BinaryWriter(data, Encoding.Unicode))
        w.Write(id)
        w.Write(CUShort(data.Length))
        w.Write(data.ToArray())
    End Sub

    Private Sub BVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Module
