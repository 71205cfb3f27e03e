' SQL Server's stand-in, written for SolleRio's tests and example: it is not SQL Server.
' It listens on 127.0.0.1, speaks enough TDS 7.4 for System.Data.SqlClient (no TLS; any SQL login is let in,
' sign-in is not rebuilt) and hands each statement on to SQLite, through Database.

'''<summary>SQL Server's stand-in: serves a fresh database, made by a T-SQL script, on 127.0.0.1 until it is disposed.</summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private Const PacketSize As Integer = 4096
    Private ReadOnly listener As TcpListener
    Private ReadOnly database As Database
    Private ReadOnly clients As New List(Of TcpClient)

    Public Sub New(port As Integer, schemaScript As String)
        database = New Database(File.ReadAllText(schemaScript))
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Server.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, True)
        listener.Start()
        Dim accepting As New Thread(AddressOf Accept) With {.IsBackground = True}
        accepting.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        SyncLock clients
            For Each client As TcpClient In clients
                client.Close()
            Next
        End SyncLock
        database.Dispose()
    End Sub

    Private Sub Accept()
        Try
            Do
                Dim client As TcpClient = listener.AcceptTcpClient()
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                serving.Start()
            Loop
        Catch ex As SocketException      ' the listener was stopped
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Dim stream As NetworkStream = client.GetStream()
            Do
                Dim type As Byte
                Dim message As Byte() = ReadMessage(stream, type)
                If message Is Nothing Then Exit Do
                Dim reply As New TdsReply()
                Select Case type
                    Case &H12   ' PRELOGIN: version 16.0.4096, encryption not supported
                        Send(stream, New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 16, 0, &H10, 0, 0, 0, 2})
                        Continue Do
                    Case &H10   ' LOGIN7
                        reply.LoginAck()
                    Case &H1    ' SQL batch: ALL_HEADERS, then the text
                        Dim headers As Integer = BitConverter.ToInt32(message, 0)
                        database.Execute(Encoding.Unicode.GetString(message, headers, message.Length - headers), New Dictionary(Of String, Object)(), reply)
                    Case &H3    ' RPC: sp_executesql with its statement, its declarations and its parameters
                        ExecuteRpc(message, reply)
                    Case &H6    ' ATTENTION
                        reply.Done(&H20, 0, 0)
                    Case Else
                        reply.Error(40000, $"Message type 0x{type:X2} is not supported by SQL Server's stand-in")
                        reply.Done(2, 0, 0)
                End Select
                Send(stream, reply.ToArray())
            Loop
        Catch ex As Exception   ' the client has gone, or the stand-in was stopped, or it sent what TDS here does not hold
        Finally
            client.Close()
        End Try
    End Sub

    Private Sub ExecuteRpc(message As Byte(), reply As TdsReply)
        Using reader As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
            reader.BaseStream.Position = reader.ReadInt32()
            Dim nameLength As Integer = reader.ReadUInt16()
            reader.ReadBytes(If(nameLength = &HFFFF, 2, nameLength * 2))
            reader.ReadUInt16()
            Dim statement As String = Nothing
            Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim index As Integer = 0
            Do While reader.BaseStream.Position < reader.BaseStream.Length
                Dim name As String = New String(reader.ReadChars(reader.ReadByte()))
                reader.ReadByte()
                Dim value As Object = TdsReply.ReadValue(reader)
                If index = 0 Then statement = CStr(value)
                If index > 1 Then parameters(name) = value
                index += 1
            Loop
            database.Execute(statement, parameters, reply)
        End Using
    End Sub

    '''<summary>Reads the packets of one message; Nothing once the client has gone.</summary>
    Private Shared Function ReadMessage(stream As NetworkStream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFully(stream, header) Then Return Nothing
            type = header(0)
            Dim body(((CInt(header(2)) << 8) Or header(3)) - 9) As Byte
            If Not ReadFully(stream, body) Then Return Nothing
            message.Write(body)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Shared Function ReadFully(stream As NetworkStream, buffer As Byte()) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim read As Integer = stream.Read(buffer, done, buffer.Length - done)
            If read = 0 Then Return False
            done += read
        Loop
        Return True
    End Function

    '''<summary>Sends a reply in packets of at most 4096 bytes.</summary>
    Private Shared Sub Send(stream As NetworkStream, data As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim length As Integer = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last As Boolean = offset + length = data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((length + 8) >> 8), CByte((length + 8) And &HFF), 0, 51, packetId, 0}
            stream.Write(header)
            stream.Write(data, offset, length)
            offset += length
            packetId = CByte((packetId + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub
End Class
