Option Strict Off
Option Explicit On

Namespace DordaFenDBDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class TransactionSingleTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReferenc"& _
                "e, MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgst"& _
                "Total, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MST"& _
                "axableAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCas"& _
                "hAccount, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMO"& _
                "PCreditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportingStatus, "& _
                "MSAmtInwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSD"& _
                "estinationBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MSStkDest"& _
                "Location, MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost FROM dbo.Trans"& _
                "actionSingleTBL"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DordaFenDBDataSet.TransactionSingleTBLDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TransactionSingleTBL"
            tableMapping.ColumnMappings.Add("MSID", "MSID")
            tableMapping.ColumnMappings.Add("MSVoucherName", "MSVoucherName")
            tableMapping.ColumnMappings.Add("MSVoucherType", "MSVoucherType")
            tableMapping.ColumnMappings.Add("MSInvNo", "MSInvNo")
            tableMapping.ColumnMappings.Add("MSParyt", "MSParyt")
            tableMapping.ColumnMappings.Add("MSTaxNo", "MSTaxNo")
            tableMapping.ColumnMappings.Add("MSReference", "MSReference")
            tableMapping.ColumnMappings.Add("MSDate", "MSDate")
            tableMapping.ColumnMappings.Add("MSTime", "MSTime")
            tableMapping.ColumnMappings.Add("MSPriceList", "MSPriceList")
            tableMapping.ColumnMappings.Add("MSEmployee", "MSEmployee")
            tableMapping.ColumnMappings.Add("MSUser", "MSUser")
            tableMapping.ColumnMappings.Add("MSBranch", "MSBranch")
            tableMapping.ColumnMappings.Add("MSTotalQty", "MSTotalQty")
            tableMapping.ColumnMappings.Add("MSSgstTotal", "MSSgstTotal")
            tableMapping.ColumnMappings.Add("MSCgstTotal", "MSCgstTotal")
            tableMapping.ColumnMappings.Add("MSIgstTotal", "MSIgstTotal")
            tableMapping.ColumnMappings.Add("MSCessTotal", "MSCessTotal")
            tableMapping.ColumnMappings.Add("MSGrandTotal", "MSGrandTotal")
            tableMapping.ColumnMappings.Add("MSDiscountTotal", "MSDiscountTotal")
            tableMapping.ColumnMappings.Add("MSTaxableAmtTotal", "MSTaxableAmtTotal")
            tableMapping.ColumnMappings.Add("MSTaxTotal", "MSTaxTotal")
            tableMapping.ColumnMappings.Add("MSNetTotal", "MSNetTotal")
            tableMapping.ColumnMappings.Add("MSProfitTotal", "MSProfitTotal")
            tableMapping.ColumnMappings.Add("MSModeOfPayment", "MSModeOfPayment")
            tableMapping.ColumnMappings.Add("MSMOPCashAccount", "MSMOPCashAccount")
            tableMapping.ColumnMappings.Add("MSMOPCashAmt", "MSMOPCashAmt")
            tableMapping.ColumnMappings.Add("MSMOPBankAccount", "MSMOPBankAccount")
            tableMapping.ColumnMappings.Add("MSMOPBankAmt", "MSMOPBankAmt")
            tableMapping.ColumnMappings.Add("MSMOPCreditAccount", "MSMOPCreditAccount")
            tableMapping.ColumnMappings.Add("MSMOPCreditAmt", "MSMOPCreditAmt")
            tableMapping.ColumnMappings.Add("MSExtraAccounts", "MSExtraAccounts")
            tableMapping.ColumnMappings.Add("MSExtraAccDetails", "MSExtraAccDetails")
            tableMapping.ColumnMappings.Add("MSNarration", "MSNarration")
            tableMapping.ColumnMappings.Add("MSImportingStatus", "MSImportingStatus")
            tableMapping.ColumnMappings.Add("MSAmtInwords", "MSAmtInwords")
            tableMapping.ColumnMappings.Add("MSCollectedAmt", "MSCollectedAmt")
            tableMapping.ColumnMappings.Add("MSBalanceAmt", "MSBalanceAmt")
            tableMapping.ColumnMappings.Add("MSExtraAccAmt", "MSExtraAccAmt")
            tableMapping.ColumnMappings.Add("MSNetMinExtraAcc", "MSNetMinExtraAcc")
            tableMapping.ColumnMappings.Add("MSDestinationBranch", "MSDestinationBranch")
            tableMapping.ColumnMappings.Add("MSTransactionBranch", "MSTransactionBranch")
            tableMapping.ColumnMappings.Add("MSProcessStatus", "MSProcessStatus")
            tableMapping.ColumnMappings.Add("MSStkLocation", "MSStkLocation")
            tableMapping.ColumnMappings.Add("MSStkDestLocation", "MSStkDestLocation")
            tableMapping.ColumnMappings.Add("MSRoud", "MSRoud")
            tableMapping.ColumnMappings.Add("MSRoudSymbol", "MSRoudSymbol")
            tableMapping.ColumnMappings.Add("MSProjectRef", "MSProjectRef")
            tableMapping.ColumnMappings.Add("MSArea", "MSArea")
            tableMapping.ColumnMappings.Add("MSTotalCost", "MSTotalCost")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [TransactionSingleTBL] WHERE (([MSID] = @Original_MSID) AND ((@IsNu"& _
                "ll_MSVoucherName = 1 AND [MSVoucherName] IS NULL) OR ([MSVoucherName] = @Origina"& _
                "l_MSVoucherName)) AND ((@IsNull_MSVoucherType = 1 AND [MSVoucherType] IS NULL) "& _
                "OR ([MSVoucherType] = @Original_MSVoucherType)) AND ((@IsNull_MSInvNo = 1 AND [M"& _
                "SInvNo] IS NULL) OR ([MSInvNo] = @Original_MSInvNo)) AND ((@IsNull_MSParyt = 1 A"& _
                "ND [MSParyt] IS NULL) OR ([MSParyt] = @Original_MSParyt)) AND ((@IsNull_MSTaxNo "& _
                "= 1 AND [MSTaxNo] IS NULL) OR ([MSTaxNo] = @Original_MSTaxNo)) AND ((@IsNull_MSD"& _
                "ate = 1 AND [MSDate] IS NULL) OR ([MSDate] = @Original_MSDate)) AND ((@IsNull_MST"& _
                "ime = 1 AND [MSTime] IS NULL) OR ([MSTime] = @Original_MSTime)) AND ((@IsNull_MS"& _
                "PriceList = 1 AND [MSPriceList] IS NULL) OR ([MSPriceList] = @Original_MSPriceLi"& _
                "st)) AND ((@IsNull_MSEmployee = 1 AND [MSEmployee] IS NULL) OR ([MSEmployee] = @"& _
                "Original_MSEmployee)) AND ((@IsNull_MSUser = 1 AND [MSUser] IS NULL) OR ([MSUser"& _
                "] = @Original_MSUser)) AND ((@IsNull_MSBranch = 1 AND [MSBranch] IS NULL) OR ([M"& _
                "SBranch] = @Original_MSBranch)) AND ((@IsNull_MSTotalQty = 1 AND [MSTotalQty] IS"& _
                " NULL) OR ([MSTotalQty] = @Original_MSTotalQty)) AND ((@IsNull_MSSgstTotal = 1 A"& _
                "ND [MSSgstTotal] IS NULL) OR ([MSSgstTotal] = @Original_MSSgstTotal)) AND ((@IsN"& _
                "ull_MSCgstTotal = 1 AND [MSCgstTotal] IS NULL) OR ([MSCgstTotal] = @Original_MSC"& _
                "gstTotal)) AND ((@IsNull_MSIgstTotal = 1 AND [MSIgstTotal] IS NULL) OR ([MSIgstT"& _
                "otal] = @Original_MSIgstTotal)) AND ((@IsNull_MSCessTotal = 1 AND [MSCessTotal] "& _
                "IS NULL) OR ([MSCessTotal] = @Original_MSCessTotal)) AND ((@IsNull_MSGrandTotal "& _
                "= 1 AND [MSGrandTotal] IS NULL) OR ([MSGrandTotal] = @Original_MSGrandTotal)) AN"& _
                "D ((@IsNull_MSDiscountTotal = 1 AND [MSDiscountTotal] IS NULL) OR ([MSDiscountTo"& _
                "tal] = @Original_MSDiscountTotal)) AND ((@IsNull_MSTaxableAmtTotal = 1 AND [MSTa"& _
                "xableAmtTotal] IS NULL) OR ([MSTaxableAmtTotal] = @Original_MSTaxableAmtTotal)) "& _
                "AND ((@IsNull_MSTaxTotal = 1 AND [MSTaxTotal] IS NULL) OR ([MSTaxTotal] = @Origi"& _
                "nal_MSTaxTotal)) AND ((@IsNull_MSNetTotal = 1 AND [MSNetTotal] IS NULL) OR ([MSNe"& _
                "tTotal] = @Original_MSNetTotal)) AND ((@IsNull_MSProfitTotal = 1 AND [MSProfitTo"& _
                "tal] IS NULL) OR ([MSProfitTotal] = @Original_MSProfitTotal)) AND ((@IsNull_MSMo"& _
                "deOfPayment = 1 AND [MSModeOfPayment] IS NULL) OR ([MSModeOfPayment] = @Original"& _
                "_MSModeOfPayment)) AND ((@IsNull_MSMOPCashAccount = 1 AND [MSMOPCashAccount] IS "& _
                "NULL) OR ([MSMOPCashAccount] = @Original_MSMOPCashAccount)) AND ((@IsNull_MSMOPC"& _
                "ashAmt = 1 AND [MSMOPCashAmt] IS NULL) OR ([MSMOPCashAmt] = @Original_MSMOPCashA"& _
                "mt)) AND ((@IsNull_MSMOPBankAccount = 1 AND [MSMOPBankAccount] IS NULL) OR ([MSM"& _
                "OPBankAccount] = @Original_MSMOPBankAccount)) AND ((@IsNull_MSMOPBankAmt = 1 AND"& _
                " [MSMOPBankAmt] IS NULL) OR ([MSMOPBankAmt] = @Original_MSMOPBankAmt)) AND ((@Is"& _
                "Null_MSMOPCreditAccount = 1 AND [MSMOPCreditAccount] IS NULL) OR ([MSMOPCreditAc"& _
                "count] = @Original_MSMOPCreditAccount)) AND ((@IsNull_MSMOPCreditAmt = 1 AND [MS"& _
                "MOPCreditAmt] IS NULL) OR ([MSMOPCreditAmt] = @Original_MSMOPCreditAmt)) AND ((@"& _
                "IsNull_MSExtraAccounts = 1 AND [MSExtraAccounts] IS NULL) OR ([MSExtraAccounts] "& _
                "= @Original_MSExtraAccounts)) AND ((@IsNull_MSImportingStatus = 1 AND [MSImporti"& _
                "ngStatus] IS NULL) OR ([MSImportingStatus] = @Original_MSImportingStatus)) AND ("& _
                "(@IsNull_MSCollectedAmt = 1 AND [MSCollectedAmt] IS NULL) OR ([MSCollectedAmt] ="& _
                " @Original_MSCollectedAmt)) AND ((@IsNull_MSBalanceAmt = 1 AND [MSBalanceAmt] IS"& _
                " NULL) OR ([MSBalanceAmt] = @Original_MSBalanceAmt)) AND ((@IsNull_MSExtraAccAmt"& _
                " = 1 AND [MSExtraAccAmt] IS NULL) OR ([MSExtraAccAmt] = @Original_MSExtraAccAmt)"& _
                ") AND ((@IsNull_MSNetMinExtraAcc = 1 AND [MSNetMinExtraAcc] IS NULL) OR ([MSNetM"& _
                "inExtraAcc] = @Original_MSNetMinExtraAcc)) AND ((@IsNull_MSDestinationBranch = 1"& _
                " AND [MSDestinationBranch] IS NULL) OR ([MSDestinationBranch] = @Original_MSDest"& _
                "inationBranch)) AND ((@IsNull_MSTransactionBranch = 1 AND [MSTransactionBranch] "& _
                "IS NULL) OR ([MSTransactionBranch] = @Original_MSTransactionBranch)) AND ((@IsNu"& _
                "ll_MSProcessStatus = 1 AND [MSProcessStatus] IS NULL) OR ([MSProcessStatus] = @O"& _
                "riginal_MSProcessStatus)) AND ((@IsNull_MSStkLocation = 1 AND [MSStkLocation] IS"& _
                " NULL) OR ([MSStkLocation] = @Original_MSStkLocation)) AND ((@IsNull_MSStkDestLo"& _
                "cation = 1 AND [MSStkDestLocation] IS NULL) OR ([MSStkDestLocation] = @Original_"& _
                "MSStkDestLocation)) AND ((@IsNull_MSRoud = 1 AND [MSRoud] IS NULL) OR ([MSRoud] "& _
                "= @Original_MSRoud)) AND ((@IsNull_MSRoudSymbol = 1 AND [MSRoudSymbol] IS NULL) "& _
                "OR ([MSRoudSymbol] = @Original_MSRoudSymbol)) AND ((@IsNull_MSProjectRef = 1 AND"& _
                " [MSProjectRef] IS NULL) OR ([MSProjectRef] = @Original_MSProjectRef)) AND ((@Is"& _
                "Null_MSArea = 1 AND [MSArea] IS NULL) OR ([MSArea] = @Original_MSArea)) AND ((@I"& _
                "sNull_MSTotalCost = 1 AND [MSTotalCost] IS NULL) OR ([MSTotalCost] = @Original_M"& _
                "STotalCost)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSVoucherName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSVoucherType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSParyt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSParyt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTime", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSPriceList", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSPriceList", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSEmployee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTotalQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTotalQty", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSSgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSSgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSIgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSIgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCessTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCessTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSGrandTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDiscountTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDiscountTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxableAmtTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxableAmtTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSNetTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSNetTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProfitTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProfitTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSModeOfPayment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSModeOfPayment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCashAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCashAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCashAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCashAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPBankAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPBankAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPBankAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPBankAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCreditAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCreditAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCreditAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSExtraAccounts", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSExtraAccounts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSImportingStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSImportingStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCollectedAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCollectedAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSBalanceAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSBalanceAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSExtraAccAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSExtraAccAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSNetMinExtraAcc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSNetMinExtraAcc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDestinationBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDestinationBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTransactionBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTransactionBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProcessStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSStkLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSStkLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSStkDestLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSStkDestLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSRoud", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSRoud", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSRoudSymbol", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSRoudSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProjectRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSArea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTotalCost", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTotalCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [TransactionSingleTBL] ([MSVoucherName], [MSVoucherType], [MSInvNo],"& _
                " [MSParyt], [MSTaxNo], [MSReference], [MSDate], [MSTime], [MSPriceList], [MSEmpl"& _
                "oyee], [MSUser], [MSBranch], [MSTotalQty], [MSSgstTotal], [MSCgstTotal], [MSIgstT"& _
                "otal], [MSCessTotal], [MSGrandTotal], [MSDiscountTotal], [MSTaxableAmtTotal], [MS"& _
                "TaxTotal], [MSNetTotal], [MSProfitTotal], [MSModeOfPayment], [MSMOPCashAccount],"& _
                " [MSMOPCashAmt], [MSMOPBankAccount], [MSMOPBankAmt], [MSMOPCreditAccount], [MSMOP"& _
                "CreditAmt], [MSExtraAccounts], [MSExtraAccDetails], [MSNarration], [MSImportingS"& _
                "tatus], [MSAmtInwords], [MSCollectedAmt], [MSBalanceAmt], [MSExtraAccAmt], [MSNet"& _
                "MinExtraAcc], [MSDestinationBranch], [MSTransactionBranch], [MSProcessStatus], [M"& _
                "SStkLocation], [MSStkDestLocation], [MSRoud], [MSRoudSymbol], [MSProjectRef], [MS"& _
                "Area], [MSTotalCost]) VALUES (@MSVoucherName, @MSVoucherType, @MSInvNo, @MSParyt,"& _
                " @MSTaxNo, @MSReference, @MSDate, @MSTime, @MSPriceList, @MSEmployee, @MSUser, @M"& _
                "SBranch, @MSTotalQty, @MSSgstTotal, @MSCgstTotal, @MSIgstTotal, @MSCessTotal, @MS"& _
                "GrandTotal, @MSDiscountTotal, @MSTaxableAmtTotal, @MSTaxTotal, @MSNetTotal, @MSPr"& _
                "ofitTotal, @MSModeOfPayment, @MSMOPCashAccount, @MSMOPCashAmt, @MSMOPBankAccount"& _
                ", @MSMOPBankAmt, @MSMOPCreditAccount, @MSMOPCreditAmt, @MSExtraAccounts, @MSExtra"& _
                "AccDetails, @MSNarration, @MSImportingStatus, @MSAmtInwords, @MSCollectedAmt, @MS"& _
                "BalanceAmt, @MSExtraAccAmt, @MSNetMinExtraAcc, @MSDestinationBranch, @MSTransacti"& _
                "onBranch, @MSProcessStatus, @MSStkLocation, @MSStkDestLocation, @MSRoud, @MSRoudS"& _
                "ymbol, @MSProjectRef, @MSArea, @MSTotalCost);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT MSID, MSVou"& _
                "cherName, MSVoucherType, MSInvNo, MSParyt, MSTaxNo, MSReference, MSDate, MSTime,"& _
                " MSPriceList, MSEmployee, MSUser, MSBranch, MSTotalQty, MSSgstTotal, MSCgstTotal,"& _
                " MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscountTotal, MSTaxableAmtTotal, MSTa"& _
                "xTotal, MSNetTotal, MSProfitTotal, MSModeOfPayment, MSMOPCashAccount, MSMOPCashAm"& _
                "t, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAccount, MSMOPCreditAmt, MSExtraAcc"& _
                "ounts, MSExtraAccDetails, MSNarration, MSImportingStatus, MSAmtInwords, MSCollect"& _
                "edAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtraAcc, MSDestinationBranch, MSTran"& _
                "sactionBranch, MSProcessStatus, MSStkLocation, MSStkDestLocation, MSRoud, MSRoudS"& _
                "ymbol, MSProjectRef, MSArea, MSTotalCost FROM TransactionSingleTBL WHERE (MSID = "& _
                "SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSReference", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTime", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSPriceList", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTotalQty", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSSgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSIgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCessTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDiscountTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxableAmtTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNetTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProfitTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSModeOfPayment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCashAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCashAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPBankAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPBankAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCreditAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccounts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccDetails", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNarration", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNarration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSImportingStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSAmtInwords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSAmtInwords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCollectedAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBalanceAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNetMinExtraAcc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDestinationBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTransactionBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSStkLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSStkDestLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRoud", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRoudSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTotalCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [TransactionSingleTBL] SET [MSVoucherName] = @MSVoucherName, [MSVoucherTyp"& _
                "e] = @MSVoucherType, [MSInvNo] = @MSInvNo, [MSParyt] = @MSParyt, [MSTaxNo] = @MST"& _
                "axNo, [MSReference] = @MSReference, [MSDate] = @MSDate, [MSTime] = @MSTime, [MSP"& _
                "riceList] = @MSPriceList, [MSEmployee] = @MSEmployee, [MSUser] = @MSUser, [MSBran"& _
                "ch] = @MSBranch, [MSTotalQty] = @MSTotalQty, [MSSgstTotal] = @MSSgstTotal, [MSCgs"& _
                "tTotal] = @MSCgstTotal, [MSIgstTotal] = @MSIgstTotal, [MSCessTotal] = @MSCessTota"& _
                "l, [MSGrandTotal] = @MSGrandTotal, [MSDiscountTotal] = @MSDiscountTotal, [MSTaxab"& _
                "leAmtTotal] = @MSTaxableAmtTotal, [MSTaxTotal] = @MSTaxTotal, [MSNetTotal] = @MSN"& _
                "etTotal, [MSProfitTotal] = @MSProfitTotal, [MSModeOfPayment] = @MSModeOfPayment, "& _
                "[MSMOPCashAccount] = @MSMOPCashAccount, [MSMOPCashAmt] = @MSMOPCashAmt, [MSMOPBan"& _
                "kAccount] = @MSMOPBankAccount, [MSMOPBankAmt] = @MSMOPBankAmt, [MSMOPCreditAccoun"& _
                "t] = @MSMOPCreditAccount, [MSMOPCreditAmt] = @MSMOPCreditAmt, [MSExtraAccounts] ="& _
                " @MSExtraAccounts, [MSExtraAccDetails] = @MSExtraAccDetails, [MSNarration] = @MSN"& _
                "arration, [MSImportingStatus] = @MSImportingStatus, [MSAmtInwords] = @MSAmtInword"& _
                "s, [MSCollectedAmt] = @MSCollectedAmt, [MSBalanceAmt] = @MSBalanceAmt, [MSExtraAc"& _
                "cAmt] = @MSExtraAccAmt, [MSNetMinExtraAcc] = @MSNetMinExtraAcc, [MSDestinationBra"& _
                "nch] = @MSDestinationBranch, [MSTransactionBranch] = @MSTransactionBranch, [MSPro"& _
                "cessStatus] = @MSProcessStatus, [MSStkLocation] = @MSStkLocation, [MSStkDestLocat"& _
                "ion] = @MSStkDestLocation, [MSRoud] = @MSRoud, [MSRoudSymbol] = @MSRoudSymbol, [M"& _
                "SProjectRef] = @MSProjectRef, [MSArea] = @MSArea, [MSTotalCost] = @MSTotalCost WH"& _
                "ERE (([MSID] = @Original_MSID) AND ((@IsNull_MSVoucherName = 1 AND [MSVoucherName"& _
                "] IS NULL) OR ([MSVoucherName] = @Original_MSVoucherName)) AND ((@IsNull_MSVouche"& _
                "rType = 1 AND [MSVoucherType] IS NULL) OR ([MSVoucherType] = @Original_MSVoucherT"& _
                "ype)) AND ((@IsNull_MSInvNo = 1 AND [MSInvNo] IS NULL) OR ([MSInvNo] = @Original_"& _
                "MSInvNo)) AND ((@IsNull_MSParyt = 1 AND [MSParyt] IS NULL) OR ([MSParyt] = @Origi"& _
                "nal_MSParyt)) AND ((@IsNull_MSTaxNo = 1 AND [MSTaxNo] IS NULL) OR ([MSTaxNo] = @O"& _
                "riginal_MSTaxNo)) AND ((@IsNull_MSDate = 1 AND [MSDate] IS NULL) OR ([MSDate] = @"& _
                "Original_MSDate)) AND ((@IsNull_MSTime = 1 AND [MSTime] IS NULL) OR ([MSTime] = "& _
                "@Original_MSTime)) AND ((@IsNull_MSPriceList = 1 AND [MSPriceList] IS NULL) OR (["& _
                "MSPriceList] = @Original_MSPriceList)) AND ((@IsNull_MSEmployee = 1 AND [MSEmploy"& _
                "ee] IS NULL) OR ([MSEmployee] = @Original_MSEmployee)) AND ((@IsNull_MSUser = 1 A"& _
                "ND [MSUser] IS NULL) OR ([MSUser] = @Original_MSUser)) AND ((@IsNull_MSBranch = 1"& _
                " AND [MSBranch] IS NULL) OR ([MSBranch] = @Original_MSBranch)) AND ((@IsNull_MSTo"& _
                "talQty = 1 AND [MSTotalQty] IS NULL) OR ([MSTotalQty] = @Original_MSTotalQty)) AN"& _
                "D ((@IsNull_MSSgstTotal = 1 AND [MSSgstTotal] IS NULL) OR ([MSSgstTotal] = @Origi"& _
                "nal_MSSgstTotal)) AND ((@IsNull_MSCgstTotal = 1 AND [MSCgstTotal] IS NULL) OR ([M"& _
                "SCgstTotal] = @Original_MSCgstTotal)) AND ((@IsNull_MSIgstTotal = 1 AND [MSIgstTo"& _
                "tal] IS NULL) OR ([MSIgstTotal] = @Original_MSIgstTotal)) AND ((@IsNull_MSCessTot"& _
                "al = 1 AND [MSCessTotal] IS NULL) OR ([MSCessTotal] = @Original_MSCessTotal)) AND"& _
                " ((@IsNull_MSGrandTotal = 1 AND [MSGrandTotal] IS NULL) OR ([MSGrandTotal] = @Ori"& _
                "ginal_MSGrandTotal)) AND ((@IsNull_MSDiscountTotal = 1 AND [MSDiscountTotal] IS N"& _
                "ULL) OR ([MSDiscountTotal] = @Original_MSDiscountTotal)) AND ((@IsNull_MSTaxableA"& _
                "mtTotal = 1 AND [MSTaxableAmtTotal] IS NULL) OR ([MSTaxableAmtTotal] = @Original_"& _
                "MSTaxableAmtTotal)) AND ((@IsNull_MSTaxTotal = 1 AND [MSTaxTotal] IS NULL) OR ([M"& _
                "STaxTotal] = @Original_MSTaxTotal)) AND ((@IsNull_MSNetTotal = 1 AND [MSNetTotal]"& _
                " IS NULL) OR ([MSNetTotal] = @Original_MSNetTotal)) AND ((@IsNull_MSProfitTotal ="& _
                " 1 AND [MSProfitTotal] IS NULL) OR ([MSProfitTotal] = @Original_MSProfitTotal)) A"& _
                "ND ((@IsNull_MSModeOfPayment = 1 AND [MSModeOfPayment] IS NULL) OR ([MSModeOfPay"& _
                "ment] = @Original_MSModeOfPayment)) AND ((@IsNull_MSMOPCashAccount = 1 AND [MSMOP"& _
                "CashAccount] IS NULL) OR ([MSMOPCashAccount] = @Original_MSMOPCashAccount)) AND ("& _
                "(@IsNull_MSMOPCashAmt = 1 AND [MSMOPCashAmt] IS NULL) OR ([MSMOPCashAmt] = @Origi"& _
                "nal_MSMOPCashAmt)) AND ((@IsNull_MSMOPBankAccount = 1 AND [MSMOPBankAccount] IS N"& _
                "ULL) OR ([MSMOPBankAccount] = @Original_MSMOPBankAccount)) AND ((@IsNull_MSMOPBan"& _
                "kAmt = 1 AND [MSMOPBankAmt] IS NULL) OR ([MSMOPBankAmt] = @Original_MSMOPBankAmt)"& _
                ") AND ((@IsNull_MSMOPCreditAccount = 1 AND [MSMOPCreditAccount] IS NULL) OR ([MSM"& _
                "OPCreditAccount] = @Original_MSMOPCreditAccount)) AND ((@IsNull_MSMOPCreditAmt = "& _
                "1 AND [MSMOPCreditAmt] IS NULL) OR ([MSMOPCreditAmt] = @Original_MSMOPCreditAmt))"& _
                " AND ((@IsNull_MSExtraAccounts = 1 AND [MSExtraAccounts] IS NULL) OR ([MSExtraAcc"& _
                "ounts] = @Original_MSExtraAccounts)) AND ((@IsNull_MSImportingStatus = 1 AND [MSI"& _
                "mportingStatus] IS NULL) OR ([MSImportingStatus] = @Original_MSImportingStatus)) "& _
                "AND ((@IsNull_MSCollectedAmt = 1 AND [MSCollectedAmt] IS NULL) OR ([MSCollectedAm"& _
                "t] = @Original_MSCollectedAmt)) AND ((@IsNull_MSBalanceAmt = 1 AND [MSBalanceAmt]"& _
                " IS NULL) OR ([MSBalanceAmt] = @Original_MSBalanceAmt)) AND ((@IsNull_MSExtraAccA"& _
                "mt = 1 AND [MSExtraAccAmt] IS NULL) OR ([MSExtraAccAmt] = @Original_MSExtraAccAmt"& _
                ")) AND ((@IsNull_MSNetMinExtraAcc = 1 AND [MSNetMinExtraAcc] IS NULL) OR ([MSNetM"& _
                "inExtraAcc] = @Original_MSNetMinExtraAcc)) AND ((@IsNull_MSDestinationBranch = 1 "& _
                "AND [MSDestinationBranch] IS NULL) OR ([MSDestinationBranch] = @Original_MSDestin"& _
                "ationBranch)) AND ((@IsNull_MSTransactionBranch = 1 AND [MSTransactionBranch] IS "& _
                "NULL) OR ([MSTransactionBranch] = @Original_MSTransactionBranch)) AND ((@IsNull_M"& _
                "SProcessStatus = 1 AND [MSProcessStatus] IS NULL) OR ([MSProcessStatus] = @Origin"& _
                "al_MSProcessStatus)) AND ((@IsNull_MSStkLocation = 1 AND [MSStkLocation] IS NULL)"& _
                " OR ([MSStkLocation] = @Original_MSStkLocation)) AND ((@IsNull_MSStkDestLocation "& _
                "= 1 AND [MSStkDestLocation] IS NULL) OR ([MSStkDestLocation] = @Original_MSStkDes"& _
                "tLocation)) AND ((@IsNull_MSRoud = 1 AND [MSRoud] IS NULL) OR ([MSRoud] = @Origin"& _
                "al_MSRoud)) AND ((@IsNull_MSRoudSymbol = 1 AND [MSRoudSymbol] IS NULL) OR ([MSRou"& _
                "dSymbol] = @Original_MSRoudSymbol)) AND ((@IsNull_MSProjectRef = 1 AND [MSProject"& _
                "Ref] IS NULL) OR ([MSProjectRef] = @Original_MSProjectRef)) AND ((@IsNull_MSArea "& _
                "= 1 AND [MSArea] IS NULL) OR ([MSArea] = @Original_MSArea)) AND ((@IsNull_MSTotal"& _
                "Cost = 1 AND [MSTotalCost] IS NULL) OR ([MSTotalCost] = @Original_MSTotalCost)));"& _
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT MSID, MSVoucherName, MSVoucherType, MSInvNo, MSParyt, MSTax"& _
                "No, MSReference, MSDate, MSTime, MSPriceList, MSEmployee, MSUser, MSBranch, MSTot"& _
                "alQty, MSSgstTotal, MSCgstTotal, MSIgstTotal, MSCessTotal, MSGrandTotal, MSDiscou"& _
                "ntTotal, MSTaxableAmtTotal, MSTaxTotal, MSNetTotal, MSProfitTotal, MSModeOfPaymen"& _
                "t, MSMOPCashAccount, MSMOPCashAmt, MSMOPBankAccount, MSMOPBankAmt, MSMOPCreditAcc"& _
                "ount, MSMOPCreditAmt, MSExtraAccounts, MSExtraAccDetails, MSNarration, MSImportin"& _
                "gStatus, MSAmtInwords, MSCollectedAmt, MSBalanceAmt, MSExtraAccAmt, MSNetMinExtra"& _
                "Acc, MSDestinationBranch, MSTransactionBranch, MSProcessStatus, MSStkLocation, MS"& _
                "StkDestLocation, MSRoud, MSRoudSymbol, MSProjectRef, MSArea, MSTotalCost FROM Tra"& _
                "nsactionSingleTBL WHERE (MSID = @MSID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSParyt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSReference", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSReference", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTime", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSPriceList", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTotalQty", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSSgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSIgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCessTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDiscountTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxableAmtTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTaxTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNetTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProfitTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSModeOfPayment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCashAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCashAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPBankAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPBankAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCreditAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSMOPCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccounts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccDetails", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccDetails", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNarration", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNarration", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSImportingStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSAmtInwords", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSAmtInwords", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSCollectedAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSBalanceAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSExtraAccAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSNetMinExtraAcc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSDestinationBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTransactionBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSStkLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSStkDestLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRoud", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSRoudSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSTotalCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSVoucherName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSVoucherName", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSVoucherType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSVoucherType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSVoucherType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSInvNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSInvNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSParyt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSParyt", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSParyt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxNo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTime", Global.System.Data.SqlDbType.Time, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSPriceList", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSPriceList", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSPriceList", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSEmployee", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSEmployee", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSEmployee", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSUser", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSUser", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSUser", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTotalQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTotalQty", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalQty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSSgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSSgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSSgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSIgstTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSIgstTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSIgstTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCessTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCessTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCessTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSGrandTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSGrandTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSGrandTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDiscountTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDiscountTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDiscountTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxableAmtTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxableAmtTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxableAmtTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTaxTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTaxTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTaxTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSNetTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSNetTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProfitTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProfitTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProfitTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSModeOfPayment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSModeOfPayment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSModeOfPayment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCashAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCashAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCashAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCashAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCashAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPBankAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPBankAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPBankAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPBankAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPBankAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCreditAccount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCreditAccount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAccount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSMOPCreditAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSMOPCreditAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSMOPCreditAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSExtraAccounts", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSExtraAccounts", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccounts", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSImportingStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSImportingStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSImportingStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSCollectedAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSCollectedAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSCollectedAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSBalanceAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSBalanceAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSBalanceAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSExtraAccAmt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSExtraAccAmt", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSExtraAccAmt", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSNetMinExtraAcc", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSNetMinExtraAcc", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSNetMinExtraAcc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSDestinationBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSDestinationBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSDestinationBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTransactionBranch", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTransactionBranch", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTransactionBranch", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProcessStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProcessStatus", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProcessStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSStkLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSStkLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSStkDestLocation", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSStkDestLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSStkDestLocation", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSRoud", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSRoud", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoud", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSRoudSymbol", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSRoudSymbol", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSRoudSymbol", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSProjectRef", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSProjectRef", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSProjectRef", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSArea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSArea", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSArea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_MSTotalCost", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MSTotalCost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSTotalCost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MSID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MSID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal MSVoucherName As String, ByVal MSVoucherType As String, ByVal MSInvNo As Global.System.Nullable(Of Integer), ByVal MSParyt As String, ByVal MSTaxNo As String, ByVal MSReference As String, ByVal MSDate As Global.System.Nullable(Of Date), ByVal MSTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal MSPriceList As String, ByVal MSEmployee As String, ByVal MSUser As String, ByVal MSBranch As String, ByVal MSTotalQty As Global.System.Nullable(Of Decimal), ByVal MSSgstTotal As Global.System.Nullable(Of Decimal), ByVal MSCgstTotal As Global.System.Nullable(Of Decimal), ByVal MSIgstTotal As Global.System.Nullable(Of Decimal), ByVal MSCessTotal As Global.System.Nullable(Of Decimal), ByVal MSGrandTotal As Global.System.Nullable(Of Decimal), ByVal MSDiscountTotal As Global.System.Nullable(Of Decimal), ByVal MSTaxableAmtTotal As Global.System.Nullable(Of Decimal), ByVal MSTaxTotal As Global.System.Nullable(Of Decimal), ByVal MSNetTotal As Global.System.Nullable(Of Decimal), ByVal MSProfitTotal As Global.System.Nullable(Of Decimal), ByVal MSModeOfPayment As String, ByVal MSMOPCashAccount As String, ByVal MSMOPCashAmt As Global.System.Nullable(Of Decimal), ByVal MSMOPBankAccount As String, ByVal MSMOPBankAmt As Global.System.Nullable(Of Decimal), ByVal MSMOPCreditAccount As String, ByVal MSMOPCreditAmt As Global.System.Nullable(Of Decimal), ByVal MSExtraAccounts As Global.System.Nullable(Of Decimal), ByVal MSExtraAccDetails As String, ByVal MSNarration As String, ByVal MSImportingStatus As String, ByVal MSAmtInwords As String, ByVal MSCollectedAmt As Global.System.Nullable(Of Decimal), ByVal MSBalanceAmt As Global.System.Nullable(Of Decimal), ByVal MSExtraAccAmt As Global.System.Nullable(Of Decimal), ByVal MSNetMinExtraAcc As Global.System.Nullable(Of Decimal), ByVal MSDestinationBranch As String, ByVal MSTransactionBranch As String, ByVal MSProcessStatus As String, ByVal MSStkLocation As String, ByVal MSStkDestLocation As String, ByVal MSRoud As Global.System.Nullable(Of Decimal), ByVal MSRoudSymbol As String, ByVal MSProjectRef As String, ByVal MSArea As String, ByVal MSTotalCost As Global.System.Nullable(Of Decimal), ByVal Original_MSID As Integer, ByVal Original_MSVoucherName As String, ByVal Original_MSVoucherType As String, ByVal Original_MSInvNo As Global.System.Nullable(Of Integer), ByVal Original_MSParyt As String, ByVal Original_MSTaxNo As String, ByVal Original_MSDate As Global.System.Nullable(Of Date), ByVal Original_MSTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal Original_MSPriceList As String, ByVal Original_MSEmployee As String, ByVal Original_MSUser As String, ByVal Original_MSBranch As String, ByVal Original_MSTotalQty As Global.System.Nullable(Of Decimal), ByVal Original_MSSgstTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSCgstTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSIgstTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSCessTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSDiscountTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSTaxableAmtTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSTaxTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSNetTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSProfitTotal As Global.System.Nullable(Of Decimal), ByVal Original_MSModeOfPayment As String, ByVal Original_MSMOPCashAccount As String, ByVal Original_MSMOPCashAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSMOPBankAccount As String, ByVal Original_MSMOPBankAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSMOPCreditAccount As String, ByVal Original_MSMOPCreditAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSExtraAccounts As Global.System.Nullable(Of Decimal), ByVal Original_MSImportingStatus As String, ByVal Original_MSCollectedAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSBalanceAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSExtraAccAmt As Global.System.Nullable(Of Decimal), ByVal Original_MSNetMinExtraAcc As Global.System.Nullable(Of Decimal), ByVal Original_MSDestinationBranch As String, ByVal Original_MSTransactionBranch As String, ByVal Original_MSProcessStatus As String, ByVal Original_MSStkLocation As String, ByVal Original_MSStkDestLocation As String, ByVal Original_MSRoud As Global.System.Nullable(Of Decimal), ByVal Original_MSRoudSymbol As String, ByVal Original_MSProjectRef As String, ByVal Original_MSArea As String, ByVal Original_MSTotalCost As Global.System.Nullable(Of Decimal), ByVal MSID As Integer) As Integer
            If (MSVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MSVoucherName, String)
            End If
            If (MSVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MSVoucherType, String)
            End If
            If (MSInvNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MSInvNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MSParyt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MSParyt, String)
            End If
            If (MSTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MSTaxNo, String)
            End If
            If (MSReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MSReference, String)
            End If
            If (MSDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MSDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MSTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MSTime.Value, Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MSPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MSPriceList, String)
            End If
            If (MSEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MSEmployee, String)
            End If
            If (MSUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MSUser, String)
            End If
            If (MSBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MSBranch, String)
            End If
            If (MSTotalQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MSTotalQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MSSgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MSSgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MSCgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MSCgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MSIgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MSIgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MSCessTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MSCessTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MSGrandTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MSGrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MSDiscountTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MSDiscountTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MSTaxableAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MSTaxableAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MSTaxTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MSTaxTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MSNetTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MSNetTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MSProfitTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MSProfitTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MSModeOfPayment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MSModeOfPayment, String)
            End If
            If (MSMOPCashAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MSMOPCashAccount, String)
            End If
            If (MSMOPCashAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MSMOPCashAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MSMOPBankAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MSMOPBankAccount, String)
            End If
            If (MSMOPBankAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MSMOPBankAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MSMOPCreditAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MSMOPCreditAccount, String)
            End If
            If (MSMOPCreditAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MSMOPCreditAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccounts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MSExtraAccounts.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccDetails Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MSExtraAccDetails, String)
            End If
            If (MSNarration Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MSNarration, String)
            End If
            If (MSImportingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MSImportingStatus, String)
            End If
            If (MSAmtInwords Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(MSAmtInwords, String)
            End If
            If (MSCollectedAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(MSCollectedAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MSBalanceAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(MSBalanceAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSExtraAccAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(MSExtraAccAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSNetMinExtraAcc.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MSNetMinExtraAcc.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MSDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(MSDestinationBranch, String)
            End If
            If (MSTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MSTransactionBranch, String)
            End If
            If (MSProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(MSProcessStatus, String)
            End If
            If (MSStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(MSStkLocation, String)
            End If
            If (MSStkDestLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MSStkDestLocation, String)
            End If
            If (MSRoud.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(MSRoud.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MSRoudSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MSRoudSymbol, String)
            End If
            If (MSProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(MSProjectRef, String)
            End If
            If (MSArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(MSArea, String)
            End If
            If (MSTotalCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(MSTotalCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_MSID, Integer)
            If (Original_MSVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_MSVoucherName, String)
            End If
            If (Original_MSVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_MSVoucherType, String)
            End If
            If (Original_MSInvNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_MSInvNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_MSParyt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_MSParyt, String)
            End If
            If (Original_MSTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_MSTaxNo, String)
            End If
            If (Original_MSDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_MSDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_MSTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_MSTime.Value, Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_MSPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_MSPriceList, String)
            End If
            If (Original_MSEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_MSEmployee, String)
            End If
            If (Original_MSUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_MSUser, String)
            End If
            If (Original_MSBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_MSBranch, String)
            End If
            If (Original_MSTotalQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_MSTotalQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_MSSgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_MSSgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_MSCgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_MSCgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_MSIgstTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_MSIgstTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_MSCessTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_MSCessTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (Original_MSGrandTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_MSGrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_MSDiscountTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_MSDiscountTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_MSTaxableAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_MSTaxableAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_MSTaxTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_MSTaxTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_MSNetTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_MSNetTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_MSProfitTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_MSProfitTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_MSModeOfPayment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_MSModeOfPayment, String)
            End If
            If (Original_MSMOPCashAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_MSMOPCashAccount, String)
            End If
            If (Original_MSMOPCashAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_MSMOPCashAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_MSMOPBankAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_MSMOPBankAccount, String)
            End If
            If (Original_MSMOPBankAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_MSMOPBankAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_MSMOPCreditAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_MSMOPCreditAccount, String)
            End If
            If (Original_MSMOPCreditAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_MSMOPCreditAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_MSExtraAccounts.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_MSExtraAccounts.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_MSImportingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_MSImportingStatus, String)
            End If
            If (Original_MSCollectedAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_MSCollectedAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_MSBalanceAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_MSBalanceAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_MSExtraAccAmt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_MSExtraAccAmt.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_MSNetMinExtraAcc.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_MSNetMinExtraAcc.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_MSDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_MSDestinationBranch, String)
            End If
            If (Original_MSTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_MSTransactionBranch, String)
            End If
            If (Original_MSProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_MSProcessStatus, String)
            End If
            If (Original_MSStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_MSStkLocation, String)
            End If
            If (Original_MSStkDestLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_MSStkDestLocation, String)
            End If
            If (Original_MSRoud.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_MSRoud.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_MSRoudSymbol Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_MSRoudSymbol, String)
            End If
            If (Original_MSProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_MSProjectRef, String)
            End If
            If (Original_MSArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_MSArea, String)
            End If
            If (Original_MSTotalCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_MSTotalCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(MSID, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class
    
End Namespace
