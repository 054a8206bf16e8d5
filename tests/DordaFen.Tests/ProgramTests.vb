' Update And Close and X end the program (End), so these run DordaFen.exe as a child process under the
' display and click its buttons with xdotool.
Public Class ProgramTests

    Private Shared Function Run(file As String, arguments As String) As String
        Dim info As New ProcessStartInfo(file, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using child As Process = Process.Start(info)
            Dim output As String = child.StandardOutput.ReadToEnd()
            child.WaitForExit()
            Return output
        End Using
    End Function

    ' Starts the program, waits for its window and clicks at the given fraction of the window's size.
    Private Shared Sub StartAndClick(x As Double, y As Double)
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(StubServer.ExeDir, "DordaFen.exe") & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("LC_ALL") = "de_DE.UTF-8" ' a culture with a decimal comma
        Using program As Process = Process.Start(info)
            Try
                Dim window As String = Run("timeout", "60 xdotool search --sync --onlyvisible --name ""Update Transactions 001""").Split(ChrW(10))(0).Trim()
                Assert.NotEqual("", window)
                Threading.Thread.Sleep(1000)
                Dim size() As String = Run("xdotool", "getwindowgeometry " & window).Split({"Geometry: "}, StringSplitOptions.None)(1).Trim().Split("x"c)
                Run("xdotool", "mousemove --window " & window & " " & CInt(size(0) * x) & " " & CInt(size(1) * y) & " click 1")
                Assert.True(program.WaitForExit(60000), "the program did not end")
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function Column(table As DataTable, name As String) As Decimal()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r(name))).ToArray()
    End Function

    ' Update And Close: inbound lines (Purchase) get MCostRate = MRate - MDiscAmtPerItem, 0 for SERVICES;
    ' the Sales line keeps its cost rate; every MTotalCost = MQty * MCostRate. Each header's MSTotalCost is the
    ' sum of its lines by voucher name, type, invoice number and branch (the 'Other' branch line belongs to no
    ' header; Receipt Note 7 has no lines and gets 0). DataEntryUpd 'TransactionUpdV2' gets Status Yes.
    ' The fractions (discount 5.25) and the branch King's Road must survive the decimal comma and the filter.
    <Fact>
    Public Sub UpdateAndCloseWritesCostsTotalsAndStatusThenEnds()
        Using server As New StubServer()
            StartAndClick(0.498, 0.667)
            Dim lines As DataTable = server.Query("SELECT MCostRate, MTotalCost FROM TransactionsTBL ORDER BY MID")
            Assert.Equal({94.75D, 0D, 95D, 50D}, Column(lines, "MCostRate"))
            Assert.Equal({947.5D, 0D, 380D, 100D}, Column(lines, "MTotalCost"))
            Dim headers As DataTable = server.Query("SELECT MSTotalCost FROM TransactionSingleTBL ORDER BY MSID")
            Assert.Equal({947.5D, 380D, 0D}, Column(headers, "MSTotalCost"))
            Assert.Equal("Yes", server.Query("SELECT Status FROM DataEntryUpd WHERE UpdName = 'TransactionUpdV2'").Rows(0)(0))
        End Using
    End Sub

    ' X ends the program and writes nothing.
    <Fact>
    Public Sub CloseEndsWithoutWriting()
        Using server As New StubServer()
            StartAndClick(0.913, 0.16)
            Dim lines As DataTable = server.Query("SELECT MCostRate, MTotalCost FROM TransactionsTBL ORDER BY MID")
            Assert.Equal({0D, 7D, 95D, 0D}, Column(lines, "MCostRate"))
            Assert.Equal({0D, 0D, 0D, 0D}, Column(lines, "MTotalCost"))
            Assert.Equal({0D, 0D, 123D}, Column(server.Query("SELECT MSTotalCost FROM TransactionSingleTBL ORDER BY MSID"), "MSTotalCost"))
            Assert.Equal("No", server.Query("SELECT Status FROM DataEntryUpd").Rows(0)(0))
        End Using
    End Sub
End Class
