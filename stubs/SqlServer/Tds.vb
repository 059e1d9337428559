' Part of the SQL Server stand-in: one client connection speaking TDS 7.4 (prelogin without
' encryption, login7, SQL batches, RPC sp_executesql, transaction begin/commit/rollback; results as COLMETADATA/ROW/DONE tokens,
' errors as ERROR tokens).
Imports System.Collections.Generic
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Serves one client socket. Run reads whole TDS messages and dispatches each by packet type to
''' prelogin, login, SQL batch, RPC, transaction or attention handling, then writes the reply as
''' packets of the negotiated size. Statements run through SqlStore.Open(Database). A transaction
''' begun by the client keeps one store in HeldStore until a commit, rollback, connection reset or
''' disconnect ends it.
''' </summary>
Public Class TdsSession
    ReadOnly Client As TcpClient
    ReadOnly Net As NetworkStream
    Dim PacketSize As Integer = 4096
    Dim PacketId As Byte
    Dim Database As String = "master"
    Dim HeldStore As SqlStore
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Shared ReadOnly Epoch As New DateTime(1900, 1, 1)

    Public Sub New(client As TcpClient)
        Me.Client = client
        Net = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim message = ReadMessage(type)
                If message Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login(message))
                    Case &H1
                        Dim start = CInt(BitConverter.ToUInt32(message, 0))
                        Send(Batch(Encoding.Unicode.GetString(message, start, message.Length - start), Nothing, False))
                    Case &H3
                        Dim reply As Byte()
                        Try
                            reply = Rpc(message)
                        Catch ex As Exception
                            reply = Failure(ex.Message, 0)
                        End Try
                        Send(reply)
                    Case &HE : Send(Transaction(message))
                    Case &H6
                        Dim w As New Writer
                        w.Done(&HFD, &H20, 0, 0)
                        Send(w.ToArray())
                    Case Else
                        Send(Failure("Unsupported TDS request " & type & ".", 0))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            If HeldStore IsNot Nothing Then HeldStore.EndHeld(False)
            Client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim header = ReadExactly(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            ' a pooled connection's reset (SqlConnection.Close) ends its open transaction
            If (header(1) And 8) = 8 AndAlso HeldStore IsNot Nothing Then HeldStore.EndHeld(False) : HeldStore = Nothing
            Dim length = header(2) * 256 + header(3)
            Dim data = ReadExactly(length - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExactly(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim got As Integer = 0
        While got < count
            Dim n = Net.Read(buffer, got, count - got)
            If n <= 0 Then Return Nothing
            got += n
        End While
        Return buffer
    End Function

    Private Sub Send(payload As Byte())
        Dim size = PacketSize - 8
        Dim offset As Integer = 0
        Do
            Dim n = Math.Min(size, payload.Length - offset)
            Dim last = offset + n >= payload.Length
            Dim packet(n + 7) As Byte
            ' Header bytes 4 and 5 (the SPID) and the window byte stay zero, where SQL Server puts
            ' the session's process id in the SPID bytes.
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            PacketId = CByte((PacketId + 1) And &HFF)
            packet(6) = PacketId
            Buffer.BlockCopy(payload, offset, packet, 8, n)
            Net.Write(packet, 0, packet.Length)
            offset += n
            If last Then Exit Do
        Loop
    End Sub

    ' ---- login ----

    Private Function Prelogin() As Byte()
        ' options VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS; then their data
        Return New Byte() {
            0, 0, 26, 0, 6,
            1, 0, 32, 0, 1,
            2, 0, 33, 0, 1,
            3, 0, 34, 0, 0,
            4, 0, 34, 0, 1,
            &HFF,
            12, 0, 7, &HD0, 0, 0,
            2,
            0,
            0}
    End Function

    Private Function Login(message As Byte()) As Byte()
        ' No user name or password is read, so every login succeeds as long as the database opens,
        ' whereas SQL Server authenticates the client.
        Dim requested = CInt(BitConverter.ToUInt32(message, 8))
        If requested >= 512 AndAlso requested <= 32767 Then PacketSize = requested
        Dim dbOffset = BitConverter.ToUInt16(message, 68), dbLength = BitConverter.ToUInt16(message, 70)
        If dbLength > 0 Then Database = Encoding.Unicode.GetString(message, dbOffset, dbLength * 2)
        Try
            SqlStore.Open(Database)
        Catch ex As Exception
            Return Failure(ex.Message, 4060)
        End Try
        Dim w As New Writer
        w.EnvChange(1, Database, "master")
        ' collation
        w.Byte(&HE3) : w.U16(1 + 1 + 5 + 1) : w.Byte(7) : w.Byte(5) : w.Bytes(Collation) : w.Byte(0)
        Dim name = "Microsoft SQL Server"
        w.Byte(&HAD) : w.U16(1 + 4 + 1 + name.Length * 2 + 4)
        w.Byte(1) : w.Bytes({&H74, 0, 0, 4}) : w.BVarChar(name) : w.Bytes({12, 0, 7, &HD0})
        ' The old packet size is always reported as 4096, whatever the previous value was.
        w.EnvChange(4, PacketSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
        Return w.ToArray()
    End Function

    Private Function Failure(text As String, number As Integer) As Byte()
        Dim w As New Writer
        w.ErrorToken(text, number)
        w.Done(&HFD, 2, 0, 0)
        Return w.ToArray()
    End Function

    ' ---- requests ----

    Private Function Rpc(message As Byte()) As Byte()
        Dim r As New Reader With {.Buf = message, .Pos = CInt(BitConverter.ToUInt32(message, 0))}
        Dim nameLength = r.U16()
        Dim procId As Integer = 0
        Dim procName As String = ""
        If nameLength = &HFFFF Then procId = r.U16() Else procName = Encoding.Unicode.GetString(r.Bytes(nameLength * 2))
        r.U16() ' option flags
        Dim values As New List(Of Object)
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        While r.Pos < message.Length AndAlso message(r.Pos) <> &H80 AndAlso message(r.Pos) <> &HFF
            Dim name = Encoding.Unicode.GetString(r.Bytes(r.Byte() * 2))
            ' The status byte is ignored, so output parameters are treated as inputs and their
            ' values are never sent back, unlike SQL Server.
            r.Byte() ' status
            Dim value = r.Value()
            values.Add(value)
            If values.Count > 2 Then parameters(If(name.StartsWith("@"), name, "@" & name)) = value
        End While
        ' Only sp_executesql is run, whether named or given as procedure id 10. Every other
        ' procedure gets error 2812, while SQL Server would run it if it existed.
        If procId <> 10 AndAlso Not procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Return Failure("Could not find stored procedure '" & procName & "'.", 2812)
        End If
        Return Batch(Convert.ToString(values(0)), parameters, True)
    End Function

    ''' <summary>Transaction manager request: begin (5), commit (7) or rollback (8) of one local transaction.</summary>
    Private Function Transaction(message As Byte()) As Byte()
        Dim kind = BitConverter.ToUInt16(message, CInt(BitConverter.ToUInt32(message, 0)))
        ' The transaction descriptor is always 1. A begin request while a store is already held
        ' opens no new transaction, unlike SQL Server's nesting count.
        Dim id = BitConverter.GetBytes(1L)
        Dim w As New Writer
        Select Case kind
            Case 5
                If HeldStore Is Nothing Then HeldStore = SqlStore.Open(Database) : HeldStore.BeginHeld()
                w.Byte(&HE3) : w.U16(11) : w.Byte(8) : w.Byte(8) : w.Bytes(id) : w.Byte(0)
            Case 7, 8
                If HeldStore IsNot Nothing Then HeldStore.EndHeld(kind = 7) : HeldStore = Nothing
                w.Byte(&HE3) : w.U16(11) : w.Byte(If(kind = 7, 9, 10)) : w.Byte(0) : w.Byte(8) : w.Bytes(id)
            Case Else
                Return Failure("Unsupported transaction request " & kind & ".", 0)
        End Select
        w.Done(&HFD, 0, 0, 0)
        Return w.ToArray()
    End Function

    Private Function Batch(sql As String, parameters As Dictionary(Of String, Object), isRpc As Boolean) As Byte()
        Dim results As List(Of StatementResult)
        Try
            results = SqlStore.Open(Database).Execute(sql, parameters)
        Catch ex As Exception
            results = New List(Of StatementResult) From {New StatementResult With {.ErrorText = ex.Message}}
        End Try
        Dim w As New Writer
        Dim token = If(isRpc, &HFF, &HFD)
        For i As Integer = 0 To results.Count - 1
            Dim r = results(i)
            Dim more = If(isRpc OrElse i < results.Count - 1, 1, 0)
            If r.ErrorText IsNot Nothing Then
                Console.Error.WriteLine("error: " & r.ErrorText & " in: " & sql)
                ' Every statement error is reported as number 50000 with the store's message text,
                ' not as the specific SQL Server error number.
                w.ErrorToken(r.ErrorText, 50000)
                w.Done(token, more Or 2, 0, 0)
            ElseIf r.Names IsNot Nothing Then
                w.Columns(r)
                For Each row In r.Rows : w.Row(r.Kinds, row) : Next
                w.Done(token, more Or &H10, r.Command, r.Count)
            Else
                w.Done(token, more Or If(r.Count >= 0, &H10, 0), r.Command, Math.Max(0, r.Count))
            End If
        Next
        If isRpc Then
            ' The RPC return status is always 0, whatever the executed statements did.
            w.Byte(&H79) : w.Int(0)
            w.Done(&HFE, 0, &HE0, 0)
        ElseIf results.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
        Return w.ToArray()
    End Function

    ' ---- encoding ----

    Private Class Writer
        Inherits BinaryWriter
        Public Sub New()
            MyBase.New(New MemoryStream(), Encoding.Unicode)
        End Sub
        Public Function ToArray() As Byte()
            Return CType(BaseStream, MemoryStream).ToArray()
        End Function
        Public Sub [Byte](v As Integer)
            Write(CByte(v))
        End Sub
        Public Sub U16(v As Integer)
            Write(CUShort(v))
        End Sub
        Public Sub Int(v As Integer)
            Write(v)
        End Sub
        Public Sub Bytes(v As Byte())
            Write(v)
        End Sub
        Public Sub BVarChar(s As String)
            [Byte](s.Length) : Write(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub USVarChar(s As String)
            U16(s.Length) : Write(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
            [Byte](&HE3) : U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
            [Byte](type) : BVarChar(newValue) : BVarChar(oldValue)
        End Sub
        Public Sub Done(token As Integer, status As Integer, command As Integer, count As Long)
            [Byte](token) : U16(status) : U16(command) : Write(count)
        End Sub
        Public Sub ErrorToken(text As String, number As Integer)
            Dim server = "JALRATIX"
            If text.Length > 2000 Then text = text.Substring(0, 2000)
            [Byte](&HAA) : U16(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4)
            Int(number) : [Byte](1) : [Byte](16) : USVarChar(text) : BVarChar(server) : BVarChar("") : Int(1)
        End Sub

        Public Sub Columns(r As StatementResult)
            [Byte](&H81) : U16(r.Names.Count)
            For i As Integer = 0 To r.Names.Count - 1
                Int(0) : U16(1) ' user type, flags: nullable
                Select Case r.Kinds(i)
                    Case "I" : [Byte](&H26) : [Byte](4)
                    Case "L" : [Byte](&H26) : [Byte](8)
                    Case "F" : [Byte](&H6D) : [Byte](8)
                    Case "D" : [Byte](&H6F) : [Byte](8)
                    Case "B" : [Byte](&H68) : [Byte](1)
                    ' Every kind other than I, L, F, D and B is declared as nvarchar(max), unlike
                    ' SQL Server, which reports each column's declared type.
                    Case Else : [Byte](&HE7) : U16(&HFFFF) : Bytes(Collation)
                End Select
                Dim name = r.Names(i)
                If name.Length > 128 Then name = name.Substring(0, 128)
                BVarChar(name)
            Next
        End Sub

        Public Sub Row(kinds As String(), values As Object())
            [Byte](&HD1)
            For i As Integer = 0 To kinds.Length - 1
                Dim v = values(i)
                Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
                Select Case kinds(i)
                    Case "I" : If isNull Then [Byte](0) Else [Byte](4) : Write(CInt(v))
                    Case "L" : If isNull Then [Byte](0) Else [Byte](8) : Write(CLng(v))
                    Case "F" : If isNull Then [Byte](0) Else [Byte](8) : Write(CDbl(v))
                    Case "B" : If isNull Then [Byte](0) Else [Byte](1) : [Byte](If(CBool(v), 1, 0))
                    Case "D"
                        If isNull Then
                            [Byte](0)
                        Else
                            Dim d = CDate(v)
                            Dim days = CInt((d.Date - Epoch).TotalDays)
                            Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / 10000000.0 * 300))
                            If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                            [Byte](8) : Write(days) : Write(CUInt(ticks))
                        End If
                    Case Else
                        If isNull Then
                            Write(ULong.MaxValue)
                        Else
                            Dim data = Encoding.Unicode.GetBytes(CStr(v))
                            Write(CULng(data.Length))
                            If data.Length > 0 Then Write(data.Length) : Write(data)
                            Write(0)
                        End If
                End Select
            Next
        End Sub
    End Class

    Private Class Reader
        Public Buf As Byte()
        Public Pos As Integer
        Public Function [Byte]() As Integer
            Pos += 1
            Return Buf(Pos - 1)
        End Function
        Public Function U16() As Integer
            Pos += 2
            Return BitConverter.ToUInt16(Buf, Pos - 2)
        End Function
        Public Function Bytes(n As Integer) As Byte()
            Dim b(n - 1) As Byte
            Buffer.BlockCopy(Buf, Pos, b, 0, n)
            Pos += n
            Return b
        End Function
        Private Function Number(n As Integer) As ULong
            Dim v As ULong = 0
            For i As Integer = n - 1 To 0 Step -1 : v = (v << 8) Or Buf(Pos + i) : Next
            Pos += n
            Return v
        End Function

        ''' <summary>A parameter's TYPE_INFO and value, as the stand-in's store wants it (strings, Long, Double; dates as ISO text).</summary>
        Public Function Value() As Object
            Dim type = [Byte]()
            Select Case type
                Case &H1F : Return DBNull.Value
                Case &H30, &H34, &H38, &H7F ' fixed ints
                    Dim size = If(type = &H30, 1, If(type = &H34, 2, If(type = &H38, 4, 8)))
                    Return Signed(Number(size), size)
                Case &H32 : Return CLng([Byte]())
                Case &H3E : Pos += 8 : Return BitConverter.ToDouble(Buf, Pos - 8)
                Case &H3B : Pos += 4 : Return CDbl(BitConverter.ToSingle(Buf, Pos - 4))
                Case &H3D, &H3A, &H3C, &H7A : Return Fixed(type, If(type = &H3D OrElse type = &H3C, 8, 4))
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                    [Byte]()
                    Dim size = [Byte]()
                    If size = 0 Then Return DBNull.Value
                    Select Case type
                        Case &H26 : Return Signed(Number(size), size)
                        Case &H68 : Return CLng([Byte]())
                        Case &H6D : Return If(size = 8, Fixed(&H3E, 8), Fixed(&H3B, 4))
                        Case &H6E : Return Fixed(If(size = 8, &H3C, &H7A), size)
                        Case &H6F : Return Fixed(If(size = 8, &H3D, &H3A), size)
                        Case Else : Return New Guid(Bytes(16)).ToString()
                    End Select
                Case &H6A, &H6C
                    [Byte]() : [Byte]()
                    Dim scale = [Byte]()
                    Dim size = [Byte]()
                    If size = 0 Then Return DBNull.Value
                    Dim positive = [Byte]() = 1
                    Dim b(15) As Byte
                    Buffer.BlockCopy(Buf, Pos, b, 0, size - 1)
                    Pos += size - 1
                    ' Decimal and numeric parameters are returned as Double, so values with more
                    ' significant digits than a Double holds lose precision. SQL Server keeps them
                    ' exact.
                    Dim d As New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), Not positive, CByte(scale))
                    Return CDbl(d)
                Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                    Dim max = U16()
                    If type <> &HA5 AndAlso type <> &HAD Then Pos += 5
                    Dim data As Byte()
                    If max = &HFFFF Then
                        Dim total = Number(8)
                        If total = ULong.MaxValue Then Return DBNull.Value
                        Dim ms As New MemoryStream
                        Do
                            Dim chunk = CInt(Number(4))
                            If chunk = 0 Then Exit Do
                            ms.Write(Bytes(chunk), 0, chunk)
                        Loop
                        data = ms.ToArray()
                    Else
                        Dim size = U16()
                        If size = &HFFFF Then Return DBNull.Value
                        data = Bytes(size)
                    End If
                    If type = &HA5 OrElse type = &HAD Then Return data
                    Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode.GetString(data), Encoding.GetEncoding(28591).GetString(data))
                Case &H63, &H23
                    Pos += 4 + 5
                    Dim size = CInt(Number(4))
                    If size = -1 Then Return DBNull.Value
                    Dim data = Bytes(size)
                    Return If(type = &H63, Encoding.Unicode.GetString(data), Encoding.GetEncoding(28591).GetString(data))
                Case &H28, &H2A
                    Dim scale = If(type = &H2A, [Byte](), 0)
                    Dim size = [Byte]()
                    If size = 0 Then Return DBNull.Value
                    Dim time = If(type = &H2A, CLng(Number(size - 3)), 0L)
                    Dim days = CLng(Number(3))
                    Return TSql.Iso(New DateTime(1, 1, 1).AddDays(days).AddTicks(time * CLng(10 ^ (7 - scale))))
                Case Else
                    ' Parameter types without a case here, such as time and datetimeoffset, end in
                    ' this exception, which Run answers with an error reply.
                    Throw New InvalidOperationException("Unsupported parameter type " & type & ".")
            End Select
        End Function

        Private Shared Function Signed(v As ULong, size As Integer) As Long
            Select Case size
                Case 1 : Return CLng(v)
                Case 2 : Return BitConverter.ToInt16(BitConverter.GetBytes(v), 0)
                Case 4 : Return BitConverter.ToInt32(BitConverter.GetBytes(v), 0)
                Case Else : Return BitConverter.ToInt64(BitConverter.GetBytes(v), 0)
            End Select
        End Function

        Private Function Fixed(type As Integer, size As Integer) As Object
            Select Case type
                Case &H3E : Pos += 8 : Return BitConverter.ToDouble(Buf, Pos - 8)
                Case &H3B : Pos += 4 : Return CDbl(BitConverter.ToSingle(Buf, Pos - 4))
                Case &H3C
                    Dim hi = BitConverter.ToInt32(Buf, Pos), lo = BitConverter.ToUInt32(Buf, Pos + 4)
                    Pos += 8
                    Return CDbl((CLng(hi) << 32 Or lo) / 10000D)
                Case &H7A : Pos += 4 : Return BitConverter.ToInt32(Buf, Pos - 4) / 10000.0
                Case &H3D
                    Dim days = BitConverter.ToInt32(Buf, Pos), ticks = BitConverter.ToUInt32(Buf, Pos + 4)
                    Pos += 8
                    Return TSql.Iso(Epoch.AddDays(days).AddMilliseconds(Math.Round(ticks * 10 / 3.0)))
                Case Else ' smalldatetime
                    Dim days = BitConverter.ToUInt16(Buf, Pos), minutes = BitConverter.ToUInt16(Buf, Pos + 2)
                    Pos += 4
                    Return TSql.Iso(Epoch.AddDays(days).AddMinutes(minutes))
            End Select
        End Function
    End Class

End Class
