' Part of the SQL Server stand-in (see Program.vb): one client connection, from its PRELOGIN to
' its last RPC call. Each RPC "dbo.X" becomes "CALL X(...)" on MariaDB with the parameters in
' the order sent; each result set goes back as COLMETADATA and ROW tokens.
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports MySqlConnector

Public Class TdsSession
    Private Const Collation As String = "0904D00034"
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly mariaDb As String
    Private db As MySqlConnection
    Private packetSize As Integer = 4096

    Public Sub New(client As TcpClient, mariaDb As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.mariaDb = mariaDb
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12
                        Send(PreLoginReply())
                    Case &H10
                        If Not Login(message) Then Exit Do
                    Case &H3
                        Send(Rpc(message))
                    Case &H6
                        Send(Done(&HFD, &H20, 0))
                    ' A SQL batch, like any other unhandled message type, gets error 40000 and a
                    ' DONE with the error bit; SQL Server would run the batch.
                    Case Else
                        Dim reply As New BinaryWriter(New MemoryStream())
                        WriteError(reply, 40000, "The SQL Server stand-in takes only stored-procedure calls (RPC)")
                        reply.Write(Done(&HFD, 2, 0))
                        Send(CType(reply.BaseStream, MemoryStream).ToArray())
                End Select
            Loop
        Catch ex As IOException
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header As Byte() = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            message.Write(ReadExactly(length - 8), 0, length - 8)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    Private Sub Send(payload As Byte(), Optional type As Byte = 4)
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, payload.Length - offset)
            Dim last As Boolean = offset + size >= payload.Length
            Dim header As Byte() = {type, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, packetId, 0}
            stream.Write(header, 0, 8)
            stream.Write(payload, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And 255)
            If last Then Exit Do
        Loop
    End Sub

    ' ---- log-in ----

    Private Function PreLoginReply() As Byte()
        ' Options: VERSION, ENCRYPTION (2 = not supported, so no TLS), INSTOPT, THREADID, MARS.
        Dim options As Byte()() = {New Byte() {16, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New BinaryWriter(New MemoryStream())
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Write(CByte(i))
            WriteBigEndian16(w, offset)
            WriteBigEndian16(w, options(i).Length)
            offset += options(i).Length
        Next
        w.Write(CByte(&HFF))
        For Each o As Byte() In options
            w.Write(o)
        Next
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Private Function Login(message As Byte()) As Boolean
        Dim user As String = LoginText(message, 40, False)
        Dim password As String = LoginText(message, 44, True)
        Dim database As String = LoginText(message, 68, False)
        Dim reply As New BinaryWriter(New MemoryStream())
        Try
            Dim cs As New MySqlConnectionStringBuilder(mariaDb) With {.UserID = user, .Password = password, .Database = database}
            db = New MySqlConnection(cs.ConnectionString)
            db.Open()
        Catch ex As MySqlException
            ' SQL Server's 18456 text stops at the user name; here MariaDB's reason is appended to
            ' it.
            WriteError(reply, 18456, "Login failed for user '" & user & "'. " & ex.Message, 14)
            reply.Write(Done(&HFD, 2, 0))
            Send(CType(reply.BaseStream, MemoryStream).ToArray())
            Return False
        End Try
        Dim ack As New BinaryWriter(New MemoryStream())
        ack.Write(CByte(1))
        ' The same TDS version is acknowledged whatever version the client's LOGIN7 announced; SQL
        ' Server answers with the version it settles on with that client.
        ack.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarchar(ack, "Microsoft SQL Server")
        ack.Write(New Byte() {16, 0, 0, 0})
        WriteToken(reply, &HAD, ack)
        ' The old database is always reported as master, and the new one is the name the client
        ' sent, even when empty.
        WriteEnvChange(reply, 1, BVarchar(database), BVarchar("master"))
        ' The size stays 4096 for both new and old value, since the packet size requested in
        ' LOGIN7 is never read; SQL Server grants the requested size within its limits.
        WriteEnvChange(reply, 4, BVarchar(packetSize.ToString()), BVarchar(packetSize.ToString()))
        WriteEnvChange(reply, 7, New Byte() {5}.Concat(Convert.FromHexString(Collation)).ToArray(), New Byte() {0})
        reply.Write(Done(&HFD, 0, 0))
        Send(CType(reply.BaseStream, MemoryStream).ToArray())
        Return True
    End Function

    ''' <summary>A LOGIN7 text field; the password's bytes are un-obfuscated (XOR 0xA5, then the nibbles swapped).</summary>
    Private Shared Function LoginText(message As Byte(), at As Integer, obfuscated As Boolean) As String
        Dim offset As Integer = BitConverter.ToUInt16(message, at)
        Dim bytes As Byte() = message.Skip(offset).Take(BitConverter.ToUInt16(message, at + 2) * 2).ToArray()
        If obfuscated Then
            For i As Integer = 0 To bytes.Length - 1
                Dim b As Integer = bytes(i) Xor &HA5
                bytes(i) = CByte(((b << 4) Or (b >> 4)) And 255)
            Next
        End If
        Return Encoding.Unicode.GetString(bytes)
    End Function

    ' ---- RPC ----

    Private Function Rpc(message As Byte()) As Byte()
        Dim pos As Integer = BitConverter.ToInt32(message, 0) ' skips ALL_HEADERS
        Dim reply As New BinaryWriter(New MemoryStream())
        Try
            Dim nameLength As Integer = BitConverter.ToUInt16(message, pos)
            If nameLength = &HFFFF Then Throw New NotSupportedException("RPC by procedure id is not supported")
            Dim name As String = Encoding.Unicode.GetString(message, pos + 2, nameLength * 2)
            pos += 2 + nameLength * 2 + 2
            Dim values As New List(Of Object)
            While pos < message.Length AndAlso message(pos) <> &H80 AndAlso message(pos) <> &HFF
                ' Parameter names and status flags are skipped, so values bind by position and
                ' output parameters never come back; SQL Server binds named parameters by name and
                ' returns outputs.
                pos += 1 + message(pos) * 2 + 1 ' parameter name and status flags
                values.Add(ReadValue(message, pos))
            End While
            ' Any database and schema parts are dropped, so "[db].[dbo].[X]" and "X" both call X
            ' in the connection's current MariaDB database.
            name = name.Substring(name.LastIndexOf("."c) + 1).Trim("["c, "]"c)
            Using command As New MySqlCommand("CALL `" & name.Replace("`", "``") & "`(" & String.Join(", ", values.Select(Function(v, i) "@p" & i)) & ")", db)
                For i As Integer = 0 To values.Count - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Using reader As MySqlDataReader = command.ExecuteReader()
                    Do
                        If reader.FieldCount > 0 Then WriteResultSet(reply, reader)
                    Loop While reader.NextResult()
                End Using
            End Using
            ' The RETURNSTATUS token always carries 0, whereas SQL Server returns the procedure's
            ' own RETURN value.
            reply.Write(CByte(&H79))
            reply.Write(0)
            reply.Write(Done(&HFE, 0, 0))
        Catch ex As Exception When TypeOf ex Is MySqlException OrElse TypeOf ex Is NotSupportedException
            ' Error numbers and texts are MariaDB's. A duplicate key therefore arrives with
            ' MariaDB's number and "Duplicate entry" text, not SQL Server's 2627 or 2601.
            WriteError(reply, If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000), ex.Message)
            reply.Write(Done(&HFE, 2, 0))
        End Try
        Return CType(reply.BaseStream, MemoryStream).ToArray()
    End Function

    ''' <summary>Reads one parameter's TYPE_INFO and value, moving pos past them.</summary>
    Private Shared Function ReadValue(m As Byte(), ByRef pos As Integer) As Object
        Dim type As Byte = m(pos)
        Select Case type
            Case &H26, &H68, &H6F, &H6E, &H6D ' INTN, BITN, DATETIMN, MONEYN, FLTN
                Dim length As Integer = m(pos + 2)
                Dim at As Integer = pos + 3
                pos = at + length
                If length = 0 Then Return DBNull.Value
                Select Case type
                    Case &H26
                        Select Case length
                            Case 1 : Return CLng(m(at))
                            Case 2 : Return CLng(BitConverter.ToInt16(m, at))
                            Case 4 : Return CLng(BitConverter.ToInt32(m, at))
                            Case Else : Return BitConverter.ToInt64(m, at)
                        End Select
                    Case &H68
                        Return m(at) <> 0
                    Case &H6F
                        If length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, at)).AddMinutes(BitConverter.ToUInt16(m, at + 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(m, at)).AddTicks(BitConverter.ToUInt32(m, at + 4) * 10000000L \ 300)
                    Case &H6E
                        If length = 4 Then Return BitConverter.ToInt32(m, at) / 10000D
                        Return ((CLng(BitConverter.ToInt32(m, at)) << 32) Or BitConverter.ToUInt32(m, at + 4)) / 10000D
                    Case Else
                        Return If(length = 4, CDbl(BitConverter.ToSingle(m, at)), BitConverter.ToDouble(m, at))
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                Dim scale As Byte = m(pos + 3)
                Dim length As Integer = m(pos + 4)
                Dim at As Integer = pos + 5
                pos = at + length
                If length = 0 Then Return DBNull.Value
                Dim magnitude(11) As Byte
                Array.Copy(m, at + 1, magnitude, 0, Math.Min(12, length - 1))
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), m(at) = 0, scale)
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                Dim maxLength As Integer = BitConverter.ToUInt16(m, pos + 1)
                pos += 8 ' type, max length, collation
                If maxLength <> &HFFFF Then
                    Dim length As Integer = BitConverter.ToUInt16(m, pos)
                    pos += 2
                    If length = &HFFFF Then Return DBNull.Value
                    pos += length
                    Return Encoding.Unicode.GetString(m, pos - length, length)
                End If
                Dim total As ULong = BitConverter.ToUInt64(m, pos)
                pos += 8
                If total = ULong.MaxValue Then Return DBNull.Value
                Dim text As New MemoryStream()
                Do
                    Dim chunk As Integer = BitConverter.ToInt32(m, pos)
                    pos += 4
                    If chunk = 0 Then Exit Do
                    text.Write(m, pos, chunk)
                    pos += chunk
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            ' Only the integer, bit, datetime, money, float, decimal and Unicode string types are
            ' read; SQL Server also accepts VARCHAR, VARBINARY, uniqueidentifier, date and the
            ' others.
            Case Else
                Throw New NotSupportedException("TDS parameter type 0x" & type.ToString("X2") & " is not supported")
        End Select
    End Function

    ''' <summary>COLMETADATA, one ROW per row, then DONEINPROC with the count.</summary>
    Private Shared Sub WriteResultSet(w As BinaryWriter, reader As MySqlDataReader)
        Dim schema = reader.GetColumnSchema()
        Dim kinds(reader.FieldCount - 1) As Type
        Dim scales(reader.FieldCount - 1) As Integer
        w.Write(CByte(&H81))
        w.Write(CShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            kinds(i) = reader.GetFieldType(i)
            w.Write(0) ' user type
            ' Every column is declared nullable, whatever the MariaDB column allows.
            w.Write(CShort(1)) ' nullable
            Select Case Type.GetTypeCode(kinds(i))
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32
                    w.Write(New Byte() {&H26, 4})
                Case TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64
                    w.Write(New Byte() {&H26, 8})
                Case TypeCode.Boolean
                    w.Write(New Byte() {&H68, 1})
                Case TypeCode.DateTime
                    w.Write(New Byte() {&H6F, 8})
                Case TypeCode.Double, TypeCode.Single
                    ' Single values also go out as 8-byte floats, where SQL Server sends a REAL
                    ' column as 4 bytes.
                    w.Write(New Byte() {&H6D, 8})
                Case TypeCode.Decimal
                    scales(i) = Math.Min(If(schema(i).NumericScale, 0), 28)
                    w.Write(New Byte() {&H6A, 17, 38, CByte(scales(i))})
                ' Columns of any other type, such as text, binary or time, go out as NVARCHAR(MAX)
                ' holding Convert.ToString of the value; SQL Server reports each column's own
                ' type.
                Case Else
                    kinds(i) = GetType(String)
                    w.Write(CByte(&HE7))
                    w.Write(UShort.MaxValue)
                    w.Write(Convert.FromHexString(Collation))
            End Select
            WriteBVarchar(w, reader.GetName(i))
        Next
        Dim rows As Long = 0
        While reader.Read()
            rows += 1
            w.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                WriteColumnValue(w, kinds(i), scales(i), If(reader.IsDBNull(i), Nothing, reader.GetValue(i)))
            Next
        End While
        w.Write(Done(&HFF, &H11, rows))
    End Sub

    Private Shared Sub WriteColumnValue(w As BinaryWriter, kind As Type, scale As Integer, value As Object)
        Dim code As TypeCode = Type.GetTypeCode(kind)
        If kind Is GetType(String) Then
            If value Is Nothing Then
                w.Write(ULong.MaxValue)
                Return
            End If
            Dim bytes As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture))
            w.Write(CULng(bytes.Length))
            If bytes.Length > 0 Then
                w.Write(bytes.Length)
                w.Write(bytes)
            End If
            w.Write(0)
        ElseIf value Is Nothing Then
            w.Write(CByte(0))
        ElseIf code = TypeCode.Boolean Then
            w.Write(New Byte() {1, If(CBool(value), CByte(1), CByte(0))})
        ElseIf code = TypeCode.DateTime Then
            Dim d As DateTime = CDate(value)
            Dim days As Integer = (d.Date - New DateTime(1900, 1, 1)).Days
            Dim ticks As Long = CLng(Math.Round((d - d.Date).Ticks * 300.0 / 10000000.0))
            If ticks >= 300L * 86400 Then
                days += 1
                ticks = 0
            End If
            w.Write(CByte(8))
            w.Write(days)
            w.Write(CUInt(ticks))
        ElseIf code = TypeCode.Double OrElse code = TypeCode.Single Then
            w.Write(CByte(8))
            w.Write(Convert.ToDouble(value))
        ElseIf code = TypeCode.Decimal Then
            Dim d As Decimal = Decimal.Round(CDec(value), scale)
            Dim bits As Integer() = Decimal.GetBits(d)
            Dim mantissa As New BigInteger(bits.Take(3).SelectMany(Function(b) BitConverter.GetBytes(b)).Concat({CByte(0)}).ToArray())
            mantissa *= BigInteger.Pow(10, scale - ((bits(3) >> 16) And 255))
            Dim magnitude(15) As Byte
            Dim raw As Byte() = mantissa.ToByteArray()
            Array.Copy(raw, magnitude, Math.Min(16, raw.Length))
            w.Write(CByte(17))
            w.Write(If(d < 0, CByte(0), CByte(1)))
            w.Write(magnitude)
        ElseIf kind Is GetType(Integer) OrElse code = TypeCode.Int16 OrElse code = TypeCode.UInt16 OrElse code = TypeCode.Byte OrElse code = TypeCode.SByte Then
            w.Write(CByte(4))
            w.Write(Convert.ToInt32(value))
        Else
            w.Write(CByte(8))
            w.Write(Convert.ToInt64(value))
        End If
    End Sub

    ' ---- tokens ----

    Private Shared Function Done(token As Byte, status As Short, rows As Long) As Byte()
        Dim w As New BinaryWriter(New MemoryStream())
        w.Write(token)
        w.Write(status)
        w.Write(CShort(0))
        w.Write(rows)
        Return CType(w.BaseStream, MemoryStream).ToArray()
    End Function

    Private Shared Sub WriteError(w As BinaryWriter, number As Integer, text As String, Optional severity As Byte = 16)
        Dim body As New BinaryWriter(New MemoryStream())
        body.Write(number)
        body.Write(CByte(1))
        body.Write(severity)
        body.Write(CShort(text.Length))
        body.Write(Encoding.Unicode.GetBytes(text))
        ' Server name, procedure name and line number are fixed here; SQL Server fills in the real
        ' ones.
        WriteBVarchar(body, "localhost")
        WriteBVarchar(body, "")
        body.Write(0)
        WriteToken(w, &HAA, body)
    End Sub

    Private Shared Sub WriteEnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        Dim body As New BinaryWriter(New MemoryStream())
        body.Write(type)
        body.Write(newValue)
        body.Write(oldValue)
        WriteToken(w, &HE3, body)
    End Sub

    Private Shared Sub WriteToken(w As BinaryWriter, token As Byte, body As BinaryWriter)
        Dim bytes As Byte() = CType(body.BaseStream, MemoryStream).ToArray()
        w.Write(token)
        w.Write(CShort(bytes.Length))
        w.Write(bytes)
    End Sub

    Private Shared Function BVarchar(text As String) As Byte()
        Return {CByte(text.Length)}.Concat(Encoding.Unicode.GetBytes(text)).ToArray()
    End Function

    Private Shared Sub WriteBVarchar(w As BinaryWriter, text As String)
        w.Write(BVarchar(text))
    End Sub

    Private Shared Sub WriteBigEndian16(w As BinaryWriter, value As Integer)
        w.Write(CByte(value >> 8))
        w.Write(CByte(value And 255))
    End Sub
End Class
