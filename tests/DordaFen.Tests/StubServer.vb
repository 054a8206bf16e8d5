Imports System.Data.SqlClient

' Test helper: starts the SQL Server stand-in (stubs/SqlServer) on a free port with a new database made from
' the schema and TestData.sql, and points the settings files beside DordaFen.exe at it.
Public NotInheritable Class StubServer
    Implements IDisposable

    Public Shared ReadOnly ExeDir As String = Path.GetDirectoryName(GetType(DordaFen.UpdateTotalCostValue).Assembly.Location)
    Public ReadOnly Port As Integer
    Private ReadOnly dbFile As String
    Private ReadOnly server As Process

    Public Sub New()
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        dbFile = Path.Combine(Path.GetTempPath(), "dordafen-test-" & Port & ".sqlite")
        File.Delete(dbFile)
        Dim info As New ProcessStartInfo("mono", String.Join(" ", {Q("SqlServerStub.exe"), Port.ToString(), """" & dbFile & """", Q("DordaFenDB.sql"), Q("TestData.sql")})) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        server = Process.Start(info)
        ' Standard output is redirected, so it is read and discarded in the background. Otherwise
        ' the child could block once the pipe buffer fills.
        AddHandler server.OutputDataReceived, Sub(s, e) Return
        server.BeginOutputReadLine()
        Dim deadline As Date = Now.AddSeconds(30)
        Do
            Try
                Using client As New Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException
                If Now > deadline OrElse server.HasExited Then Throw
                Threading.Thread.Sleep(200)
            End Try
        Loop
        WriteSettings("sa", "x", "DordaFenDB", "127.0.0.1," & Port)
    End Sub

    Private Shared Function Q(name As String) As String
        Return """" & Path.Combine(ExeDir, name) & """"
    End Function

    Public Shared Sub WriteSettings(user As String, password As String, database As String, serverName As String)
        File.WriteAllText(Path.Combine(ExeDir, "ServerID.dll"), user & vbCrLf)
        File.WriteAllText(Path.Combine(ExeDir, "ServerPass.dll"), password & vbCrLf)
        File.WriteAllText(Path.Combine(ExeDir, "Company.dll"), database & vbCrLf)
        File.WriteAllText(Path.Combine(ExeDir, "ServerName.dll"), serverName & vbCrLf)
    End Sub

    Public ReadOnly Property ConnectionString As String
        Get
            ' Uses the same credentials the constructor wrote to the settings files, so Query and
            ' Execute reach the database the form uses.
            Return "Data Source=127.0.0.1," & Port & ";Initial Catalog=DordaFenDB;User ID=sa;Password=x"
        End Get
    End Property

    ' Reads the database through the stand-in, as the program does.
    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Function Execute(sql As String, ParamArray values() As Object) As Integer
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            ' Values bind by position: the first becomes @p0, the second @p1, and so on.
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        If Not server.HasExited Then server.Kill()
        server.WaitForExit()
        File.Delete(dbFile)
    End Sub
End Class
