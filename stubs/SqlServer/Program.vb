' Stand-in for SQL Server, which cannot be had here. It listens on a loopback port and speaks
' TDS 7.4 as System.Data.SqlClient does (PRELOGIN without encryption, LOGIN7, SQL batches and
' RPC calls), and runs the statements on SQLite through Microsoft.Data.Sqlite (see Engine.vb).
' Usage: SqlServer --port 1433 --db sms.db --schema src/Database/SMS.sql
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main(args As String())
        Dim port As Integer = 1433
        Dim dbPath As String = "sms.db"
        Dim schemaPath As String = Path.Combine("src", "Database", "SMS.sql")
        For i As Integer = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = Integer.Parse(args(i + 1))
                Case "--db" : dbPath = args(i + 1)
                Case "--schema" : schemaPath = args(i + 1)
            End Select
        Next
        Dim engine As New Engine(dbPath, File.ReadAllText(schemaPath))
        Dim listeners As New List(Of TcpListener)
        For Each address As IPAddress In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim listener As New TcpListener(address, port)
                listener.Start()
                listeners.Add(listener)
            Catch ex As SocketException
                If address Is IPAddress.Loopback Then Throw
            End Try
        Next
        Console.WriteLine("SQL Server stand-in listening on port " & port & ", data in " & Path.GetFullPath(dbPath))
        For Each listener As TcpListener In listeners.Skip(1)
            Dim l As TcpListener = listener
            Dim t As New Thread(Sub() AcceptLoop(l, engine)) With {.IsBackground = True}
            t.Start()
        Next
        AcceptLoop(listeners(0), engine)
    End Sub

    Private Sub AcceptLoop(listener As TcpListener, engine As Engine)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Serve(client, engine)) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Private Sub Serve(client As TcpClient, engine As Engine)
        Try
            Using client
                Dim session As New TdsSession(client.GetStream(), engine)
                session.Run()
            End Using
        Catch ex As IOException
        End Try
    End Sub

End Module
