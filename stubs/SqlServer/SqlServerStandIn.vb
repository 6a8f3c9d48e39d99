' Stand-in for SQL Server, which can't be had on these machines: listens on loopback, answers the
' real SqlClient in the part of TDS 7.4 that the library's calls use, and hands the SQL to SQLite
' (SqliteDatabase), one fresh database per start.
Public Class SqlServerStandIn
    Implements IDisposable

    Private Const DoneMore As Integer = &H1
    Private Const DoneError As Integer = &H2
    Private Const DoneCount As Integer = &H10
    Private ReadOnly database As SqliteDatabase
    Private ReadOnly listeners As New List(Of TcpListener)
    Private ReadOnly clients As New List(Of TcpClient)

    Public Sub New(schemaScript As String, Optional port As Integer = 1433)
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        database = New SqliteDatabase(schemaScript)
        listeners.Add(New TcpListener(IPAddress.Loopback, port))
        If Socket.OSSupportsIPv6 Then listeners.Add(New TcpListener(IPAddress.IPv6Loopback, port))
    End Sub

    Public Sub Start()
        For Each listener In listeners.ToList()
            Try
                listener.Start()
            Catch ex As SocketException When listener.LocalEndpoint.AddressFamily = AddressFamily.InterNetworkV6
                listeners.Remove(listener)
                Continue For
            End Try
            Dim accepting As New Thread(Sub() Accept(listener)) With {.IsBackground = True}
            accepting.Start()
        Next
    End Sub

    Private Sub Accept(listener As TcpListener)
        Try
            Do
                Dim client = listener.AcceptTcpClient()
                SyncLock clients
                    clients.Add(client)
                End SyncLock
                Dim serving As New Thread(Sub() Serve(client)) With {.IsBackground = True}
                serving.Start()
            Loop
        Catch ex As SocketException
            ' The listener was stopped.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(client As TcpClient)
        Try
            Using client
                Dim stream = client.GetStream()
                Do
                    Dim type As Byte
                    Dim message = ReadMessage(stream, type)
                    If message Is Nothing Then Exit Do
                    Dim reply As New TdsWriter()
                    Select Case type
                        Case &H12 : WritePrelogin(reply)
                        ' Any login is accepted and answered for database WIC, whatever user,
                        ' password or catalog the client sends; SQL Server checks the credentials
                        ' and opens the catalog asked for.
                        Case &H10 : reply.WriteLoginAck("WIC")
                        Case &H1 : Answer(reply, Nothing, New TdsReader(message).ReadBatch())
                        Case &H3 : Answer(reply, New TdsReader(message).ReadRpc(), Nothing)
                        Case &H6 : reply.WriteDone(&HFD, &H20, 0, 0)
                        Case Else : reply.WriteDone(&HFD, 0, 0, 0)
                    End Select
                    WriteMessage(stream, reply.ToArray())
                Loop
            End Using
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>Runs a batch or an RPC call and writes its results, or the error as an ERROR token.</summary>
    Private Sub Answer(reply As TdsWriter, rpc As RpcCall, batch As String)
        Dim doneToken As Byte = If(rpc Is Nothing, CByte(&HFD), CByte(&HFF))
        Dim results As List(Of StatementResult)
        Try
            ' All connections share one SQLite connection and run one request at a time, so there
            ' is no isolation between sessions; SQL Server gives each session its own transactions
            ' and runs sessions side by side.
            SyncLock database
                If rpc Is Nothing Then
                    results = database.Execute(batch, New Dictionary(Of String, Object))
                Else
                    ' sp_executesql's first two parameters are the statement and its declarations.
                    Dim text = rpc.Name = "sp_executesql"
                    Dim parameters = rpc.Parameters.Skip(If(text, 2, 0)).ToDictionary(Function(p) p.Key, Function(p) p.Value)
                    results = If(text, database.Execute(CStr(rpc.Parameters(0).Value), parameters), database.ExecuteProcedure(rpc.Name, parameters))
                End If
            End SyncLock
        Catch ex As Exception
            ' A failure goes back with the message text from SQLite or .NET, not the text SQL
            ' Server would give for the same error.
            reply.WriteError(ex.Message, If(rpc Is Nothing, String.Empty, rpc.Name))
            reply.WriteDone(&HFD, DoneError, 0, 0)
            Return
        End Try
        For Each result In results
            Dim command As Integer
            Select Case result.Kind
                Case "SELECT" : command = &HC1
                Case "INSERT" : command = &HC3
                Case "DELETE" : command = &HC4
                Case "UPDATE" : command = &HC5
                Case Else
                    If result.Columns Is Nothing Then Continue For
            End Select
            If result.Columns IsNot Nothing Then reply.WriteResultSet(result.Columns, result.Rows)
            reply.WriteDone(doneToken, DoneMore Or DoneCount, command, result.Count)
        Next
        If rpc Is Nothing Then
            reply.WriteDone(&HFD, 0, 0, 0)
        Else
            ' The return status is always 0 here; SQL Server sends the value that the procedure's
            ' RETURN gives.
            reply.WriteReturnStatus(0)
            reply.WriteDone(&HFE, 0, 0, 0)
        End If
    End Sub

    ''' <summary>PRELOGIN answer: a version, and encryption not supported.</summary>
    Private Shared Sub WritePrelogin(reply As TdsWriter)
        Dim options As Byte()() = {New Byte() {15, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            reply.WriteBytes({CByte(i), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(options(i).Length)})
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each value In options
            reply.WriteBytes(value)
        Next
    End Sub

    ''' <summary>Reads the packets of one message, to the one marked end of message; Nothing at end of stream.</summary>
    Private Shared Function ReadMessage(stream As NetworkStream, ByRef type As Byte) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header) Then Return Nothing
            type = header(0)
            Dim payload((CInt(header(2)) << 8 Or header(3)) - 9) As Byte
            If Not ReadExactly(stream, payload) Then Return Nothing
            message.Write(payload, 0, payload.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Shared Function ReadExactly(stream As NetworkStream, buffer As Byte()) As Boolean
        Dim read = 0
        While read < buffer.Length
            Dim count = stream.Read(buffer, read, buffer.Length - read)
            If count = 0 Then Return False
            read += count
        End While
        Return True
    End Function

    ''' <summary>Sends a reply as tabular-result packets of at most 4096 bytes.</summary>
    Private Shared Sub WriteMessage(stream As NetworkStream, reply As Byte())
        Const PacketData = 4096 - 8
        Dim sent = 0
        Dim packet As Byte = 1
        Do
            Dim size = Math.Min(PacketData, reply.Length - sent)
            Dim last = sent + size >= reply.Length
            Dim header As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packet, 0}
            stream.Write(header, 0, 8)
            stream.Write(reply, sent, size)
            sent += size
            packet = CByte((packet + 1) Mod 256)
            If last Then Exit Do
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each listener In listeners
            listener.Stop()
        Next
        SyncLock clients
            For Each client In clients
                client.Close()
            Next
        End SyncLock
        SyncLock database
            database.Dispose()
        End SyncLock
    End Sub

End Class
