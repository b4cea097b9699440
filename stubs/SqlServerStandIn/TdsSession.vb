' Stand-in for SQL Server: the TDS 7.4 conversation with one client connection.

Public Class TdsSession
    ''' <summary>
    ''' Other message types, such as bulk load, close the connection here, whereas SQL Server
    ''' accepts them.
    ''' </summary>
    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private Const DoneAttention As Integer = &H20
    Private Const TokenDone As Byte = &HFD
    Private Const TokenDoneProc As Byte = &HFE
    Private Const TokenDoneInProc As Byte = &HFF

    Private ReadOnly _server As TdsServer
    Private ReadOnly _stream As Stream
    Private _catalog As SqlCatalog
    Private _packetSize As Integer = 4096
    Private _inTransaction As Boolean

    Public Sub New(server As TdsServer, stream As Stream)
        _server = server
        _stream = stream
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim payload As Byte() = ReadMessage(type)
                If payload Is Nothing Then Exit Do
                Dim reply As New TdsWriter()
                Select Case type
                    Case &H12 : WritePrelogin(reply)
                    Case &H10
                        If Not Login(New TdsReader(payload), reply) Then
                            Send(reply)
                            Exit Do
                        End If
                    Case &H1 : Serve(reply, Sub() Batch(New TdsReader(payload), reply), TokenDone)
                    Case &H3 : Serve(reply, Sub() Rpc(New TdsReader(payload), reply), TokenDoneProc)
                    Case &HE : Serve(reply, Sub() TransactionRequest(New TdsReader(payload), reply), TokenDone)
                    Case &H6 : WriteDone(reply, TokenDone, DoneAttention, 0, 0)
                    Case Else : Exit Do
                End Select
                Send(reply)
            Loop
        Finally
            If _inTransaction Then
                _catalog.RunNative("ROLLBACK")
                Monitor.Exit(_server.Lock)
            End If
        End Try
    End Sub

    ''' <summary>Reads the packets of one message; Nothing when the client has closed the connection.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Do
            Dim header As Byte() = ReadFully(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim body As Byte() = ReadFully(length - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body, 0, body.Length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFully(count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = _stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ''' <summary>Cuts a reply into packets of type 4 (tabular result).</summary>
    Private Sub Send(reply As TdsWriter)
        Dim data As Byte() = reply.ToArray()
        Dim chunk As Integer = _packetSize - 8
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(chunk, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            ' Bytes 4 and 5 stay zero, while SQL Server puts the session's SPID there in each
            ' packet.
            packet(6) = packetId
            Array.Copy(data, offset, packet, 8, size)
            _stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) Mod 256)
            If last Then Exit Do
        Loop
        _stream.Flush()
    End Sub

    ''' <summary>PRELOGIN: version, encryption not supported, no instance, no MARS.</summary>
    Private Sub WritePrelogin(reply As TdsWriter)
        Dim options As Byte()() = {New Byte() {16, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.WriteByte(CByte(i))
            reply.WriteByte(CByte(offset >> 8))
            reply.WriteByte(CByte(offset And &HFF))
            reply.WriteByte(0)
            reply.WriteByte(CByte(options(i).Length))
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each value As Byte() In options
            reply.WriteBytes(value)
        Next
    End Sub

    ''' <summary>LOGIN7: any user is let in to a catalog that has a schema.</summary>
    Private Function Login(r As TdsReader, reply As TdsWriter) As Boolean
        ' The user name and password are never read, so any login succeeds, unlike SQL Server,
        ' which authenticates it.
        r.Position = 8
        _packetSize = Math.Max(512, Math.Min(32767, r.ReadInt32()))
        r.Position = 68
        Dim offset As Integer = r.ReadUInt16()
        Dim length As Integer = r.ReadUInt16()
        r.Position = offset
        ' An empty name opens WIC, whereas SQL Server opens the login's default database.
        Dim database As String = If(length = 0, "WIC", r.ReadUnicode(length))
        _catalog = _server.GetCatalog(database)
        If _catalog Is Nothing Then
            WriteError(reply, New StandInError(4060, "Cannot open database """ & database & """ requested by the login. The login failed."))
            WriteDone(reply, TokenDone, DoneError, 0, 0)
            Return False
        End If
        WriteEnvChange(reply, 1, Sub(w) w.WriteBVarChar(database), Sub(w) w.WriteBVarChar("master"))
        WriteEnvChange(reply, 7, Sub(w)
                                     w.WriteByte(5)
                                     w.WriteBytes(TdsType.Collation)
                                 End Sub, Sub(w) w.WriteByte(0))
        WriteEnvChange(reply, 4, Sub(w) w.WriteBVarChar(_packetSize.ToString()), Sub(w) w.WriteBVarChar(_packetSize.ToString()))
        Dim ack As New TdsWriter()
        ack.WriteByte(1)
        ack.WriteBytes(New Byte() {&H74, 0, 0, 4})
        ack.WriteBVarChar("SQL Server stand-in")
        ack.WriteBytes(New Byte() {16, 0, 7, &HD0})
        reply.WriteToken(&HAD, ack)
        WriteDone(reply, TokenDone, 0, 0, 0)
        Return True
    End Function

    Private Shared Sub WriteEnvChange(reply As TdsWriter, type As Byte, newValue As Action(Of TdsWriter), oldValue As Action(Of TdsWriter))
        Dim body As New TdsWriter()
        body.WriteByte(type)
        newValue(body)
        oldValue(body)
        reply.WriteToken(&HE3, body)
    End Sub

    ''' <summary>Runs a request under the server's lock; an error becomes an ERROR token and a final DONE.</summary>
    Private Sub Serve(reply As TdsWriter, work As Action, doneToken As Byte)
        Monitor.Enter(_server.Lock)
        Try
            work()
        Catch ex As StandInError
            WriteError(reply, ex)
            WriteDone(reply, doneToken, DoneError, 0, 0)
        Catch ex As Exception
            WriteError(reply, New StandInError(50000, ex.GetType().Name & ": " & ex.Message))
            WriteDone(reply, doneToken, DoneError, 0, 0)
        Finally
            Monitor.Exit(_server.Lock)
        End Try
    End Sub

    Private Shared Sub SkipAllHeaders(r As TdsReader)
        r.Position = r.ReadInt32()
    End Sub

    Private Sub Batch(r As TdsReader, reply As TdsWriter)
        SkipAllHeaders(r)
        Dim sql As String = r.ReadUnicode(r.Remaining \ 2)
        Dim results As List(Of StatementResult) = _catalog.Run(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
        WriteResults(reply, results, TokenDone, True)
    End Sub

    Private Class RpcParameter
        Public Name As String
        Public IsOutput As Boolean
        Public Type As TdsType
        Public Value As Object
    End Class

    ''' <summary>RPC: sp_executesql (procedure id 10) or a stored procedure by name.</summary>
    Private Sub Rpc(r As TdsReader, reply As TdsWriter)
        SkipAllHeaders(r)
        Dim nameLength As Integer = r.ReadUInt16()
        Dim name As String
        If nameLength = &HFFFF Then
            Dim id As Integer = r.ReadUInt16()
            ' Other procedure ids, such as those of sp_prepare or sp_execute, fail here, though
            ' SQL Server runs them.
            If id <> 10 Then Throw New StandInError(2812, "Could not find stored procedure with id " & id & ".")
            name = "sp_executesql"
        Else
            name = r.ReadUnicode(nameLength)
        End If
        r.ReadUInt16()
        Dim parameters As New List(Of RpcParameter)
        While r.Remaining > 0
            Dim p As New RpcParameter() With {.Name = r.ReadBVarChar()}
            p.IsOutput = (r.ReadByte() And 1) = 1
            p.Type = TdsType.Read(r)
            p.Value = p.Type.ReadValue(r)
            parameters.Add(p)
        End While
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        If name = "sp_executesql" Then
            For Each p As RpcParameter In parameters.Skip(2)
                values(p.Name) = p.Value
            Next
            ' The declaration string is skipped and no RETURNVALUE tokens follow, so unlike SQL
            ' Server this neither converts parameters to their declared types nor returns output
            ' parameters.
            WriteResults(reply, _catalog.Run(CStr(parameters(0).Value), values), TokenDoneInProc, False)
            WriteReturnStatus(reply, 0)
        Else
            For Each p As RpcParameter In parameters
                values(p.Name) = p.Value
            Next
            Dim procedure As StoredProcedure = StoredProcedure.Find(name)
            If procedure Is Nothing Then Throw New StandInError(2812, "Could not find stored procedure '" & name & "'.")
            Dim procedureCall As New ProcedureCall(_server, _catalog, values)
            Dim status As Integer = procedure.Execute(procedureCall)
            WriteResults(reply, procedureCall.Results, TokenDoneInProc, False)
            WriteReturnStatus(reply, status)
            For i As Integer = 0 To parameters.Count - 1
                Dim p As RpcParameter = parameters(i)
                If Not p.IsOutput Then Continue For
                Dim body As New TdsWriter()
                Dim type As TdsType = p.Type.Canonical()
                Dim value As Object = values(p.Name)
                body.WriteUInt16(i)
                body.WriteBVarChar(p.Name)
                body.WriteByte(1)
                body.WriteInt32(0)
                body.WriteUInt16(1)
                type.Write(body)
                type.WriteValue(body, If(IsDBNull(value) OrElse value Is Nothing, value, SqlCatalog.ToClient(type, value)))
                reply.WriteByte(&HAC)
                reply.WriteBytes(body.ToArray())
            Next
        End If
        WriteDone(reply, TokenDoneProc, 0, 0, 0)
    End Sub

    Private Shared Sub WriteReturnStatus(reply As TdsWriter, status As Integer)
        reply.WriteByte(&H79)
        reply.WriteInt32(status)
    End Sub

    ''' <summary>Transaction manager requests: begin, commit and rollback on the session's catalog.</summary>
    Private Sub TransactionRequest(r As TdsReader, reply As TdsWriter)
        SkipAllHeaders(r)
        Dim request As Integer = r.ReadUInt16()
        ' Every transaction gets descriptor 1, whereas SQL Server gives each transaction its own.
        Dim descriptor As Byte() = BitConverter.GetBytes(1L)
        Select Case request
            Case 5
                ' The requested isolation level and transaction name are not read, whereas SQL
                ' Server applies them.
                _catalog.RunNative("BEGIN")
                Monitor.Enter(_server.Lock)
                _inTransaction = True
                WriteEnvChange(reply, 8, Sub(w)
                                             w.WriteByte(8)
                                             w.WriteBytes(descriptor)
                                         End Sub, Sub(w) w.WriteByte(0))
            Case 7, 8
                _catalog.RunNative(If(request = 7, "COMMIT", "ROLLBACK"))
                If _inTransaction Then Monitor.Exit(_server.Lock)
                _inTransaction = False
                WriteEnvChange(reply, CByte(If(request = 7, 9, 10)), Sub(w) w.WriteByte(0), Sub(w)
                                                                                            w.WriteByte(8)
                                                                                            w.WriteBytes(descriptor)
                                                                                        End Sub)
            Case Else
                ' Save and promote requests fail here, though SQL Server supports them.
                Throw New StandInError(50000, "Transaction request " & request & " is not supported by the stand-in.")
        End Select
        WriteDone(reply, TokenDone, 0, 0, 0)
    End Sub

    ''' <summary>Result sets and row counts, each closed by a DONE (or DONEINPROC) token.</summary>
    Private Shared Sub WriteResults(reply As TdsWriter, results As List(Of StatementResult), doneToken As Byte, isLast As Boolean)
        If results.Count = 0 AndAlso isLast Then WriteDone(reply, doneToken, 0, 0, 0)
        For i As Integer = 0 To results.Count - 1
            Dim result As StatementResult = results(i)
            If result.IsResultSet Then WriteResultSet(reply, result)
            Dim status As Integer = If(result.Command = 0, 0, DoneCount)
            If i < results.Count - 1 OrElse Not isLast Then status = status Or DoneMore
            WriteDone(reply, doneToken, status, result.Command, result.RowCount)
        Next
    End Sub

    Private Shared Sub WriteResultSet(reply As TdsWriter, result As StatementResult)
        reply.WriteByte(&H81)
        reply.WriteUInt16(result.Columns.Count)
        For Each column As ResultColumn In result.Columns
            ' Every column is marked only nullable, with user type 0, whereas SQL Server sends
            ' each column's real flags.
            reply.WriteInt32(0)
            reply.WriteUInt16(1)
            column.Type.Write(reply)
            reply.WriteBVarChar(column.Name)
        Next
        For Each row As Object() In result.Rows
            reply.WriteByte(&HD1)
            For i As Integer = 0 To row.Length - 1
                result.Columns(i).Type.WriteValue(reply, row(i))
            Next
        Next
    End Sub

    Private Shared Sub WriteDone(reply As TdsWriter, token As Byte, status As Integer, command As Integer, count As Long)
        reply.WriteByte(token)
        reply.WriteUInt16(status)
        reply.WriteUInt16(command)
        reply.WriteUInt64(CULng(count))
    End Sub

    Private Shared Sub WriteError(reply As TdsWriter, ex As StandInError)
        Dim body As New TdsWriter()
        body.WriteInt32(ex.Number)
        body.WriteByte(1)
        body.WriteByte(16)
        body.WriteUSVarChar(ex.Message)
        body.WriteBVarChar("127.0.0.1")
        body.WriteBVarChar("")
        body.WriteInt32(1)
        reply.WriteToken(&HAA, body)
    End Sub
End Class
