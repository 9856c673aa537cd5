' Stands in for SQL Server: this console listens on 127.0.0.1, speaks the part of TDS 7.4
' that System.Data.SqlClient uses, and hands every statement to SQLite (Microsoft.Data.Sqlite).
' It is a test and development aid only; no real SQL Server is involved.
Module Program
    Const Usage As String =
"Stand-in for SQL Server (TDS 7.4 over SQLite)
usage: dotnet SqlServer.dll --port PORT [--db FILE] --script SCHEMA.sql [--script DATA.sql ...]
  --port PORT    TCP port on 127.0.0.1 (0 picks a free one; the line printed names it)
  --db FILE      SQLite database file; it is DELETED and created anew at every start.
                 Omitted, or "":memory:"", keeps the database in memory.
  --script FILE  T-SQL script run at start, in the order given (GO lines allowed).
When ready it prints one line: listening on 127.0.0.1:PORT
It serves until it is killed."

    Function Main(args As String()) As Integer
        Dim port As Integer = -1
        Dim dbPath As String = Nothing
        Dim scripts As New List(Of String)
        Dim i As Integer = 0
        While i < args.Length
            Dim a = args(i)
            If (a = "--port" OrElse a = "--db" OrElse a = "--script") AndAlso i + 1 < args.Length Then
                Dim v = args(i + 1)
                If a = "--port" Then
                    If Not Integer.TryParse(v, port) Then port = -1
                ElseIf a = "--db" Then
                    dbPath = v
                Else
                    scripts.Add(v)
                End If
                i += 2
            Else
                Console.Error.WriteLine(If(a = "--help" OrElse a = "-h", "", "unknown argument: " & a))
                Console.Error.WriteLine(Usage)
                Return 2
            End If
        End While
        If port < 0 OrElse port > 65535 Then
            Console.Error.WriteLine("--port is required")
            Console.Error.WriteLine(Usage)
            Return 2
        End If

        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Try
            Sql.Open(dbPath)
            For Each s In scripts
                Sql.RunScript(File.ReadAllText(s), s)
            Next
        Catch ex As Exception
            Console.Error.WriteLine("error: " & ex.Message)
            Return 1
        End Try

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        Try
            listener.Start()
        Catch ex As Exception
            Console.Error.WriteLine("error: cannot listen on 127.0.0.1:" & port & ": " & ex.Message)
            Return 1
        End Try
        Console.WriteLine("listening on 127.0.0.1:" & CType(listener.LocalEndpoint, IPEndPoint).Port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Function
End Module
