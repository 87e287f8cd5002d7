' A stand-in for Microsoft SQL Server, for running and testing this library: one client connection
' speaking TDS 7.4 (PRELOGIN without encryption, LOGIN7, SQL batches, RPC sp_executesql, attention).
Imports System.Net.Sockets

Friend Class TdsSession
    Private Const PRELOGIN As Byte = 18, LOGIN7 As Byte = 16, SQLBATCH As Byte = 1, RPC As Byte = 3, ATTENTION As Byte = 6
    Private Const REPLY As Byte = 4
    Private Const DONE As Byte = &HFD, DONEPROC As Byte = &HFE, DONEINPROC As Byte = &HFF
    Private Const DONE_MORE As Integer = &H1, DONE_ERROR As Integer = &H2, DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20

    Private ReadOnly server As Server
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private database As String = "master"

    Sub New(server As Server, stream As NetworkStream)
        Me.server = server
        Me.stream = stream
    End Sub

    Sub Run()
        Do
            Dim type As Byte
            Dim message = ReadMessage(type)
            If message Is Nothing Then Return
            Dim reply As New TdsBuffer()
            Try
                Select Case type
                    Case PRELOGIN : PreLoginReply(reply)
                    Case LOGIN7 : LoginReply(message, reply)
                    Case SQLBATCH
                        Dim start = BitConverter.ToInt32(message, 0) ' ALL_HEADERS
                        WriteResults(reply, server.Execute(Encoding.Unicode.GetString(message, start, message.Length - start), Nothing), False)
                    Case RPC : RpcReply(message, reply)
                    ' Attention only gets a DONE with the attention bit. Each request has already
                    ' finished before the next message is read, so nothing is cancelled, whereas
                    ' SQL Server stops the running request.
                    Case ATTENTION : WriteDone(reply, DONE, DONE_ATTN, 0, 0)
                    Case Else : Throw New NotSupportedException($"The stand-in does not take TDS messages of type {type}.")
                End Select
            Catch ex As Exception When TypeOf ex IsNot IO.IOException
                reply = New TdsBuffer()
                WriteError(reply, ex.Message)
                WriteDone(reply, DONE, DONE_ERROR, 0, 0)
            End Try
            If reply.Data.Length > 0 Then Send(reply.Data.ToArray())
        Loop
    End Sub

    ''' <summary>Reads packets up to the end-of-message status bit (the reset-connection bits need nothing here).</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New IO.MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim payload(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadExactly(payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
            If (header(1) And 1) <> 0 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim offset = 0
        Do While offset < buffer.Length
            Dim n = stream.Read(buffer, offset, buffer.Length - offset)
            If n = 0 Then Return False
            offset += n
        Loop
        Return True
    End Function

    ''' <summary>Sends a reply in packets of the negotiated size.</summary>
    Private Sub Send(data As Byte())
        Dim offset = 0
        Dim id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = REPLY
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, offset, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            offset += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ''' <summary>VERSION, ENCRYPTION = ENCRYPT_NOT_SUP (no TLS at all), INSTOPT, THREADID, MARS off.</summary>
    Private Sub PreLoginReply(o As TdsBuffer)
        ' Encryption is never offered, so a client that requires it cannot connect, whereas SQL
        ' Server can negotiate TLS.
        Dim options = {({0, 6}), ({1, 1}), ({2, 1}), ({3, 4}), ({4, 1})}
        Dim offset = options.Length * 5 + 1
        For Each opt In options
            o.U8(opt(0))
            o.U8(offset >> 8) : o.U8(offset And &HFF)
            o.U8(0) : o.U8(opt(1))
            offset += opt(1)
        Next
        o.U8(&HFF)
        o.Bytes({16, 0, 0, 0, 0, 0}) ' version 16.0
        o.U8(2)                       ' ENCRYPT_NOT_SUP
        o.U8(0)
        o.Int(0, 4)
        o.U8(0)
    End Sub

    ''' <summary>Any login is taken: ENVCHANGE database and collation, LOGINACK, ENVCHANGE packet size, DONE.</summary>
    Private Sub LoginReply(login As Byte(), o As TdsBuffer)
        Dim requested = BitConverter.ToInt32(login, 8)
        Dim dbOffset = BitConverter.ToUInt16(login, 68), dbLength = BitConverter.ToUInt16(login, 70)
        ' The requested name is only echoed back, and every name reaches the one in-memory
        ' database. No credentials are checked, whereas SQL Server rejects unknown databases and
        ' bad logins.
        If dbLength > 0 Then database = Encoding.Unicode.GetString(login, dbOffset, dbLength * 2)

        o.U8(&HE3) : o.U16(3 + 2 * (database.Length + 6)) : o.U8(1) : o.BVarChar(database) : o.BVarChar("master")
        o.U8(&HE3) : o.U16(8) : o.U8(7) : o.U8(5) : o.Bytes(Collation) : o.U8(0)
        Dim program = "Microsoft SQL Server"
        o.U8(&HAD) : o.U16(10 + 2 * program.Length) : o.U8(1) : o.Bytes({&H74, 0, 0, 4}) : o.BVarChar(program) : o.Bytes({16, 0, 0, 0})
        Dim newSize = If(requested >= 512 AndAlso requested <= 32767, requested, 4096).ToString()
        o.U8(&HE3) : o.U16(3 + 2 * (newSize.Length + 4)) : o.U8(4) : o.BVarChar(newSize) : o.BVarChar("4096")
        WriteDone(o, DONE, 0, 0, 0)
        Send(o.Data.ToArray()) ' still in 4096-byte packets; the new size holds from the next reply
        o.Data.SetLength(0)
        packetSize = Integer.Parse(newSize)
    End Sub

    ''' <summary>RPC requests: sp_executesql (proc id 10) with its statement, its declarations and the parameters.</summary>
    Private Sub RpcReply(message As Byte(), o As TdsBuffer)
        Dim r As New TdsReader(message) With {.Position = BitConverter.ToInt32(message, 0)}
        Do While Not r.AtEnd
            Dim nameLength = r.U16()
            Dim name = If(nameLength = &HFFFF, "#" & r.U16(), Encoding.Unicode.GetString(r.Bytes(nameLength * 2)))
            r.U16() ' option flags
            Dim values As New List(Of KeyValuePair(Of String, Object))
            Do While Not r.AtEnd AndAlso r.Peek() <> &HFF AndAlso r.Peek() <> &HFE
                Dim paramName = r.BVarChar()
                r.U8() ' status flags
                values.Add(New KeyValuePair(Of String, Object)(paramName, TdsTypes.ReadValue(r)))
            Loop
            If Not r.AtEnd Then r.U8() ' batch separator
            If name <> "#10" AndAlso Not name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException($"The stand-in runs no stored procedures but sp_executesql ({name}).")
            End If
            If values.Count - 2 > 2100 Then
                Throw New InvalidOperationException("The incoming request has too many parameters. The server supports a maximum of 2100 parameters.")
            End If
            Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            ' The declarations string in the second parameter is skipped. Values are bound with
            ' the types they were sent in, never converted to the declared types as SQL Server
            ' does.
            For Each p In values.Skip(2)
                parameters(p.Key) = p.Value
            Next
            Dim results = server.Execute(CStr(values(0).Value), parameters)
            WriteResults(o, results, True)
            o.U8(&H79) : o.Int(If(results.Any(Function(x) x.ErrorMessage IsNot Nothing), -6, 0), 4) ' RETURNSTATUS
            WriteDone(o, DONEPROC, If(r.AtEnd, 0, DONE_MORE), 0, 0)
        Loop
    End Sub

    ''' <summary>Per statement: its rows (COLMETADATA, ROW...) or an ERROR, then a DONE (DONEINPROC in a procedure) with its row count.</summary>
    Private Sub WriteResults(o As TdsBuffer, results As List(Of StatementResult), inProc As Boolean)
        If results.Count = 0 Then
            If Not inProc Then WriteDone(o, DONE, 0, 0, 0)
            Return
        End If
        Dim token = If(inProc, DONEINPROC, DONE)
        For k = 0 To results.Count - 1
            Dim result = results(k)
            Dim more = If(inProc OrElse k < results.Count - 1, DONE_MORE, 0)
            If result.ErrorMessage IsNot Nothing Then
                WriteError(o, result.ErrorMessage)
                WriteDone(o, token, more Or DONE_ERROR, 0, 0)
            ElseIf result.Columns IsNot Nothing Then
                o.U8(&H81) : o.U16(result.Columns.Count)
                For Each c In result.Columns
                    o.Int(0, 4) ' user type
                    ' Every column is reported nullable and updateable whatever the schema says;
                    ' SQL Server reports each column's real nullability.
                    o.U16(&H9)  ' nullable, updateable
                    TdsTypes.WriteTypeInfo(o, c)
                    o.BVarChar(c.Name)
                Next
                For Each row In result.Rows
                    o.U8(&HD1)
                    For i = 0 To row.Length - 1
                        TdsTypes.WriteValue(o, result.Columns(i), row(i))
                    Next
                Next
                WriteDone(o, token, more Or DONE_COUNT, &HC1, result.Rows.Count)
            ElseIf {"INSERT", "UPDATE", "DELETE"}.Contains(result.Verb) Then
                Dim command = If(result.Verb = "INSERT", &HC3, If(result.Verb = "DELETE", &HC4, &HC5))
                WriteDone(o, token, more Or DONE_COUNT, command, Math.Max(result.RecordsAffected, 0))
            Else
                WriteDone(o, token, more, 0, 0)
            End If
        Next
    End Sub

    Private Shared Sub WriteDone(o As TdsBuffer, token As Byte, status As Integer, command As Integer, count As Long)
        o.U8(token) : o.U16(status) : o.U16(command) : o.Int(count, 8)
    End Sub

    ''' <summary>ERROR token, class 16, so that the client throws a SqlException with SQLite's message.</summary>
    Private Shared Sub WriteError(o As TdsBuffer, message As String)
        Dim serverName = "standin"
        o.U8(&HAA)
        o.U16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * serverName.Length + 1 + 4)
        ' The error number is always 50000 and the state 1. Code that checks SqlException.Number
        ' never sees SQL Server's real numbers, such as those for key violations.
        o.Int(50000, 4) : o.U8(1) : o.U8(16)
        o.UsVarChar(message) : o.BVarChar(serverName) : o.BVarChar("")
        o.Int(1, 4)
    End Sub
End Class
