' Recomputes stored transaction costs in a SQL Server database, line by line and then per voucher
' header. On load, the connection string is built from one-line settings files and shared by three
' table adapters. The button pass then works in three stages. It writes a cost rate and line total
' for each transaction row by MID, sums those totals into each header by MSID, and marks the
' DataEntryUpd row named TransactionUpdV2 as done before ending the application. Each SQL update
' opens and closes its own connection per row.
Imports System.Data.SqlClient
Public Class UpdateTotalCostValue
    ''' <summary>
    ''' Each connection and command pair serves one UPDATE: con3 writes MCostRate, con2 writes
    ''' MTotalCost, and con writes MSTotalCost.
    ''' </summary>
    Dim con As New SqlConnection
    Dim cmd As New SqlCommand
    Dim con2 As New SqlConnection
    Dim cmd2 As New SqlCommand
    Dim con3 As New SqlConnection
    Dim cmd3 As New SqlCommand
    Private Sub TransactionSingleTBLBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles TransactionSingleTBLBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending grid edit into the dataset so that UpdateAll sees
        ' it.
        Me.Validate()
        Me.TransactionSingleTBLBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DordaFenDBDataSet)

    End Sub

    Private Sub UpdateTotalCostValue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string in DTConText must exist before the adapters get it and before Fill
        ' runs, so this call comes first.
        Call LoadDllBtn_Click(sender, e)
        TransactionsTBLTableAdapter.Connection.ConnectionString = DTConText.Text
        TransactionSingleTBLTableAdapter.Connection.ConnectionString = DTConText.Text
        DataEntryUpdTableAdapter.Connection.ConnectionString = DTConText.Text
        Me.DataEntryUpdTableAdapter.Fill(Me.DordaFenDBDataSet.DataEntryUpd)
        Me.TransactionsTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionsTBL)
        Me.TransactionSingleTBLTableAdapter.Fill(Me.DordaFenDBDataSet.TransactionSingleTBL)


    End Sub







    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        ' The form stays hidden for the rest of the run, because the pass ends the application.
        Me.Hide()


        Dim X As Integer

        ' The loop below starts at 1 and stops before RowCount + 1, so it runs once per grid row
        ' and advances the binding source each time.
        X = TransactionsTBLDataGridView.RowCount + 1

        Me.TransactionsTBLBindingSource.MoveFirst()
        Dim z As Integer = 1
        While z < X
            ' The text boxes are read again after each MoveNext, so each pass tests whatever they
            ' show for the current position. Only the six listed voucher types get a new cost
            ' rate; other rows keep the MCostRate already in cell 6.
            If MVoucherTypeTextBox.Text = "Purchase" Or MVoucherTypeTextBox.Text = "Receipt Note" Or MVoucherTypeTextBox.Text = "Stock Adjustment IN" Or MVoucherTypeTextBox.Text = "Opening Stock" Or MVoucherTypeTextBox.Text = "Production" Or MVoucherTypeTextBox.Text = "Sales Return" Then
                If MModeOfItemTextBox.Text <> "SERVICES" Then

                    ' Cell 6 is MCostRate. For example, rate 100 minus a per-item discount of 5
                    ' gives 95. The text boxes show the values in the current culture, so CDbl reads
                    ' them; an empty box (NULL) counts as 0.
                    Me.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = If(MRateTextBox.Text = "", 0, CDbl(MRateTextBox.Text)) - If(MDiscAmtPerItemTextBox.Text = "", 0, CDbl(MDiscAmtPerItemTextBox.Text))

                Else
                    Me.TransactionsTBLDataGridView.CurrentRow.Cells(6).Value = 0
                End If

                ' The Close before Open avoids an InvalidOperationException if the connection were
                ' still open.
                con3.ConnectionString = DTConText.Text & ";Persist Security Info=True"
                If con3.State = ConnectionState.Open Then
                    con3.Close()
                End If
                con3.Open()
                ' CreateCommand returns a fresh command, so the parameters added below do not pile
                ' up from earlier rows.
                cmd3 = con3.CreateCommand
                cmd3.CommandType = CommandType.Text
                cmd3.CommandText = "Update TransactionsTBL SET MCostRate = @MCostRate where MID = @MID"
                cmd3.Parameters.AddWithValue("@MCostRate", TransactionsTBLDataGridView.CurrentRow.Cells(6).Value)
                cmd3.Parameters.AddWithValue("@MID", TransactionsTBLDataGridView.CurrentRow.Cells(8).Value)
                cmd3.ExecuteNonQuery()
                con3.Close()
            End If


            ' The line total is cell 5 times the cost rate in cell 6. For example, 3 × 95 gives
            ' 285. Val turns non-numeric text into 0, and it runs for every row, whatever the
            ' voucher type.
            Me.TransactionsTBLDataGridView.CurrentRow.Cells(7).Value = Val(TransactionsTBLDataGridView.CurrentRow.Cells(5).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(6).Value)
            Me.MTotalCostTextBox.Text = Val(TransactionsTBLDataGridView.CurrentRow.Cells(5).Value) * Val(TransactionsTBLDataGridView.CurrentRow.Cells(6).Value)
            con2.ConnectionString = DTConText.Text & ";Persist Security Info=True"
            If con2.State = ConnectionState.Open Then
                con2.Close()
            End If
            con2.Open()
            cmd2 = con2.CreateCommand
            cmd2.CommandType = CommandType.Text
            cmd2.CommandText = "Update TransactionsTBL SET MTotalCost = @MTotalCost where MID = @MID"
            cmd2.Parameters.AddWithValue("@MTotalCost", TransactionsTBLDataGridView.CurrentRow.Cells(7).Value)
            cmd2.Parameters.AddWithValue("@MID", TransactionsTBLDataGridView.CurrentRow.Cells(8).Value)
            cmd2.ExecuteNonQuery()
            con2.Close()
            Me.TransactionsTBLBindingSource.MoveNext()
            z += 1
        End While
        Me.TransactionsTBLBindingSource.MoveFirst()

        Dim XTS As Integer

        ' This loop runs once per header row, just like the line loop above.
        XTS = TransactionSingleTBLDataGridView.RowCount + 1

        Me.TransactionSingleTBLBindingSource.MoveFirst()
        Dim Zz As Integer = 1
        While Zz < XTS

            ' Shows only the lines whose voucher name, type, invoice number and branch match the
            ' current header row (cells 1 to 4). An apostrophe in a value is doubled inside the quotes.
            Me.TransactionsTBLBindingSource.Filter = "MVoucherName ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(1).Value.ToString.Replace("'", "''") & "'" & "and MVoucherType ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(2).Value.ToString.Replace("'", "''") & "'" & "and MInvNo ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(3).Value & "'" & "and MBranch ='" & TransactionSingleTBLDataGridView.CurrentRow.Cells(4).Value.ToString.Replace("'", "''") & "'"
            ' If the filter matches no lines, the sum stays 0 and MSTotalCost is set to 0.
            Dim value As Decimal = 0

            For p As Integer = 0 To TransactionsTBLDataGridView.RowCount - 1
                ' This sums the MTotalCost values (cell 7) of the filtered lines. For example, 285
                ' + 40 gives 325.
                value += TransactionsTBLDataGridView.Rows(p).Cells(7).Value
            Next
            Me.TransactionSingleTBLDataGridView.CurrentRow.Cells(5).Value = value

            con.ConnectionString = DTConText.Text & ";Persist Security Info=True"
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "Update TransactionSingleTBL SET MSTotalCost = @MSTotalCost where MSID = @MSID"
            cmd.Parameters.AddWithValue("@MSTotalCost", value)
            ' Cell 6 of the header grid holds MSID, the key of the header row being updated.
            cmd.Parameters.AddWithValue("@MSID", TransactionSingleTBLDataGridView.CurrentRow.Cells(6).Value)
            cmd.ExecuteNonQuery()
            con.Close()

            Me.TransactionSingleTBLBindingSource.MoveNext()
            Zz += 1
        End While
        Me.TransactionSingleTBLBindingSource.MoveFirst()

        ' Selects the DataEntryUpd row that StatusTextBox edits. WriteValue puts "Yes" into that row
        ' (the text box is not validated while the form is hidden), and EndEdit commits it before Update.
        Me.DataEntryUpdBindingSource.Filter = "UpdName = 'TransactionUpdV2'"
        Me.StatusTextBox.Text = "Yes"
        Me.StatusTextBox.DataBindings("Text").WriteValue()
        Me.Validate()
        Me.DataEntryUpdBindingSource.EndEdit()
        ' End stops the whole application right after this save, so the order of these statements
        ' matters.
        Me.DataEntryUpdTableAdapter.Update(Me.DordaFenDBDataSet)

        End

    End Sub

    ''' <summary>
    ''' This quits without running the recalculation or saving anything.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        End
    End Sub

    Private Sub LoadDllBtn_Click(sender As Object, e As EventArgs) Handles LoadDllBtn.Click
        ' If any settings file is missing or unreadable, control jumps to L0. The connection
        ' string is then built from whatever the four boxes already hold.
        On Error GoTo L0

        Dim LocationDIR As String = My.Application.Info.DirectoryPath
        Dim path As String = LocationDIR & "\ServerID.dll"
        Dim sr As System.IO.StreamReader
        ' Only the first line of each file is read; a file with no lines gives Nothing.
        sr = My.Computer.FileSystem.OpenTextFileReader(path)
        Me.txtUserName.Text = sr.ReadLine
        sr.Close()
        Dim path5 As String = LocationDIR & "\ServerPass.dll"
        Dim sr5 As System.IO.StreamReader
        sr5 = My.Computer.FileSystem.OpenTextFileReader(path5)
        Me.txtPassword.Text = sr5.ReadLine
        sr5.Close()
        Dim path6 As String = LocationDIR & "\Company.dll"
        Dim sr6 As System.IO.StreamReader
        sr6 = My.Computer.FileSystem.OpenTextFileReader(path6)
        Me.cmbDatabases.Text = sr6.ReadLine
        sr6.Close()
        Dim path7 As String = LocationDIR & "\ServerName.dll"
        Dim sr7 As System.IO.StreamReader
        sr7 = My.Computer.FileSystem.OpenTextFileReader(path7)
        Me.cmbServers.Text = sr7.ReadLine
        sr7.Close()
L0:
        ' This is the single place the connection string is built. Every adapter and SqlConnection
        ' in the form takes it from DTConText.
        Me.DTConText.Text = "Data Source=" & cmbServers.Text & ";Initial Catalog=" & cmbDatabases.Text & ";Persist Security Info=True;User ID=" & txtUserName.Text & ";Password=" & txtPassword.Text

    End Sub
End Class
