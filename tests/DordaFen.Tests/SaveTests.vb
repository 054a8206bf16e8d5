Imports DordaFen.DordaFenDBDataSet

Public Class SaveTests

    Private Shared Function Header(form As DordaFen.UpdateTotalCostValue, index As Integer) As TransactionSingleTBLRow
        Return CType(form.DordaFenDBDataSet.TransactionSingleTBL.Rows(index), TransactionSingleTBLRow)
    End Function

    ' Save writes a changed header back through TableAdapterManager.UpdateAll; the adapter's
    ' optimistic-concurrency UPDATE finds the row by its date, time, money and NULL values.
    <Fact>
    Public Sub SaveWritesAChangedHeaderBack()
        Using server As New StubServer(), form As DordaFen.UpdateTotalCostValue = LoadTests.ShowForm()
            Header(form, 0).MSNarration = "checked"
            form.TransactionSingleTBLBindingNavigatorSaveItem.PerformClick()
            Assert.Equal("checked", server.Query("SELECT MSNarration FROM TransactionSingleTBL WHERE MSID = 1").Rows(0)(0))
            Assert.False(form.DordaFenDBDataSet.HasChanges())
        End Using
    End Sub

    ' A row changed in the database since Load: UpdateAll raises DBConcurrencyException and rolls back the
    ' rows it had already written in the same transaction; the DataSet keeps its changes.
    <Fact>
    Public Sub SaveRollsBackWhenARowChangedInTheDatabase()
        Using server As New StubServer(), form As DordaFen.UpdateTotalCostValue = LoadTests.ShowForm()
            Header(form, 0).MSNarration = "first"
            Header(form, 1).MSNarration = "second"
            Assert.Equal(1, server.Execute("UPDATE TransactionSingleTBL SET MSBranch = @p0 WHERE MSID = 2", "Annex"))
            Assert.Throws(Of DBConcurrencyException)(Sub() form.TransactionSingleTBLBindingNavigatorSaveItem.PerformClick())
            Assert.Equal(DBNull.Value, server.Query("SELECT MSNarration FROM TransactionSingleTBL WHERE MSID = 1").Rows(0)(0))
            Assert.True(form.DordaFenDBDataSet.HasChanges())
        End Using
    End Sub
End Class
