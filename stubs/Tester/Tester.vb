' Stand-in for the networked testers DorsaVel polls: one listening address and port per tester.
'   mono Tester.exe <address>:<port>:<name>[:<group_version>] ...
' Each connection carries one 15-byte request (02 0E 00 .. group at index 8 ..); a request for
' group 2 or 3 is answered with one packet (tester_device) and the connection is closed.
Module Tester

    Sub Main(ByVal args() As String)
        For Each arg As String In args
            Dim parts() As String = arg.Split(":"c)
            Dim device As New tester_device(parts(2), If(parts.Length > 3, CInt(parts(3)), 1), CInt(parts(1)))
            Dim listener As New TcpListener(IPAddress.Parse(parts(0)), CInt(parts(1)))
            listener.Start()
            Dim accept_thread As New Thread(Sub() accept_requests(listener, device))
            accept_thread.Start()
            Console.WriteLine("tester " & parts(2) & " (" & tester_device.TESTER_TYPE_CODE & ") listening on " & parts(0) & ":" & parts(1))
        Next
    End Sub

    Private Sub accept_requests(ByVal listener As TcpListener, ByVal device As tester_device)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() answer_request(client, device))
        Loop
    End Sub

    ''' <summary>
    ''' Reads the whole request, then sends the reply in one write, as the program reads it with a
    ''' single Read.
    ''' </summary>
    Private Sub answer_request(ByVal client As TcpClient, ByVal device As tester_device)
        Try
            Using client
                Dim stream As NetworkStream = client.GetStream()
                stream.ReadTimeout = 5000
                Dim request(14) As Byte
                Dim received As Integer = 0
                Do While received < request.Length
                    Dim n As Integer = stream.Read(request, received, request.Length - received)
                    If n = 0 Then Return
                    received += n
                Loop
                Dim reply() As Byte = device.get_packet(request(8))
                stream.Write(reply, 0, reply.Length)
            End Using
        Catch ex As Exception
            Console.Error.WriteLine("tester " & device.name & ": " & ex.Message)
        End Try
    End Sub

End Module
