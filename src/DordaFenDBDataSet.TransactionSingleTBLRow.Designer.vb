Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionSingleTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionSingleTBL As TransactionSingleTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionSingleTBL = CType(Me.Table,TransactionSingleTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSVoucherType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSVoucherTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSVoucherType' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSVoucherTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSInvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSInvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSInvNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSInvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSParyt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSParytColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSParyt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSParytColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxNo' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSReference() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSReferenceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSReference' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSReferenceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDate' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTime() As System.TimeSpan
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTimeColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTime' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSPriceList() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSPriceListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSPriceList' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSPriceListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSEmployee() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSEmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSEmployee' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSEmployeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSUser' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBranch' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTotalQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTotalQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTotalQty' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTotalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSSgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSSgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSSgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSSgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSCgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSIgstTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSIgstTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSIgstTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSIgstTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSCessTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCessTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCessTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCessTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSGrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSGrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGrandTotal' in table 'TransactionSingleTBL' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSDiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSDiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSDiscountTotal' in table 'TransactionSingleTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTaxableAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxableAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxableAmtTotal' in table 'TransactionSingleTBL' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxableAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSTaxTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSNetTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNetTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNetTotal' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSProfitTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSProfitTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSProfitTotal' in table 'TransactionSingleTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSProfitTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSModeOfPayment() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSModeOfPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSModeOfPayment' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSModeOfPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPCashAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCashAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAccount' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCashAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPCashAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCashAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCashAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCashAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPBankAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPBankAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAccount' in table 'TransactionSingleTBL' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPBankAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPBankAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPBankAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPBankAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPBankAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPCreditAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCreditAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAccount' in table 'TransactionSingleTBL' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCreditAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSMOPCreditAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSMOPCreditAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSMOPCreditAmt' in table 'TransactionSingleTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSMOPCreditAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSExtraAccounts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSExtraAccountsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccounts' in table 'TransactionSingleTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSExtraAccountsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSExtraAccDetails() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSExtraAccDetailsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSExtraAccDetails' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSExtraAccDetailsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSNarration() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSNarrationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSNarration' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSNarrationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSImportingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSImportingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSImportingStatus' in table 'TransactionSingleTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSImportingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSAmtInwords() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSAmtInwordsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSAmtInwords' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSAmtInwordsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSCollectedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSCollectedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSCollectedAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSCollectedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSBalanceAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionSingleTBL.MSBalanceAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSBalanceAmt' in table 'TransactionSingleTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionSingleTBL.MSBalanceAmtColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
