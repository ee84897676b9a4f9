' Part of the SQL Server stand-in: one client connection, spoken in TDS 7.4 (MS-TDS). It reads
' request messages, hands SQL batches and RPC calls to the Engine, and writes the results back as
' COLMETADATA, ROW, DONE, RETURNSTATUS and ERROR tokens.
Imports System.Net.Sockets

Public Class TdsSession

    Private Const PacketSize As Integer = 4096
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly SqlBase As New DateTime(1900, 1, 1)
    Private Shared nextSpid As Integer = 50

    Private ReadOnly stream As NetworkStream
    Private ReadOnly engine As Engine
    Private ReadOnly spid As Integer = Threading.Interlocked.Increment(nextSpid)

    Public Sub New(stream As NetworkStream, engine As Engine)
        Me.stream = stream
        Me.engine = engine
    End Sub

    Public Sub Run()
        Do
            Dim type As Byte
            Dim payload As Byte() = ReadMessage(type)
            Select Case type
                Case &H12 : SendPreLogin()
                ' The LOGIN7 payload is ignored, so any user, password or database is accepted and
                ' the database is always reported as SMS, unlike SQL Server, which checks the
                ' login.
                Case &H10 : SendLoginAck()
                Case &H1 : SendResults(engine.RunBatch(Encoding.Unicode.GetString(payload, SkipHeaders(payload), payload.Length - SkipHeaders(payload)), New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)), False)
                Case &H3 : RunRpc(payload)
                ' Any other request, including transaction manager requests, is only answered with
                ' a DONE token and does nothing, unlike SQL Server, which acts on it.
                Case Else
                    Dim w As New TokenWriter()
                    w.Done(&HFD, If(type = &H6, &H20, 0), 0, 0)
                    Send(w)
            End Select
        Loop
    End Sub

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            ReadExactly(header)
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            ReadExactly(body)
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Sub ReadExactly(buffer As Byte())
        Dim offset As Integer = 0
        While offset < buffer.Length
            Dim n As Integer = stream.Read(buffer, offset, buffer.Length - offset)
            If n = 0 Then Throw New EndOfStreamException()
            offset += n
        End While
    End Sub

    Private Sub Send(w As TokenWriter)
        Dim data As Byte() = w.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size = data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(4) = CByte(spid >> 8)
            packet(5) = CByte(spid And &HFF)
            packet(6) = packetId
            Array.Copy(data, offset, packet, 8, size)
            stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

    Private Sub SendPreLogin()
        ' VERSION, ENCRYPTION (not supported, so nothing is encrypted), INSTOPT, THREADID, MARS.
        Dim options As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim w As New TokenWriter()
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            w.Byte1(CByte(i))
            w.Byte1(CByte(offset >> 8)) : w.Byte1(CByte(offset And &HFF))
            w.Byte1(0) : w.Byte1(CByte(options(i).Length))
            offset += options(i).Length
        Next
        w.Byte1(&HFF)
        For Each o As Byte() In options
            w.Bytes(o)
        Next
        Send(w)
    End Sub

    Private Sub SendLoginAck()
        Dim w As New TokenWriter()
        EnvChange(w, 1, Encoding.Unicode.GetBytes("SMS"), Encoding.Unicode.GetBytes("master"), True)
        EnvChange(w, 7, Collation, New Byte() {}, False)
        Dim name As Byte() = Encoding.Unicode.GetBytes("SQL Server stand-in")
        w.Byte1(&HAD)
        w.UInt16(CUShort(1 + 4 + 1 + name.Length + 4))
        w.Byte1(1)
        w.Bytes(New Byte() {&H74, 0, 0, &H4})
        w.Byte1(CByte(name.Length \ 2))
        w.Bytes(name)
        w.Bytes(New Byte() {15, 0, 7, &HD0})
        w.Done(&HFD, 0, 0, 0)
        Send(w)
    End Sub

    Private Shared Sub EnvChange(w As TokenWriter, type As Byte, newValue As Byte(), oldValue As Byte(), unicode As Boolean)
        Dim unit As Integer = If(unicode, 2, 1)
        w.Byte1(&HE3)
        w.UInt16(CUShort(1 + 1 + newValue.Length + 1 + oldValue.Length))
        w.Byte1(type)
        w.Byte1(CByte(newValue.Length \ unit)) : w.Bytes(newValue)
        w.Byte1(CByte(oldValue.Length \ unit)) : w.Bytes(oldValue)
    End Sub

    Private Shared Function SkipHeaders(payload As Byte()) As Integer
        Return BitConverter.ToInt32(payload, 0)
    End Function

    Private Sub RunRpc(payload As Byte())
        Dim r As New TokenReader(payload, SkipHeaders(payload))
        Dim nameLength As Integer = r.UInt16()
        Dim name As String
        If nameLength = &HFFFF Then
            Dim procId As Integer = r.UInt16()
            ' Other well-known procedure IDs are not run here; they reach RunProcedure under a
            ' name no procedure has and give error 2812, unlike SQL Server.
            name = If(procId = 10, "sp_executesql", "procid " & procId)
        Else
            name = r.Unicode(nameLength)
        End If
        r.UInt16()
        Dim parameters As New List(Of KeyValuePair(Of String, Object))
        While r.Position < payload.Length
            Dim paramName As String = r.Unicode(r.Byte1())
            ' The status flags are skipped, so output parameters never come back, unlike SQL
            ' Server, which returns them in RETURNVALUE tokens.
            r.Byte1()
            parameters.Add(New KeyValuePair(Of String, Object)(paramName, r.TypedValue()))
        End While
        If name = "sp_executesql" Then
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each p As KeyValuePair(Of String, Object) In parameters.Skip(2)
                values(p.Key) = p.Value
            Next
            SendResults(engine.RunBatch(CStr(parameters(0).Value), values), True)
        Else
            SendResults(engine.RunProcedure(name, parameters), True)
        End If
    End Sub

    Private Sub SendResults(results As List(Of Result), inProc As Boolean)
        Dim w As New TokenWriter()
        Dim failed As Boolean = False
        For Each result As Result In results
            If result.ErrorMessage IsNot Nothing Then
                WriteError(w, result.ErrorNumber, result.ErrorMessage)
                failed = True
                Exit For
            End If
            If result.Columns IsNot Nothing Then WriteRows(w, result)
            w.Done(If(inProc, &HFF, &HFD), &H1 Or If(result.HasCount, &H10, 0), result.Command, result.Count)
        Next
        If inProc Then
            ' The return status is always 0, or -6 after an error, unlike SQL Server, which
            ' returns the procedure's RETURN value.
            w.Byte1(&H79) : w.Int32(If(failed, -6, 0))
            w.Done(&HFE, If(failed, &H2, 0), 0, 0)
        Else
            w.Done(&HFD, If(failed, &H2, 0), 0, 0)
        End If
        Send(w)
    End Sub

    Private Shared Sub WriteError(w As TokenWriter, number As Integer, message As String)
        Dim text As Byte() = Encoding.Unicode.GetBytes(message)
        Dim server As Byte() = Encoding.Unicode.GetBytes("localhost")
        w.Byte1(&HAA)
        w.UInt16(CUShort(4 + 1 + 1 + 2 + text.Length + 1 + server.Length + 1 + 4))
        w.Int32(number)
        w.Byte1(1)
        w.Byte1(16)
        w.UInt16(CUShort(message.Length)) : w.Bytes(text)
        w.Byte1(CByte(server.Length \ 2)) : w.Bytes(server)
        w.Byte1(0)
        w.Int32(1)
    End Sub

    Private Shared Sub WriteRows(w As TokenWriter, result As Result)
        w.Byte1(&H81)
        w.UInt16(CUShort(result.Columns.Count))
        For Each c As Column In result.Columns
            w.Int32(0)
            w.UInt16(&H9)
            Select Case c.Kind
                Case ColumnKind.Int : w.Byte1(&H26) : w.Byte1(CByte(c.Size))
                Case ColumnKind.Bit : w.Byte1(&H68) : w.Byte1(1)
                Case ColumnKind.Float : w.Byte1(&H6D) : w.Byte1(8)
                Case ColumnKind.DateTime : w.Byte1(&H6F) : w.Byte1(8)
                ' Precision is always reported as 38, unlike SQL Server, which reports the
                ' declared precision.
                Case ColumnKind.Decimal : w.Byte1(&H6A) : w.Byte1(17) : w.Byte1(38) : w.Byte1(CByte(c.Size))
                ' Every string column is reported as 8000 bytes wide and WriteValue cuts longer
                ' values, unlike SQL Server, which sends nvarchar(max) in full.
                Case Else : w.Byte1(&HE7) : w.UInt16(8000) : w.Bytes(Collation)
            End Select
            Dim name As Byte() = Encoding.Unicode.GetBytes(c.Name)
            w.Byte1(CByte(c.Name.Length)) : w.Bytes(name)
        Next
        For Each row As Object() In result.Rows
            w.Byte1(&HD1)
            For i As Integer = 0 To row.Length - 1
                WriteValue(w, result.Columns(i), row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteValue(w As TokenWriter, c As Column, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case c.Kind
            Case ColumnKind.Nvarchar
                If isNull Then w.UInt16(&HFFFF) : Return
                Dim text As Byte() = Encoding.Unicode.GetBytes(Engine.ToText(value))
                w.UInt16(CUShort(Math.Min(text.Length, 8000))) : w.Bytes(text.Take(8000).ToArray())
            Case Else
                If isNull Then w.Byte1(0) : Return
                Select Case c.Kind
                    Case ColumnKind.Int
                        w.Byte1(CByte(c.Size))
                        If c.Size = 4 Then w.Int32(Convert.ToInt32(value)) Else w.Bytes(BitConverter.GetBytes(Convert.ToInt64(value)))
                    Case ColumnKind.Bit : w.Byte1(1) : w.Byte1(If(Convert.ToInt64(value) <> 0, CByte(1), CByte(0)))
                    Case ColumnKind.Float : w.Byte1(8) : w.Bytes(BitConverter.GetBytes(Convert.ToDouble(value)))
                    Case ColumnKind.DateTime
                        Dim d As DateTime = Engine.ToDate(value)
                        w.Byte1(8)
                        w.Int32(CInt(Math.Floor((d.Date - SqlBase).TotalDays)))
                        w.Int32(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                    Case ColumnKind.Decimal
                        Dim d As Decimal = Math.Round(Convert.ToDecimal(value), c.Size)
                        Dim scaled As Decimal = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Size)))
                        Dim bits As Integer() = Decimal.GetBits(scaled)
                        w.Byte1(17)
                        w.Byte1(If(d < 0, CByte(0), CByte(1)))
                        w.Int32(bits(0)) : w.Int32(bits(1)) : w.Int32(bits(2)) : w.Int32(0)
                End Select
        End Select
    End Sub

