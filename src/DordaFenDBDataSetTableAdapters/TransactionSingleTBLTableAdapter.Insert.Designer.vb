Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionSingleTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal MSVoucherName As String, ByVal MSVoucherType As String, ByVal MSInvNo As Global.System.Nullable(Of Integer), ByVal MSParyt As String, ByVal MSTaxNo As String, ByVal MSReference As String, ByVal MSDate As Global.System.Nullable(Of Date), ByVal MSTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal MSPriceList As String, ByVal MSEmployee As String, ByVal MSUser As String, ByVal MSBranch As String, ByVal MSTotalQty As Global.System.Nullable(Of Decimal), ByVal MSSgstTotal As Global.System.Nullable(Of Decimal), ByVal MSCgstTotal As Global.System.Nullable(Of Decimal), ByVal MSIgstTotal As Global.System.Nullable(Of Decimal), ByVal MSCessTotal As Global.System.Nullable(Of Decimal), ByVal MSGrandTotal As Global.System.Nullable(Of Decimal), ByVal MSDiscountTotal As Global.System.Nullable(Of Decimal), ByVal MSTaxableAmtTotal As Global.System.Nullable(Of Decimal), ByVal MSTaxTotal As Global.System.Nullable(Of Decimal), ByVal MSNetTotal As Global.System.Nullable(Of Decimal), ByVal MSProfitTotal As Global.System.Nullable(Of Decimal), ByVal MSModeOfPayment As String, ByVal MSMOPCashAccount As String, ByVal MSMOPCashAmt As Global.System.Nullable(Of Decimal), ByVal MSMOPBankAccount As String, ByVal MSMOPBankAmt As Global.System.Nullable(Of Decimal), ByVal MSMOPCreditAccount As String, ByVal MSMOPCreditAmt As Global.System.Nullable(Of Decimal), ByVal MSExtraAccounts As Global.System.Nullable(Of Decimal), ByVal MSExtraAccDetails As String, ByVal MSNarration As String, ByVal MSImportingStatus As String, ByVal MSAmtInwords As String, ByVal MSCollectedAmt As Global.System.Nullable(Of Decimal), ByVal MSBalanceAmt As Global.System.Nullable(Of Decimal), ByVal MSExtraAccAmt As Global.System.Nullable(Of Decimal), ByVal MSNetMinExtraAcc As Global.System.Nullable(Of Decimal), ByVal MSDestinationBranch As String, ByVal MSTransactionBranch As String, ByVal MSProcessStatus As String, ByVal MSStkLocation As String, ByVal MSStkDestLocation As String, ByVal MSRoud As Global.System.Nullable(Of Decimal), ByVal MSRoudSymbol As String, ByVal MSProjectRef As String, ByVal MSArea As String, ByVal MSTotalCost As Global.System.Nullable(Of Decimal)) As Integer
            If (MSVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(MSVoucherName,String)
            End If
            If (MSVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MSVoucherType,String)
            End If
            If (Not (MSInvNo) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MSInvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MSParyt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MSParyt,String)
            End If
            If (MSTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MSTaxNo,String)
            End If
            If (MSReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MSReference,String)
            End If
            If (Not (MSDate) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MSDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Not (MSTime) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MSTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MSPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MSPriceList,String)
            End If
            If (MSEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MSEmployee,String)
            End If
            If (MSUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MSUser,String)
            End If
            If (MSBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MSBranch,String)
            End If
            If (Not (MSTotalQty) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MSTotalQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Not (MSSgstTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MSSgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Not (MSCgstTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MSCgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Not (MSIgstTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MSIgstTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Not (MSCessTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MSCessTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Not (MSGrandTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MSGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Not (MSDiscountTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MSDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Not (MSTaxableAmtTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MSTaxableAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Not (MSTaxTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MSTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Not (MSNetTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MSNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Not (MSProfitTotal) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MSProfitTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MSModeOfPayment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MSModeOfPayment,String)
            End If
            If (MSMOPCashAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MSMOPCashAccount,String)
            End If
            If (Not (MSMOPCashAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MSMOPCashAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MSMOPBankAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MSMOPBankAccount,String)
            End If
            If (Not (MSMOPBankAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MSMOPBankAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MSMOPCreditAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MSMOPCreditAccount,String)
            End If
            If (Not (MSMOPCreditAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MSMOPCreditAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Not (MSExtraAccounts) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MSExtraAccounts.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccDetails Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MSExtraAccDetails,String)
            End If
            If (MSNarration Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MSNarration,String)
            End If
            If (MSImportingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MSImportingStatus,String)
            End If
            If (MSAmtInwords Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MSAmtInwords,String)
            End If
            If (Not (MSCollectedAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(MSCollectedAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Not (MSBalanceAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MSBalanceAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Not (MSExtraAccAmt) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSExtraAccAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Not (MSNetMinExtraAcc) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSNetMinExtraAcc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MSDestinationBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MSDestinationBranch,String)
            End If
            If (MSTransactionBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MSTransactionBranch,String)
            End If
            If (MSProcessStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MSProcessStatus,String)
            End If
            If (MSStkLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MSStkLocation,String)
            End If
            If (MSStkDestLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MSStkDestLocation,String)
            End If
            If (Not (MSRoud) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MSRoud.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MSRoudSymbol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MSRoudSymbol,String)
            End If
            If (MSProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MSProjectRef,String)
            End If
            If (MSArea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MSArea,String)
            End If
            If (Not (MSTotalCost) Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MSTotalCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
