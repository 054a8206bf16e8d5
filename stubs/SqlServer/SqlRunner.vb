' Stand-in for SQL Server: splits T-SQL into statements, translates the few T-SQL features this
' project uses that SQLite lacks, and runs each statement on SQLite.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' An error to report to the client as a SQL Server error (number, message).
Public Class StubSqlError
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class ResultColumn
    Public Name As String
    Public DeclType As String ' lower case, "" when SQLite has none (an expression)
End Class

Public Class StatementResult
    Public HasRows As Boolean          ' the statement returned columns (a result set)
    Public Columns As New List(Of ResultColumn)
    Public Rows As New List(Of Object())
    Public Count As Long              ' rows returned, or rows changed
    Public CurCmd As Integer          ' TDS CurCmd of the DONE token
    Public HasCount As Boolean
End Class

Public Class SqlRunner
    Private ReadOnly conn As SqliteConnection

    Public Sub New(conn As SqliteConnection)
        Me.conn = conn
    End Sub

    ' Splits a script on lines holding only GO.
    Public Shared Function SplitGo(text As String) As List(Of String)
        Dim batches As New List(Of String)
        Dim sb As New StringBuilder()
        For Each line In text.Replace(vbCrLf, vbLf).Split(ChrW(10))
            ' A line such as GO 5 is not taken as a separator here and stays in the batch, whereas
            ' sqlcmd reads the number as a count of times to run the batch.
            If Regex.IsMatch(line, "^\s*GO\s*$", RegexOptions.IgnoreCase) Then
                batches.Add(sb.ToString())
                sb.Clear()
            Else
                sb.Append(line).Append(vbLf)
            End If
        Next
        batches.Add(sb.ToString())
        Return batches
    End Function

    ' Splits a batch on ";" outside quotes, brackets and comments. Comments are dropped and
    ' N'...' literals become '...'. Empty statements are left out.
    Public Shared Function SplitStatements(batch As String) As List(Of String)
        Dim result As New List(Of String)
        Dim sb As New StringBuilder()
        Dim i = 0
        Dim n = batch.Length
        While i < n
            Dim c = batch(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                Dim closing = If(c = "["c, "]"c, c)
                sb.Append(c)
                i += 1
                While i < n
                    sb.Append(batch(i))
                    If batch(i) = closing Then
                        If i + 1 < n AndAlso batch(i + 1) = closing AndAlso closing <> "]"c Then
                            sb.Append(batch(i + 1))
                            i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    i += 1
                End While
                i += 1
            ElseIf (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso batch(i + 1) = "'"c AndAlso
                    (i = 0 OrElse Not (Char.IsLetterOrDigit(batch(i - 1)) OrElse batch(i - 1) = "_"c OrElse batch(i - 1) = "@"c)) Then
                i += 1 ' N'...' -> '...'
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso batch(i + 1) = "-"c Then
                While i < n AndAlso batch(i) <> ChrW(10)
                    i += 1
                End While
                sb.Append(" "c)
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso batch(i + 1) = "*"c Then
                Dim e = batch.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
                sb.Append(" "c)
            ElseIf c = ";"c Then
                ' Each statement is then run on its own, so a semicolon inside a BEGIN...END block
                ' or a procedure body splits it, while SQL Server compiles and runs the batch as a
                ' whole.
                If sb.ToString().Trim() <> "" Then result.Add(sb.ToString().Trim())
                sb.Clear()
                i += 1
            Else
                sb.Append(c)
                i += 1
            End If
        End While
        If sb.ToString().Trim() <> "" Then result.Add(sb.ToString().Trim())
        Return result
    End Function

    ' T-SQL -> SQLite, only what this project needs.
    Public Shared Function Translate(stmt As String) As String
        Dim s = stmt
        s = Regex.Replace(s, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        ' Both names give SQLite's last inserted rowid of the connection, which can differ from
        ' SQL Server, where SCOPE_IDENTITY ignores inserts made by triggers and is NULL when the
        ' scope inserted no identity row.
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\b(big)?int\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?(\s+CLUSTERED)?",
                          "INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL", RegexOptions.IgnoreCase)
        ' varchar(MAX) -> varchar(2147483647): SQLite keeps the declared type, the stub reads "max" from it.
        s = Regex.Replace(s, "\(\s*MAX\s*\)", "(2147483647)", RegexOptions.IgnoreCase)
        Return s
    End Function

    Private Shared Function FirstWord(stmt As String) As String
        Dim m = Regex.Match(stmt, "^\s*([A-Za-z_]+)")
        Return If(m.Success, m.Groups(1).Value.ToUpperInvariant(), "")
    End Function

    ' Statements answered with a plain DONE and not run.
    Private Shared Function IsIgnored(stmt As String) As Boolean
        Select Case FirstWord(stmt)
            ' Unlike SQL Server, USE does not change the database, PRINT sends no message and SET
            ' options have no effect.
            Case "SET", "USE", "PRINT"
                Return True
            Case "CREATE"
                Return Regex.IsMatch(stmt, "^\s*CREATE\s+DATABASE\b", RegexOptions.IgnoreCase)
        End Select
        Return False
    End Function

    ' The @names a statement uses (outside quotes).
    Private Shared Function ParameterNames(stmt As String) As List(Of String)
        Dim names As New List(Of String)
        Dim noStrings = Regex.Replace(stmt, "'([^']|'')*'", "''")
        For Each m As Match In Regex.Matches(noStrings, "(?<![@\w])@([A-Za-z_][A-Za-z0-9_]*)")
            If Not names.Contains(m.Value, StringComparer.OrdinalIgnoreCase) Then names.Add(m.Value)
        Next
        Return names
    End Function

    Public Function Execute(stmt As String, params As Dictionary(Of String, Object)) As StatementResult
        Dim res As New StatementResult()
        If IsIgnored(stmt) Then
            res.CurCmd = &HBB ' SET
            Return res
        End If
        Dim sql = Translate(stmt)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            For Each name In ParameterNames(sql)
                Dim value As Object = Nothing
                If Not params.TryGetValue(name, value) Then
                    Throw New StubSqlError(137, "Must declare the scalar variable """ & name & """.")
                End If
                Dim p = cmd.CreateParameter()
                p.ParameterName = name
                p.Value = If(value, DBNull.Value)
                cmd.Parameters.Add(p)
            Next
            Using r = cmd.ExecuteReader()
                If r.FieldCount > 0 Then
                    res.HasRows = True
                    For i = 0 To r.FieldCount - 1
                        Dim decl = ""
                        Try
                            decl = If(r.GetDataTypeName(i), "").ToLowerInvariant()
                        Catch
                        End Try
                        res.Columns.Add(New ResultColumn With {.Name = r.GetName(i), .DeclType = decl})
                    Next
                    While r.Read()
                        Dim row(r.FieldCount - 1) As Object
                        For i = 0 To r.FieldCount - 1
                            row(i) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
                        Next
                        res.Rows.Add(row)
                    End While
                    ' Expression columns: their SQLite type is only known from a value.
                    For i = 0 To res.Columns.Count - 1
                        If res.Columns(i).DeclType = "" OrElse res.Columns(i).DeclType = "object" Then
                            res.Columns(i).DeclType = ""
                        End If
                    Next
                    res.Count = res.Rows.Count
                    res.HasCount = True
                    res.CurCmd = &HC1
                Else
                    res.Count = Math.Max(r.RecordsAffected, 0)
                    Select Case FirstWord(stmt)
                        Case "INSERT" : res.CurCmd = &HC3 : res.HasCount = True
                        Case "DELETE" : res.CurCmd = &HC4 : res.HasCount = True
                        Case "UPDATE" : res.CurCmd = &HC5 : res.HasCount = True
                        Case Else : res.CurCmd = &HC6
                    End Select
                End If
            End Using
        End Using
        Return res
    End Function

    ' Runs a statement that returns nothing (transaction control).
    Public Sub Run(sql As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
