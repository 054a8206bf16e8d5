Public Class LoadTests

    ' J1 error path: a missing settings file skips the reads after it (On Error GoTo L0), and the
    ' connection string is built from what was read before it.
    <Fact>
    Public Sub MissingSettingsFileSkipsTheReadsAfterIt()
        Dim dir As String = Path.GetDirectoryName(GetType(DordaFen.UpdateTotalCostValue).Assembly.Location)
        File.WriteAllText(Path.Combine(dir, "ServerID.dll"), "tester" & vbCrLf & "second line")
        File.WriteAllText(Path.Combine(dir, "ServerPass.dll"), "secret")
        File.Delete(Path.Combine(dir, "Company.dll"))
        File.WriteAllText(Path.Combine(dir, "ServerName.dll"), "127.0.0.1,1")
        Dim form As New DordaFen.UpdateTotalCostValue()
        Try
            form.Show()
        Catch ex As Exception
            ' Load goes on to Fill with that string; no server answers it.
        End Try
        Assert.Equal("Data Source=;Initial Catalog=;Persist Security Info=True;User ID=tester;Password=secret", form.DTConText.Text)
        form.Dispose()
    End Sub
End Class
