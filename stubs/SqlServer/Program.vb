' Stands in for Microsoft SQL Server: a small TDS server on 127.0.0.1 that Mono's System.Data.SqlClient
' talks to. Every statement, procedure call and transaction is handed to PostgreSQL through Npgsql.
' Usage: mono SqlServer.exe [port]   (the port defaults to the Port setting in SqlServer.exe.config)
Module Program

    Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), CInt(Configuration.ConfigurationManager.AppSettings("Port")))
        Try
            TdsSession.Connect("postgres").Dispose()    ' the first Npgsql connection is slow; the program logs in with a 1 s timeout
        Catch ex As NpgsqlException
            Console.WriteLine("PostgreSQL not reached yet: " & ex.Message)
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient())
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

End Module
