<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class LoadTests

    Public Shared Function ShowForm() As DordaFen.UpdateTotalCostValue
        Dim form As New DordaFen.UpdateTotalCostValue()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' The form's Load builds the connection string from the settings files and fills the three tables;
    ' the grids show the headers and the lines.
    <Fact>
    Public Sub LoadFillsTheTablesAndTheGridsShowThem()
        Using server As New StubServer(), form As DordaFen.UpdateTotalCostValue = ShowForm()
            Assert.Equal("Data Source=127.0.0.1," & server.Port & ";Initial Catalog=DordaFenDB;Persist Security Info=True;User ID=sa;Password=x", form.DTConText.Text)
            Dim data As DordaFen.DordaFenDBDataSet = form.DordaFenDBDataSet
            Assert.Equal("No", data.DataEntryUpd.Rows(0)("Status"))
            Assert.Equal(3, form.TransactionSingleTBLDataGridView.RowCount)
            Assert.Equal(4, form.TransactionsTBLDataGridView.RowCount)
            Dim header As DataGridViewRow = form.TransactionSingleTBLDataGridView.Rows(0)
            Assert.Equal({New Date(2024, 3, 1), "Purchase", "Purchase", 1, "Main", 0D, 1},
                         header.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray())
            Dim first = CType(data.TransactionSingleTBL.Rows(0), DordaFen.DordaFenDBDataSet.TransactionSingleTBLRow)
            Assert.Equal(New TimeSpan(9, 30, 15), first.MSTime)
            Assert.Equal(1400.5D, first.MSGrandTotal)
            Dim line As DataGridViewRow = form.TransactionsTBLDataGridView.Rows(3)
            Assert.Equal({New Date(2024, 3, 1), "Purchase", "Purchase", 1, "Other", 2D, 0D, 0D, 4},
                         line.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray())
        End Using
    End Sub

    ' A missing settings file skips the reads after it (On Error GoTo L0), and the
    ' connection string is built from what was read before it.
    <Fact>
    Public Sub MissingSettingsFileSkipsTheReadsAfterIt()
        StubServer.WriteSettings("tester" & vbCrLf & "second line", "secret", "", "127.0.0.1,1")
        File.Delete(Path.Combine(StubServer.ExeDir, "Company.dll"))
        Dim form As New DordaFen.UpdateTotalCostValue()
        Try
            form.Show()
        Catch ex As Exception
            ' Load goes on to Fill with that string; no server answers it.
        End Try
        Assert.Equal("Data Source=;Initial Catalog=;Persist Security Info=True;User ID=tester;Password=secret", form.DTConText.Text)
        form.Dispose()
    End Sub

    ' LoadDllBtn rebuilds the connection string from the settings files as they are now.
    <Fact>
    Public Sub LoadDllButtonRebuildsTheConnectionString()
        Using server As New StubServer(), form As DordaFen.UpdateTotalCostValue = ShowForm()
            StubServer.WriteSettings("clerk", "pw2", "OtherDB", "127.0.0.1,9")
            form.LoadDllBtn.PerformClick()
            Assert.Equal("Data Source=127.0.0.1,9;Initial Catalog=OtherDB;Persist Security Info=True;User ID=clerk;Password=pw2", form.DTConText.Text)
        End Using
    End Sub
End Class
