' Stand-in for Microsoft SQL Server, not the real server: it listens on 127.0.0.1 and speaks the part of
' TDS that System.Data.SqlClient uses to open a connection and run a non-query (PRELOGIN without
' encryption, LOGIN7, SQL batch). Each batch's text is run in a SQLite database file through
' Mono.Data.Sqlite, and SQLite's result or error message is sent back.
' Usage: mono SqlServer.exe [port, default 1433] [database file, default puskesmas.db]
Public Module SqlServer

    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 1433)
        Dim file As String = If(args.Length > 1, args(1), "puskesmas.db")
        Start(port, file)
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port & ", database " & file)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Listens on 127.0.0.1:port and serves every connection on its own thread until the listener stops.
    ''' </summary>
    Public Function Start(ByVal port As Integer, ByVal file As String) As TcpListener
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(Sub()
                                       Try
                                           Do
                                               Dim client As TcpClient = listener.AcceptTcpClient()
                                               Dim worker As New Thread(Sub() Serve(client, file))
                                               worker.IsBackground = True
                                               worker.Start()
                                           Loop
                                       Catch ex As Exception
                                           ' the listener was stopped
                                       End Try
                                   End Sub)
        acceptor.IsBackground = True
        acceptor.Start()
        Return listener
    End Function

    Private Sub Serve(ByVal client As TcpClient, ByVal file As String)
        Try
            Using db As New SqliteConnection("Data Source=" & file)
                db.Open()
                Dim stream As NetworkStream = client.GetStream()
                Do
                    Dim type As Integer
                    Dim payload() As Byte = ReadMessage(stream, type)
                    If payload Is Nothing Then Exit Do
                    Select Case type
                        Case &H12
                            Send(stream, PreloginAnswer())
                        Case &H10
                            Send(stream, LoginAnswer())
                        Case &H1
                            Send(stream, RunBatch(db, payload))
                        Case Else
                            Send(stream, Failure("Request type " & type & " is not supported."))
                    End Select
                Loop
            End Using
        Catch ex As IOException
            ' the client went away
        Finally
            client.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads one message, which may span several packets; Nothing when the client has closed.
    ''' </summary>
    Private Function ReadMessage(ByVal stream As Stream, ByRef type As Integer) As Byte()
        Dim message As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadFull(stream, header, 8) Then Return Nothing
            type = header(0)
            Dim length As Integer = CInt(header(2)) * 256 + header(3) - 8
            Dim body(length - 1) As Byte
            If Not ReadFull(stream, body, length) Then Return Nothing
            message.Write(body, 0, length)
            If (header(1) And 1) = 1 Then Return message.ToArray()
        Loop
    End Function

    Private Function ReadFull(ByVal stream As Stream, ByVal buffer() As Byte, ByVal count As Integer) As Boolean
        Dim done As Integer = 0
        Do While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Sends a payload as one tabular-result packet (type 4, last packet).
    ''' </summary>
    Private Sub Send(ByVal stream As Stream, ByVal payload() As Byte)
        Dim length As Integer = payload.Length + 8
        Dim packet(length - 1) As Byte
        packet(0) = 4
        packet(1) = 1
        packet(2) = CByte(length >> 8)
        packet(3) = CByte(length And &HFF)
        packet(6) = 1
        Array.Copy(payload, 0, packet, 8, payload.Length)
        stream.Write(packet, 0, length)
    End Sub

    Private Function PreloginAnswer() As Byte()
        ' VERSION (offset 11, 6 bytes), ENCRYPTION (offset 17, 1 byte: 2 = not supported), terminator.
        Return New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2}
    End Function

    Private Function LoginAnswer() As Byte()
        Dim name As String = "SqlServer"
        Dim buffer As New MemoryStream()
        Dim w As New BinaryWriter(buffer)
        w.Write(CByte(&HAD))
        w.Write(CShort(1 + 4 + 1 + 2 * name.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        WriteBVarChar(w, name)
        w.Write(New Byte() {15, 0, 0, 0})
        WriteDone(w, 0, 0)
        Return buffer.ToArray()
    End Function

    ''' <summary>
    ''' Runs the batch's text (after ALL_HEADERS) in SQLite: DONE with the changed-row count, or the error.
    ''' </summary>
    Private Function RunBatch(ByVal db As SqliteConnection, ByVal payload() As Byte) As Byte()
        Dim headers As Integer = BitConverter.ToInt32(payload, 0)
        Dim text As String = Encoding.Unicode.GetString(payload, headers, payload.Length - headers)
        Try
            Using command As New SqliteCommand(text, db)
                Dim count As Integer = command.ExecuteNonQuery()
                Dim buffer As New MemoryStream()
                WriteDone(New BinaryWriter(buffer), &H10, Math.Max(count, 0))
                Return buffer.ToArray()
            End Using
        Catch ex As Exception
            Return Failure(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' An ERROR token (class 16) carrying the message, then DONE with the error bit.
    ''' </summary>
    Private Function Failure(ByVal message As String) As Byte()
        Dim server As String = "SqlServer"
        Dim buffer As New MemoryStream()
        Dim w As New BinaryWriter(buffer)
        w.Write(CByte(&HAA))
        w.Write(CShort(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4))
        w.Write(50000)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        WriteBVarChar(w, server)
        WriteBVarChar(w, "")
        w.Write(1)
        WriteDone(w, 2, 0)
        Return buffer.ToArray()
    End Function

    Private Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal value As String)
        w.Write(CByte(value.Length))
        w.Write(Encoding.Unicode.GetBytes(value))
    End Sub

    Private Sub WriteDone(ByVal w As BinaryWriter, ByVal status As Short, ByVal count As Long)
        w.Write(CByte(&HFD))
        w.Write(status)
        w.Write(CShort(0))
        w.Write(count)
    End Sub

End Module