End Class

''' <summary>Little-endian token stream for a response message.</summary>
Public Class TokenWriter
    Private ReadOnly buffer As New MemoryStream()

    Public Sub Byte1(b As Byte)
        buffer.WriteByte(b)
    End Sub

    Public Sub Bytes(b As Byte())
        buffer.Write(b, 0, b.Length)
    End Sub

    Public Sub UInt16(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub

    Public Sub Int32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Done(token As Byte, status As Integer, command As Integer, count As Long)
        Byte1(token)
        UInt16(status)
        UInt16(command)
        Bytes(BitConverter.GetBytes(count))
    End Sub

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function
End Class

''' <summary>Reads the values of an RPC request (TYPE_INFO followed by the value).</summary>
Public Class TokenReader
    ''' <summary>Fixed-length types: their size and the nullable type decoded in their place.</summary>
    Private Shared ReadOnly FixedTypes As New Dictionary(Of Byte, Byte()) From {
        {&H30, {1, &H26}}, {&H32, {1, &H68}}, {&H34, {2, &H26}}, {&H38, {4, &H26}}, {&H7F, {8, &H26}}, {&H3B, {4, &H6D}},
        {&H3E, {8, &H6D}}, {&H3C, {8, &H6E}}, {&H7A, {4, &H6E}}, {&H3A, {4, &H6F}}, {&H3D, {8, &H6F}}}

    Private ReadOnly data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte(), position As Integer)
        Me.data = data
        Me.Position = position
    End Sub

    Public Function Byte1() As Byte
        Position += 1
        Return data(Position - 1)
    End Function

    Public Function UInt16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(data, Position - 2)
    End Function

    Public Function Take(count As Integer) As Byte()
        Dim result(count - 1) As Byte
        Array.Copy(data, Position, result, 0, count)
        Position += count
        Return result
    End Function

    Public Function Unicode(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function

    Public Function TypedValue() As Object
        Dim type As Byte = Byte1()
        Select Case type
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3A, &H3D
                Return Decode(FixedTypes(type)(1), Take(FixedTypes(type)(0)), 0)
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                Byte1()
                Return ReadByteLength(type, 0)
            Case &H6A, &H6C
                Byte1() : Byte1()
                Return ReadByteLength(type, Byte1())
            Case &H28
                Return ReadByteLength(type, 0)
            Case &H29, &H2A, &H2B
                Return ReadByteLength(type, Byte1())
            Case &HA5, &HA7, &HAD, &HAF, &HE7, &HEF
                Dim maxLength As Integer = UInt16()
                If type <> &HA5 AndAlso type <> &HAD Then Take(5)
                Dim raw As Byte()
                If maxLength = &HFFFF Then
                    raw = ReadPlp()
                Else
                    Dim length As Integer = UInt16()
                    raw = If(length = &HFFFF, Nothing, Take(length))
                End If
                If raw Is Nothing Then Return DBNull.Value
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(raw)
                ' Varchar values are read as Latin-1 here whatever collation the client sends,
                ' unlike SQL Server, which uses the collation's code page.
                If type = &HA7 OrElse type = &HAF Then Return Encoding.Latin1.GetString(raw)
                Return raw
            Case Else
                Throw New NotSupportedException("TDS type 0x" & type.ToString("X2"))
        End Select
    End Function

    Private Function ReadPlp() As Byte()
        Dim total As ULong = BitConverter.ToUInt64(Take(8), 0)
        If total = ULong.MaxValue Then Return Nothing
        Dim result As New MemoryStream()
        Do
            Dim chunk As Integer = BitConverter.ToInt32(Take(4), 0)
            If chunk = 0 Then Return result.ToArray()
            result.Write(Take(chunk), 0, chunk)
        Loop
    End Function

    Private Function ReadByteLength(type As Byte, scale As Integer) As Object
        Dim length As Integer = Byte1()
        If length = 0 Then Return DBNull.Value
        Return Decode(type, Take(length), scale)
    End Function

    Private Shared Function Decode(type As Byte, b As Byte(), scale As Integer) As Object
        Select Case type
            Case &H26
                Select Case b.Length
                    Case 1 : Return CLng(b(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H68 : Return If(b(0) <> 0, 1L, 0L)
            Case &H6D : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case &H6F
                If b.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
            Case &H6A, &H6C
                Dim m(11) As Byte
                Array.Copy(b, 1, m, 0, Math.Min(12, b.Length - 1))
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), b(0) = 0, CByte(scale))
            Case &H28 : Return New DateTime(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16))
            Case &H29, &H2A, &H2B
                Dim timeLength As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                Dim units As Long = 0
                For i As Integer = timeLength - 1 To 0 Step -1
                    units = (units << 8) Or b(i)
                Next
                Dim time As TimeSpan = TimeSpan.FromTicks(CLng(units * Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return New DateTime(1900, 1, 1).Add(time)
                Return New DateTime(1, 1, 1).AddDays(b(timeLength) Or (CInt(b(timeLength + 1)) << 8) Or (CInt(b(timeLength + 2)) << 16)).Add(time)
            Case Else : Return New Guid(b).ToString()
        End Select
    End Function
End Class
