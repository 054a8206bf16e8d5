Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TransactionsTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableTransactionsTBL As TransactionsTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTransactionsTBL = CType(Me.Table,TransactionsTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MModeOfItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MModeOfItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MModeOfItem' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MModeOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MUnit' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MUnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCategory() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCategory' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MManufacturer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MManufacturerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MManufacturer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MManufacturerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MRack() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRack' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MBatchCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchCode' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MBatchPackingDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchPackingDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchPackingDt' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchPackingDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MBatchExpiry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MBatchExpiryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBatchExpiry' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MBatchExpiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxClass' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MQty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MQtyIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MQtyINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MQtyIN' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MQtyINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MQtyOUT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MQtyOUTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MQtyOUT' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MQtyOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MDiscountPercPerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MDiscountPercPerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscountPercPerItem' in table 'TransactionsTBL' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MDiscountPercPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MDiscAmtPerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MDiscAmtPerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscAmtPerItem' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MDiscAmtPerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxableRatePerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxableRatePerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableRatePerItem' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxableRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxRatePerItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxRatePerItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxRatePerItem' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxRatePerItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxableRateWithTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxableRateWithTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableRateWithTax' in table 'TransactionsTBL' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxableRateWithTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSgstPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSgstPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSgstPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSgstPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSgstAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSgstAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSgstAmtTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSgstAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCgstPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCgstPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCgstPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCgstPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCgstAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCgstAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCgstAmtTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCgstAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MIGstPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MIGstPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIGstPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MIGstPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MIgstAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MIgstAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MIgstAmtTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MIgstAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCessPer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCessPerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCessPer' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCessPerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCessAmtTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCessAmtTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCessAmtTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCessAmtTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MGrandTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MGrandTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MGrandTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MGrandTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MDiscountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MDiscountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDiscountTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MDiscountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxableTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxableTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxableTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxableTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MTaxTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MTaxTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MTaxTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MTaxTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MNetTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MNetTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MNetTotal' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MNetTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MCostRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MCostRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MCostRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MCostRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MSalesRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MSalesRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSalesRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MSalesRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MWholeSaleRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MWholeSaleRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MWholeSaleRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MWholeSaleRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MMrpRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MMrpRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMrpRate' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MMrpRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MProfitPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTransactionsTBL.MProfitPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProfitPerQty' in table 'TransactionsTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransactionsTBL.MProfitPerQtyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
