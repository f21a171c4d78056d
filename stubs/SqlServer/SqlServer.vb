' Stand-in for Microsoft SQL Server, for this machine and the tests only: a small server that speaks
' TDS 7.4 on 127.0.0.1 and hands each statement on to a SQLite database file (Microsoft.Data.Sqlite).
' It answers what SqlClient sends: PRELOGIN (no TLS), LOGIN7, SQL Batch and RPC sp_executesql with
' typed parameters; errors go back as ERROR tokens, which the client raises as SqlException.
' Usage: SqlServerStandIn [port (1433)] [database file (prinelia.db)] [schema script (Schema.sql)]
' A new database file is made by running the schema script.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module SqlServer
    ReadOnly Unicode As Encoding = Encoding.Unicode
    ReadOnly Collation() As Byte = {&H9, &H4, &HD0, &H0, &H34}
    Dim db As SqliteConnection

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 1433)
        Dim file As String = If(args.Length > 1, args(1), "prinelia.db")
        Dim schema As String = If(args.Length > 2, args(2), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql"))
        SQLitePCL.Batteries_V2.Init()
        Dim isNew As Boolean = Not IO.File.Exists(file)
        db = New SqliteConnection("Data Source=" & file)
        db.Open()
        If isNew Then
            ' A text column refuses a longer value, as SQL Server does.
            Using c As New SqliteCommand(Regex.Replace(IO.File.ReadAllText(schema), "(\w+) nvarchar\((\d+)\)", "$1 nvarchar($2) check(length($1) <= $2)"), db)
                c.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port & ", database " & file)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client))
            t.IsBackground = True
            t.Start()
        Loop
    End Sub

    Sub Serve(ByVal client As TcpClient)
        Using client
            Dim s As NetworkStream = client.GetStream()
            Try
                Do
                    Dim type As Byte
                    Dim msg() As Byte = ReadMessage(s, type)
                    If msg Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : Send(s, Prelogin())
                        ' LOGIN7 is acknowledged without reading the user name or password, so
                        ' every login succeeds, unlike SQL Server, which checks them.
                        Case &H10 : Send(s, LoginAck())
                        Case &H1 : Send(s, Execute(Unicode.GetString(msg, HeadersLength(msg), msg.Length - HeadersLength(msg)), New List(Of KeyValuePair(Of String, Object))))
                        Case &H3 : Send(s, Rpc(msg))
                        Case &H6 : Send(s, Done(&H20, 0))
                    End Select
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' One message: packets up to the one whose status has bit 0x01 (end of message). Nothing at
    ''' the end of the stream.
    ''' </summary>
    Function ReadMessage(ByVal s As Stream, ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim head() As Byte = ReadExactly(s, 8)
            If head Is Nothing Then Return Nothing
            type = head(0)
            Dim length As Integer = head(2) * 256 + head(3)
            Dim data() As Byte = ReadExactly(s, length - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (head(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Function ReadExactly(ByVal s As Stream, ByVal count As Integer) As Byte()
        Dim buf(count - 1) As Byte
        Dim got As Integer = 0
        While got < count
            Dim n As Integer = s.Read(buf, got, count - got)
            If n = 0 Then Return Nothing
            got += n
        End While
        Return buf
    End Function

    ''' <summary>
    ''' Sends a reply as tabular-result packets (type 4) of at most 4096 bytes, header lengths
    ''' big-endian.
    ''' </summary>
    Sub Send(ByVal s As Stream, ByVal payload() As Byte)
        Dim pos As Integer = 0
        Dim id As Byte = 1
        Do
            Dim n As Integer = Math.Min(4096 - 8, payload.Length - pos)
            Dim last As Boolean = pos + n >= payload.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(6) = id
            Array.Copy(payload, pos, packet, 8, n)
            s.Write(packet, 0, packet.Length)
            pos += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Function Prelogin() As Byte()
        ' VERSION, ENCRYPTION (2: not supported, so no TLS), INSTOPT, MARS, then the terminator.
        Dim opts()() As Byte = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim tokens() As Byte = {0, 1, 2, 4}
        Dim w As New MemoryStream
        Dim offset As Integer = tokens.Length * 5 + 1
        For i As Integer = 0 To tokens.Length - 1
            w.WriteByte(tokens(i))
            w.WriteByte(CByte(offset >> 8)) : w.WriteByte(CByte(offset And &HFF))
            w.WriteByte(0) : w.WriteByte(CByte(opts(i).Length))
            offset += opts(i).Length
        Next
        w.WriteByte(&HFF)
        For Each o In opts
            w.Write(o, 0, o.Length)
        Next
        Return w.ToArray()
    End Function

    Function LoginAck() As Byte()
        Dim w As New BinaryWriter(New MemoryStream)
        ' ENVCHANGE 7: the collation.
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        ' LOGINACK: interface 1, TDS 7.4, program name, program version.
        Dim name As String = "PrineLia SQL stand-in"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + name.Length * 2 + 4)) : w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(w, name)
        w.Write(New Byte() {15, 0, 7, 208})
        ' ENVCHANGE 4: packet size.
        w.Write(CByte(&HE3)) : w.Write(CUShort(1 + 1 + 8 + 1 + 8)) : w.Write(CByte(4))
        ' The packet size is always reported as 4096, and Send always uses it, whatever the client
        ' asked for in LOGIN7. SQL Server instead answers with the negotiated size.
        WriteBVarChar(w, "4096") : WriteBVarChar(w, "4096")
        w.Write(Done(0, 0))
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Unicode.GetBytes(text))
    End Sub

    Function Done(ByVal status As Integer, ByVal count As Long) As Byte()
        Dim w As New BinaryWriter(New MemoryStream)
        w.Write(CByte(&HFD)) : w.Write(CUShort(status)) : w.Write(CUShort(0)) : w.Write(count)
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>
    ''' The ALL_HEADERS block that opens a batch or an RPC starts with its own total length.
    ''' </summary>
    Function HeadersLength(ByVal msg() As Byte) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    ''' <summary>
    ''' sp_executesql: @stmt, the declarations, then each parameter with its value.
    ''' </summary>
    Function Rpc(ByVal msg() As Byte) As Byte()
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.BaseStream.Position = HeadersLength(msg)
        Dim nameLength As Integer = r.ReadUInt16()
        If nameLength = &HFFFF Then r.ReadUInt16() Else r.ReadBytes(nameLength * 2)
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < msg.Length
            Dim name As String = Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        If values.Count = 0 Then Return ErrorReply("sp_executesql without a statement")
        ' The parameter declarations in values(1) are dropped unread, so a parameter sent but not
        ' declared raises no error, unlike sp_executesql in SQL Server.
        Return Execute(CStr(values(0).Value), values.Skip(2).ToList())
    End Function

    Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        Select Case type
            Case &H26, &H6D, &H6F, &H68 ' INTN, FLTN, DATETIMN, BITN
                r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim b() As Byte = r.ReadBytes(length)
                If type = &H6D Then Return If(length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                If type = &H6F Then
                    If length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                    Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                End If
                Dim v As Long = 0
                For i As Integer = length - 1 To 0 Step -1
                    v = (v << 8) Or b(i)
                Next
                If length < 8 AndAlso (b(length - 1) And &H80) <> 0 AndAlso type = &H26 Then v -= 1L << (length * 8)
                Return v
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte() : r.ReadByte()
                Dim scale As Integer = r.ReadByte()
                Dim length As Integer = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive As Boolean = r.ReadByte() = 1
                Dim b() As Byte = r.ReadBytes(length - 1)
                Dim v As Decimal = 0
                For i As Integer = b.Length - 1 To 0 Step -1
                    v = v * 256 + b(i)
                Next
                v = v / CDec(Math.Pow(10, scale))
                Return CDbl(If(positive, v, -v))
            Case &HE7, &HA7, &HEF, &HAF ' NVARCHAR, VARCHAR, NCHAR, CHAR
                Dim maxLength As Integer = r.ReadUInt16()
                r.ReadBytes(5)
                Dim data() As Byte
                If maxLength = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim length As Integer = r.ReadUInt16()
                    data = If(length = &HFFFF, Nothing, r.ReadBytes(length))
                End If
                If data Is Nothing Then Return DBNull.Value
                Return If(type = &HE7 Or type = &HEF, Unicode.GetString(data), Encoding.Default.GetString(data))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & Hex(type))
        End Select
    End Function

    Function ReadPlp(ByVal r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim data As New MemoryStream
        Do
            Dim chunk As Integer = r.ReadInt32()
            If chunk = 0 Then Return data.ToArray()
            data.Write(r.ReadBytes(chunk), 0, chunk)
        Loop
    End Function

    ''' <summary>
    ''' Runs the T-SQL on SQLite after translating what SQLite lacks (isnull, truncate table, set
    ''' xact_abort on); an error rolls back the transaction that the batch opened. Each
    ''' result set goes back as COLMETADATA, ROWs and DONE; statements that return no rows as one
    ''' DONE with the rows affected.
    ''' </summary>
    Function Execute(ByVal sql As String, ByVal values As List(Of KeyValuePair(Of String, Object))) As Byte()
        sql = Regex.Replace(sql, "\btruncate\s+table\b", "delete from", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bisnull\s*\(", "ifnull(", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bset\s+xact_abort\s+on\s*;?", "", RegexOptions.IgnoreCase)
        Dim w As New MemoryStream
        Dim dones As New List(Of Integer)
        Try
            ' All clients share this one SQLite connection. Statements from different connections
            ' run one at a time and share a single transaction state, unlike SQL Server, where
            ' each connection has its own.
            SyncLock db
                Using c As New SqliteCommand(sql, db)
                    For Each v In values
                        Dim value As Object = v.Value
                        ' Dates are stored as text to the second, so milliseconds are lost. SQL
                        ' Server's datetime keeps them to about 3 ms.
                        If TypeOf value Is DateTime Then value = CDate(value).ToString("yyyy-MM-dd HH:mm:ss")
                        c.Parameters.AddWithValue(v.Key, value)
                    Next
                    Using reader As SqliteDataReader = c.ExecuteReader()
                        Dim sets As Integer = 0
                        Do
                            If reader.FieldCount > 0 Then
                                WriteResult(w, reader, dones)
                                sets += 1
                            End If
                        Loop While reader.NextResult()
                        If sets = 0 Then
                            Dim d() As Byte = Done(&H10, Math.Max(reader.RecordsAffected, 0))
                            w.Write(d, 0, d.Length)
                        End If
                    End Using
                End Using
            End SyncLock
        Catch ex As Exception
            SyncLock db
                If SQLitePCL.raw.sqlite3_get_autocommit(db.Handle) = 0 Then
                    Using c As New SqliteCommand("rollback", db)
                        c.ExecuteNonQuery()
                    End Using
                End If
            End SyncLock
            Return ErrorReply(ex.Message)
        End Try
        ' Every DONE but the last gets DONE_MORE (0x01).
        Dim reply() As Byte = w.ToArray()
        For Each p In dones
            If p < reply.Length - 13 Then reply(p + 1) = CByte(reply(p + 1) Or 1)
        Next
        Return reply
    End Function

    Function ErrorReply(ByVal message As String) As Byte()
        Dim w As New BinaryWriter(New MemoryStream)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        ' Every error goes back as number 50000, state 1, severity 16, with SQLite's message. SQL
        ' Server sends the number and text of the actual error.
        w.Write(50000) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(message.Length)) : w.Write(Unicode.GetBytes(message))
        WriteBVarChar(w, server) : WriteBVarChar(w, "")
        w.Write(1)
        w.Write(Done(2, 0))
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Enum Kind
        Int
        Float
        DateTime
        Text
    End Enum

    ''' <summary>
    ''' A column takes the type it was declared with (int, float, datetime, nvarchar); an
    ''' expression takes the type of its values.
    ''' </summary>
    Function ColumnKind(ByVal declared As String, ByVal rows As List(Of Object()), ByVal i As Integer) As Kind
        declared = declared.ToLowerInvariant()
        If declared.Contains("date") Or declared.Contains("time") Then Return Kind.DateTime
        If declared.Contains("char") Or declared.Contains("text") Then Return Kind.Text
        If declared.Contains("int") Then Return Kind.Int
        If declared.Contains("float") Or declared.Contains("real") Or declared.Contains("double") Or declared.Contains("dec") Or declared.Contains("num") Or declared.Contains("money") Then Return Kind.Float
        Dim found As Kind = Kind.Text
        For Each row In rows
            If TypeOf row(i) Is String Or TypeOf row(i) Is Byte() Then Return Kind.Text
            If TypeOf row(i) Is Double Then found = Kind.Float
            If TypeOf row(i) Is Long And found = Kind.Text Then found = Kind.Int
        Next
        Return found
    End Function

    Sub WriteResult(ByVal s As MemoryStream, ByVal reader As SqliteDataReader, ByVal dones As List(Of Integer))
        Dim rows As New List(Of Object())
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            rows.Add(row)
        End While
        Dim w As New BinaryWriter(s)
        Dim kinds(reader.FieldCount - 1) As Kind
        Dim wide(reader.FieldCount - 1) As Boolean
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = ""
            Try
                declared = reader.GetDataTypeName(i)
            Catch ex As Exception
            End Try
            If {"INTEGER", "REAL", "TEXT", "BLOB"}.Contains(declared.ToUpperInvariant()) Then declared = ""
            kinds(i) = ColumnKind(declared, rows, i)
            For Each row In rows
                row(i) = Convert(row(i), kinds(i))
                If kinds(i) = Kind.Int AndAlso Not IsDBNull(row(i)) AndAlso (CLng(row(i)) > Integer.MaxValue Or CLng(row(i)) < Integer.MinValue) Then wide(i) = True
            Next
        Next
        ' COLMETADATA
        w.Write(CByte(&H81)) : w.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            w.Write(0) : w.Write(CUShort(1))
            Select Case kinds(i)
                Case Kind.Int : w.Write(CByte(&H26)) : w.Write(CByte(If(wide(i), 8, 4)))
                Case Kind.Float : w.Write(CByte(&H6D)) : w.Write(CByte(8))
                Case Kind.DateTime : w.Write(CByte(&H6F)) : w.Write(CByte(8))
                ' Text columns always report nvarchar(8000) with the fixed collation, not the
                ' length they were declared with.
                Case Kind.Text : w.Write(CByte(&HE7)) : w.Write(CUShort(8000)) : w.Write(Collation)
            End Select
            WriteBVarChar(w, reader.GetName(i))
        Next
        For Each row In rows
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim v As Object = row(i)
                If IsDBNull(v) Then
                    If kinds(i) = Kind.Text Then w.Write(CUShort(&HFFFF)) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case kinds(i)
                    Case Kind.Int
                        If wide(i) Then w.Write(CByte(8)) : w.Write(CLng(v)) Else w.Write(CByte(4)) : w.Write(CInt(v))
                    Case Kind.Float : w.Write(CByte(8)) : w.Write(CDbl(v))
                    Case Kind.DateTime
                        Dim d As DateTime = CDate(v)
                        w.Write(CByte(8)) : w.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays))
                        w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 3 / 10)))
                    Case Kind.Text
                        Dim text As String = CStr(v)
                        ' Text over 4000 characters is cut to 4000 when read, which SQL Server
                        ' does not do for a value the column holds.
                        If text.Length > 4000 Then text = text.Substring(0, 4000)
                        w.Write(CUShort(text.Length * 2)) : w.Write(Unicode.GetBytes(text))
                End Select
            Next
        Next
        w.Flush()
        dones.Add(CInt(s.Position))
        Dim d2() As Byte = Done(&H10, rows.Count)
        s.Write(d2, 0, d2.Length)
    End Sub

    ''' <summary>
    ''' Values as SQL Server would hold them in a column of that type: '' in a number column reads
    ''' as 0, as SQL Server stores it.
    ''' </summary>
    Function Convert(ByVal v As Object, ByVal kind As Kind) As Object
        If v Is Nothing OrElse IsDBNull(v) Then Return DBNull.Value
        Select Case kind
            Case Kind.Int, Kind.Float
                If TypeOf v Is String Then
                    Dim text As String = CStr(v).Trim()
                    ' Text that is not a number in a number column reads as NULL. SQL Server would
                    ' have refused to store such a value.
                    If text = "" Then v = 0.0 Else If Not IsNumeric(text) Then Return DBNull.Value Else v = Double.Parse(text, Globalization.CultureInfo.InvariantCulture)
                End If
                If kind = Kind.Int Then Return CLng(Math.Round(System.Convert.ToDouble(v)))
                Return System.Convert.ToDouble(v)
            Case Kind.DateTime
                Dim d As DateTime
                If TypeOf v Is String AndAlso DateTime.TryParse(CStr(v), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                Return DBNull.Value
            Case Else
                If TypeOf v Is Double Then Return CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture)
                Return v.ToString()
        End Select
    End Function
End Module
