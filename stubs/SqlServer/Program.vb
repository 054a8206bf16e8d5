' Stand-in for SQL Server: entry point. Listens on 127.0.0.1:<port>, speaks TDS 7.4 to SqlClient
' (one thread and one SQLite connection per client) and runs the SQL on a SQLite file.
'
' Usage: SqlServerStub.exe <port> <database-file.sqlite> [script.sql ...]
' The scripts are run only when the database file does not exist yet (it is then created);
' an existing file is used as it is and the scripts are ignored.
Imports System.Net.Sockets
Imports System.Threading
Imports Mono.Data.Sqlite

Public Module Program
    Private ReadOnly LogLock As New Object()
    Public DatabasePath As String

    Public Sub Log(text As String)
        SyncLock LogLock
            Try
                Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
                Console.Out.Flush()
            Catch ex As IOException
                ' stdout has gone (a closed pipe): keep serving
            End Try
        End SyncLock
    End Sub

    Public Function OpenDb() As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & DatabasePath & ";Version=3")
        conn.Open()
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA busy_timeout = 10000"
            cmd.ExecuteNonQuery()
        End Using
        Return conn
    End Function

    Public Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServerStub.exe <port> <database-file.sqlite> [script.sql ...]")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        DatabasePath = Path.GetFullPath(args(1))

        If Not File.Exists(DatabasePath) Then
            Try
                CreateDatabase(args.Skip(2).ToArray())
            Catch ex As Exception
                Console.Error.WriteLine("creating the database failed: " & ex.Message)
                SqliteConnection.ClearAllPools()
                For Each f In {DatabasePath, DatabasePath & "-wal", DatabasePath & "-shm", DatabasePath & "-journal"}
                    If File.Exists(f) Then File.Delete(f)
                Next
                Return 1
            End Try
        Else
            Log("using existing database " & DatabasePath & If(args.Length > 2, " (scripts ignored)", ""))
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Log("listening on 127.0.0.1:" & port)
        Dim nextId = 50
        Do
            Dim client = listener.AcceptTcpClient()
            nextId += 1
            Dim session As New TdsSession(client, nextId)
            Dim t As New Thread(AddressOf session.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Function

    Private Sub CreateDatabase(scripts As String())
        Log("creating database " & DatabasePath)
        Using conn = OpenDb()
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode = WAL"
                cmd.ExecuteNonQuery()
            End Using
            Dim runner As New SqlRunner(conn)
            For Each script In scripts
                Log("running script " & script)
                Dim text = File.ReadAllText(script)
                For Each batch In SqlRunner.SplitGo(text)
                    For Each stmt In SqlRunner.SplitStatements(batch)
                        runner.Execute(stmt, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
                    Next
                Next
            Next
        End Using
    End Sub
End Module
