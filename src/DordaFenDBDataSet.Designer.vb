Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTransactionSingleTBL As TransactionSingleTBLDataTable
    
    Private tableTransactionsTBL As TransactionsTBLDataTable
    
    Private tableDataEntryUpd As DataEntryUpdDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property TransactionSingleTBL() As TransactionSingleTBLDataTable
        Get
            Return Me.tableTransactionSingleTBL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property TransactionsTBL() As TransactionsTBLDataTable
        Get
            Return Me.tableTransactionsTBL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public ReadOnly Property DataEntryUpd() As DataEntryUpdDataTable
        Get
            Return Me.tableDataEntryUpd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DordaFenDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DordaFenDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTransactionSingleTBL = New TransactionSingleTBLDataTable()
        MyBase.Tables.Add(Me.tableTransactionSingleTBL)
        Me.tableTransactionsTBL = New TransactionsTBLDataTable()
        MyBase.Tables.Add(Me.tableTransactionsTBL)
        Me.tableDataEntryUpd = New DataEntryUpdDataTable()
        MyBase.Tables.Add(Me.tableDataEntryUpd)
    End Sub
    
    Partial Public Class TransactionSingleTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionSingleTBLRow)
        
        Private columnMSID As Global.System.Data.DataColumn
        
        Private columnMSVoucherName As Global.System.Data.DataColumn
        
        Private columnMSVoucherType As Global.System.Data.DataColumn
        
        Private columnMSInvNo As Global.System.Data.DataColumn
        
        Private columnMSParyt As Global.System.Data.DataColumn
        
        Private columnMSTaxNo As Global.System.Data.DataColumn
        
        Private columnMSReference As Global.System.Data.DataColumn
        
        Private columnMSDate As Global.System.Data.DataColumn
        
        Private columnMSTime As Global.System.Data.DataColumn
        
        Private columnMSPriceList As Global.System.Data.DataColumn
        
        Private columnMSEmployee As Global.System.Data.DataColumn
        
        Private columnMSUser As Global.System.Data.DataColumn
        
        Private columnMSBranch As Global.System.Data.DataColumn
        
        Private columnMSTotalQty As Global.System.Data.DataColumn
        
        Private columnMSSgstTotal As Global.System.Data.DataColumn
        
        Private columnMSCgstTotal As Global.System.Data.DataColumn
        
        Private columnMSIgstTotal As Global.System.Data.DataColumn
        
        Private columnMSCessTotal As Global.System.Data.DataColumn
        
        Private columnMSGrandTotal As Global.System.Data.DataColumn
        
        Private columnMSDiscountTotal As Global.System.Data.DataColumn
        
        Private columnMSTaxableAmtTotal As Global.System.Data.DataColumn
        
        Private columnMSTaxTotal As Global.System.Data.DataColumn
        
        Private columnMSNetTotal As Global.System.Data.DataColumn
        
        Private columnMSProfitTotal As Global.System.Data.DataColumn
        
        Private columnMSModeOfPayment As Global.System.Data.DataColumn
        
        Private columnMSMOPCashAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPCashAmt As Global.System.Data.DataColumn
        
        Private columnMSMOPBankAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPBankAmt As Global.System.Data.DataColumn
        
        Private columnMSMOPCreditAccount As Global.System.Data.DataColumn
        
        Private columnMSMOPCreditAmt As Global.System.Data.DataColumn
        
        Private columnMSExtraAccounts As Global.System.Data.DataColumn
        
        Private columnMSExtraAccDetails As Global.System.Data.DataColumn
        
        Private columnMSNarration As Global.System.Data.DataColumn
        
        Private columnMSImportingStatus As Global.System.Data.DataColumn
        
        Private columnMSAmtInwords As Global.System.Data.DataColumn
        
        Private columnMSCollectedAmt As Global.System.Data.DataColumn
        
        Private columnMSBalanceAmt As Global.System.Data.DataColumn
        
        Private columnMSExtraAccAmt As Global.System.Data.DataColumn
        
        Private columnMSNetMinExtraAcc As Global.System.Data.DataColumn
        
        Private columnMSDestinationBranch As Global.System.Data.DataColumn
        
        Private columnMSTransactionBranch As Global.System.Data.DataColumn
        
        Private columnMSProcessStatus As Global.System.Data.DataColumn
        
        Private columnMSStkLocation As Global.System.Data.DataColumn
        
        Private columnMSStkDestLocation As Global.System.Data.DataColumn
        
        Private columnMSRoud As Global.System.Data.DataColumn
        
        Private columnMSRoudSymbol As Global.System.Data.DataColumn
        
        Private columnMSProjectRef As Global.System.Data.DataColumn
        
        Private columnMSArea As Global.System.Data.DataColumn
        
        Private columnMSTotalCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TransactionSingleTBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSParytColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSParyt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSTotalQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTotalQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSSgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSSgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSCgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSIgstTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSIgstTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSCessTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCessTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSTaxableAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxableAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSProfitTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSProfitTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSModeOfPaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSModeOfPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPCashAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPCashAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCashAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPBankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPBankAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPBankAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPCreditAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCreditAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSMOPCreditAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSMOPCreditAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSExtraAccountsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSExtraAccounts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSExtraAccDetailsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSExtraAccDetails
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSNarrationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSNarration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSImportingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSImportingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSAmtInwordsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSAmtInwords
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSCollectedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSCollectedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSBalanceAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSBalanceAmt
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionSingleTBLRowChanging As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionSingleTBLRowChanged As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionSingleTBLRowDeleting As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionSingleTBLRowDeleted As TransactionSingleTBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMSID = New Global.System.Data.DataColumn("MSID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSID)
            Me.columnMSVoucherName = New Global.System.Data.DataColumn("MSVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSVoucherName)
            Me.columnMSVoucherType = New Global.System.Data.DataColumn("MSVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSVoucherType)
            Me.columnMSInvNo = New Global.System.Data.DataColumn("MSInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSInvNo)
            Me.columnMSParyt = New Global.System.Data.DataColumn("MSParyt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSParyt)
            Me.columnMSTaxNo = New Global.System.Data.DataColumn("MSTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxNo)
            Me.columnMSReference = New Global.System.Data.DataColumn("MSReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSReference)
            Me.columnMSDate = New Global.System.Data.DataColumn("MSDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDate)
            Me.columnMSTime = New Global.System.Data.DataColumn("MSTime", GetType(System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTime)
            Me.columnMSPriceList = New Global.System.Data.DataColumn("MSPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSPriceList)
            Me.columnMSEmployee = New Global.System.Data.DataColumn("MSEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSEmployee)
            Me.columnMSUser = New Global.System.Data.DataColumn("MSUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSUser)
            Me.columnMSBranch = New Global.System.Data.DataColumn("MSBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSBranch)
            Me.columnMSTotalQty = New Global.System.Data.DataColumn("MSTotalQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalQty)
            Me.columnMSSgstTotal = New Global.System.Data.DataColumn("MSSgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSSgstTotal)
            Me.columnMSCgstTotal = New Global.System.Data.DataColumn("MSCgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCgstTotal)
            Me.columnMSIgstTotal = New Global.System.Data.DataColumn("MSIgstTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSIgstTotal)
            Me.columnMSCessTotal = New Global.System.Data.DataColumn("MSCessTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCessTotal)
            Me.columnMSGrandTotal = New Global.System.Data.DataColumn("MSGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGrandTotal)
            Me.columnMSDiscountTotal = New Global.System.Data.DataColumn("MSDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDiscountTotal)
            Me.columnMSTaxableAmtTotal = New Global.System.Data.DataColumn("MSTaxableAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxableAmtTotal)
            Me.columnMSTaxTotal = New Global.System.Data.DataColumn("MSTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTaxTotal)
            Me.columnMSNetTotal = New Global.System.Data.DataColumn("MSNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetTotal)
            Me.columnMSProfitTotal = New Global.System.Data.DataColumn("MSProfitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProfitTotal)
            Me.columnMSModeOfPayment = New Global.System.Data.DataColumn("MSModeOfPayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSModeOfPayment)
            Me.columnMSMOPCashAccount = New Global.System.Data.DataColumn("MSMOPCashAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAccount)
            Me.columnMSMOPCashAmt = New Global.System.Data.DataColumn("MSMOPCashAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCashAmt)
            Me.columnMSMOPBankAccount = New Global.System.Data.DataColumn("MSMOPBankAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAccount)
            Me.columnMSMOPBankAmt = New Global.System.Data.DataColumn("MSMOPBankAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPBankAmt)
            Me.columnMSMOPCreditAccount = New Global.System.Data.DataColumn("MSMOPCreditAccount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAccount)
            Me.columnMSMOPCreditAmt = New Global.System.Data.DataColumn("MSMOPCreditAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSMOPCreditAmt)
            Me.columnMSExtraAccounts = New Global.System.Data.DataColumn("MSExtraAccounts", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccounts)
            Me.columnMSExtraAccDetails = New Global.System.Data.DataColumn("MSExtraAccDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccDetails)
            Me.columnMSNarration = New Global.System.Data.DataColumn("MSNarration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNarration)
            Me.columnMSImportingStatus = New Global.System.Data.DataColumn("MSImportingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSImportingStatus)
            Me.columnMSAmtInwords = New Global.System.Data.DataColumn("MSAmtInwords", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSAmtInwords)
            Me.columnMSCollectedAmt = New Global.System.Data.DataColumn("MSCollectedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSCollectedAmt)
            Me.columnMSBalanceAmt = New Global.System.Data.DataColumn("MSBalanceAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSBalanceAmt)
            Me.columnMSExtraAccAmt = New Global.System.Data.DataColumn("MSExtraAccAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSExtraAccAmt)
            Me.columnMSNetMinExtraAcc = New Global.System.Data.DataColumn("MSNetMinExtraAcc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSNetMinExtraAcc)
            Me.columnMSDestinationBranch = New Global.System.Data.DataColumn("MSDestinationBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSDestinationBranch)
            Me.columnMSTransactionBranch = New Global.System.Data.DataColumn("MSTransactionBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTransactionBranch)
            Me.columnMSProcessStatus = New Global.System.Data.DataColumn("MSProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProcessStatus)
            Me.columnMSStkLocation = New Global.System.Data.DataColumn("MSStkLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSStkLocation)
            Me.columnMSStkDestLocation = New Global.System.Data.DataColumn("MSStkDestLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSStkDestLocation)
            Me.columnMSRoud = New Global.System.Data.DataColumn("MSRoud", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRoud)
            Me.columnMSRoudSymbol = New Global.System.Data.DataColumn("MSRoudSymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSRoudSymbol)
            Me.columnMSProjectRef = New Global.System.Data.DataColumn("MSProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSProjectRef)
            Me.columnMSArea = New Global.System.Data.DataColumn("MSArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSArea)
            Me.columnMSTotalCost = New Global.System.Data.DataColumn("MSTotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSTotalCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMSID}, true))
            Me.columnMSID.AutoIncrement = true
            Me.columnMSID.AutoIncrementSeed = -1
            Me.columnMSID.AutoIncrementStep = -1
            Me.columnMSID.AllowDBNull = false
            Me.columnMSID.ReadOnly = true
            Me.columnMSID.Unique = true
            Me.columnMSVoucherName.MaxLength = 50
            Me.columnMSVoucherType.MaxLength = 50
            Me.columnMSParyt.MaxLength = 250
            Me.columnMSTaxNo.MaxLength = 50
            Me.columnMSReference.MaxLength = 2147483647
            Me.columnMSPriceList.MaxLength = 50
            Me.columnMSEmployee.MaxLength = 50
            Me.columnMSUser.MaxLength = 50
            Me.columnMSBranch.MaxLength = 50
            Me.columnMSModeOfPayment.MaxLength = 50
            Me.columnMSMOPCashAccount.MaxLength = 250
            Me.columnMSMOPBankAccount.MaxLength = 250
            Me.columnMSMOPCreditAccount.MaxLength = 250
            Me.columnMSExtraAccDetails.MaxLength = 2147483647
            Me.columnMSNarration.MaxLength = 2147483647
            Me.columnMSImportingStatus.MaxLength = 50
            Me.columnMSAmtInwords.MaxLength = 2147483647
            Me.columnMSDestinationBranch.MaxLength = 50
            Me.columnMSTransactionBranch.MaxLength = 50
            Me.columnMSProcessStatus.MaxLength = 50
            Me.columnMSStkLocation.MaxLength = 150
            Me.columnMSStkDestLocation.MaxLength = 150
            Me.columnMSRoudSymbol.MaxLength = 50
            Me.columnMSProjectRef.MaxLength = 100
            Me.columnMSArea.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTransactionSingleTBLRow() As TransactionSingleTBLRow
            Return CType(Me.NewRow,TransactionSingleTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactionSingleTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransactionSingleTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TransactionSingleTBLRowChanged(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TransactionSingleTBLRowChanging(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TransactionSingleTBLRowDeleted(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TransactionSingleTBLRowDeleting(Me, New TransactionSingleTBLRowChangeEvent(CType(e.Row,TransactionSingleTBLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveTransactionSingleTBLRow(ByVal row As TransactionSingleTBLRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DordaFenDBDataSet = New DordaFenDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TransactionSingleTBLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TransactionsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionsTBLRow)
        
        Private columnMID As Global.System.Data.DataColumn
        
        Private columnMVoucherName As Global.System.Data.DataColumn
        
        Private columnMVoucherType As Global.System.Data.DataColumn
        
        Private columnMInvNo As Global.System.Data.DataColumn
        
        Private columnMParty As Global.System.Data.DataColumn
        
        Private columnMTaxNo As Global.System.Data.DataColumn
        
        Private columnMReference As Global.System.Data.DataColumn
        
        Private columnMDate As Global.System.Data.DataColumn
        
        Private columnMTime As Global.System.Data.DataColumn
        
        Private columnMPriceList As Global.System.Data.DataColumn
        
        Private columnMEmployee As Global.System.Data.DataColumn
        
        Private columnMMop As Global.System.Data.DataColumn
        
        Private columnMUser As Global.System.Data.DataColumn
        
        Private columnMBranch As Global.System.Data.DataColumn
        
        Private columnMSlNo As Global.System.Data.DataColumn
        
        Private columnMItemName As Global.System.Data.DataColumn
        
        Private columnMItemNameOthLang As Global.System.Data.DataColumn
        
        Private columnMItemCode As Global.System.Data.DataColumn
        
        Private columnMBarcode As Global.System.Data.DataColumn
        
        Private columnMModeOfItem As Global.System.Data.DataColumn
        
        Private columnMUnit As Global.System.Data.DataColumn
        
        Private columnMCategory As Global.System.Data.DataColumn
        
        Private columnMManufacturer As Global.System.Data.DataColumn
        
        Private columnMRack As Global.System.Data.DataColumn
        
        Private columnMBatchCode As Global.System.Data.DataColumn
        
        Private columnMBatchPackingDt As Global.System.Data.DataColumn
        
        Private columnMBatchExpiry As Global.System.Data.DataColumn
        
        Private columnMTaxClass As Global.System.Data.DataColumn
        
        Private columnMTaxPer As Global.System.Data.DataColumn
        
        Private columnMQty As Global.System.Data.DataColumn
        
        Private columnMQtyIN As Global.System.Data.DataColumn
        
        Private columnMQtyOUT As Global.System.Data.DataColumn
        
        Private columnMRate As Global.System.Data.DataColumn
        
        Private columnMDiscountPercPerItem As Global.System.Data.DataColumn
        
        Private columnMDiscAmtPerItem As Global.System.Data.DataColumn
        
        Private columnMTaxableRatePerItem As Global.System.Data.DataColumn
        
        Private columnMTaxRatePerItem As Global.System.Data.DataColumn
        
        Private columnMTaxableRateWithTax As Global.System.Data.DataColumn
        
        Private columnMSgstPer As Global.System.Data.DataColumn
        
        Private columnMSgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMCgstPer As Global.System.Data.DataColumn
        
        Private columnMCgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMIGstPer As Global.System.Data.DataColumn
        
        Private columnMIgstAmtTotal As Global.System.Data.DataColumn
        
        Private columnMCessPer As Global.System.Data.DataColumn
        
        Private columnMCessAmtTotal As Global.System.Data.DataColumn
        
        Private columnMGrandTotal As Global.System.Data.DataColumn
        
        Private columnMDiscountTotal As Global.System.Data.DataColumn
        
        Private columnMTaxableTotal As Global.System.Data.DataColumn
        
        Private columnMTaxTotal As Global.System.Data.DataColumn
        
        Private columnMNetTotal As Global.System.Data.DataColumn
        
        Private columnMCostRate As Global.System.Data.DataColumn
        
        Private columnMSalesRate As Global.System.Data.DataColumn
        
        Private columnMWholeSaleRate As Global.System.Data.DataColumn
        
        Private columnMMrpRate As Global.System.Data.DataColumn
        
        Private columnMProfitPerQty As Global.System.Data.DataColumn
        
        Private columnMProfitTotal As Global.System.Data.DataColumn
        
        Private columnMLineDescription As Global.System.Data.DataColumn
        
        Private columnMProcessingStatus As Global.System.Data.DataColumn
        
        Private columnMBatchStatus As Global.System.Data.DataColumn
        
        Private columnMUnitConvStatus As Global.System.Data.DataColumn
        
        Private columnMQtyCombalance As Global.System.Data.DataColumn
        
        Private columnMDestinationBranch As Global.System.Data.DataColumn
        
        Private columnMTransactionBranch As Global.System.Data.DataColumn
        
        Private columnMProcessStatus As Global.System.Data.DataColumn
        
        Private columnMItemDescription As Global.System.Data.DataColumn
        
        Private columnMImportingReference As Global.System.Data.DataColumn
        
        Private columnMPartyItemReference As Global.System.Data.DataColumn
        
        Private columnMWarranty As Global.System.Data.DataColumn
        
        Private columnMCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnMCustomize1 As Global.System.Data.DataColumn
        
        Private columnMCustomize2 As Global.System.Data.DataColumn
        
        Private columnMCustomize3 As Global.System.Data.DataColumn
        
        Private columnMImportVoucher As Global.System.Data.DataColumn
        
        Private columnMImportVoucherNo As Global.System.Data.DataColumn
        
        Private columnMImportVoucherReference As Global.System.Data.DataColumn
        
        Private columnMImportVoucherDate As Global.System.Data.DataColumn
        
        Private columnMStkLocation As Global.System.Data.DataColumn
        
        Private columnMTransferVerify As Global.System.Data.DataColumn
        
        Private columnMProjectRef As Global.System.Data.DataColumn
        
        Private columnMArea As Global.System.Data.DataColumn
        
        Private columnMTotalCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TransactionsTBL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MVoucherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVoucherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MVoucherTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMVoucherType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MPartyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMParty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MPriceListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMPriceList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MMopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MBranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBranch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSlNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSlNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MModeOfItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMModeOfItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MManufacturerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMManufacturer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MRackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MBatchCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MBatchPackingDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchPackingDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MBatchExpiryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMBatchExpiry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxClassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxClass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MQtyINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQtyIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MQtyOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMQtyOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MDiscountPercPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscountPercPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MDiscAmtPerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscAmtPerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxableRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxRatePerItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxRatePerItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxableRateWithTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableRateWithTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSgstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSgstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCgstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCgstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MIGstPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIGstPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MIgstAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMIgstAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCessPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCessPer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCessAmtTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCessAmtTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MGrandTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMGrandTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MDiscountTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDiscountTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxableTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxableTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MTaxTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMTaxTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MNetTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMNetTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MCostRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMCostRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MSalesRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSalesRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MWholeSaleRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMWholeSaleRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MMrpRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMrpRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MProfitPerQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMProfitPerQty
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionsTBLRowChanging As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionsTBLRowChanged As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionsTBLRowDeleting As TransactionsTBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TransactionsTBLRowDeleted As TransactionsTBLRowChangeEventHandler
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub TransactionSingleTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionSingleTBLRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub TransactionsTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As TransactionsTBLRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class DataEntryUpdDataTable
        Inherits Global.System.Data.TypedTableBase(Of DataEntryUpdRow)
        
        Private columnUpdName As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataEntryUpd"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnUpdName = New Global.System.Data.DataColumn("UpdName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdName)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUpdName}, true))
            Me.columnUpdName.AllowDBNull = false
            Me.columnUpdName.Unique = true
            Me.columnUpdName.MaxLength = 50
            Me.columnStatus.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataEntryUpdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataEntryUpdRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DataEntryUpdRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class TransactionSingleTBLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TransactionSingleTBLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As TransactionSingleTBLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Class TransactionsTBLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TransactionsTBLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As TransactionsTBLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
    End Class
    
End Class
