Option Strict Off
Option Explicit On

Partial Public Class DordaFenDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransactionsTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of TransactionsTBLRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTransactionsTBLRow( _
                    ByVal MVoucherName As String,  _
                    ByVal MVoucherType As String,  _
                    ByVal MInvNo As Integer,  _
                    ByVal MParty As String,  _
                    ByVal MTaxNo As String,  _
                    ByVal MReference As String,  _
                    ByVal MDate As Date,  _
                    ByVal MTime As System.TimeSpan,  _
                    ByVal MPriceList As String,  _
                    ByVal MEmployee As String,  _
                    ByVal MMop As String,  _
                    ByVal MUser As String,  _
                    ByVal MBranch As String,  _
                    ByVal MSlNo As Integer,  _
                    ByVal MItemName As String,  _
                    ByVal MItemNameOthLang As String,  _
                    ByVal MItemCode As String,  _
                    ByVal MBarcode As String,  _
                    ByVal MModeOfItem As String,  _
                    ByVal MUnit As String,  _
                    ByVal MCategory As String,  _
                    ByVal MManufacturer As String,  _
                    ByVal MRack As String,  _
                    ByVal MBatchCode As String,  _
                    ByVal MBatchPackingDt As Date,  _
                    ByVal MBatchExpiry As Date,  _
                    ByVal MTaxClass As String,  _
                    ByVal MTaxPer As Decimal,  _
                    ByVal MQty As Decimal,  _
                    ByVal MQtyIN As Decimal,  _
                    ByVal MQtyOUT As Decimal,  _
                    ByVal MRate As Decimal,  _
                    ByVal MDiscountPercPerItem As Decimal,  _
                    ByVal MDiscAmtPerItem As Decimal,  _
                    ByVal MTaxableRatePerItem As Decimal,  _
                    ByVal MTaxRatePerItem As Decimal,  _
                    ByVal MTaxableRateWithTax As Decimal,  _
                    ByVal MSgstPer As Decimal,  _
                    ByVal MSgstAmtTotal As Decimal,  _
                    ByVal MCgstPer As Decimal,  _
                    ByVal MCgstAmtTotal As Decimal,  _
                    ByVal MIGstPer As Decimal,  _
                    ByVal MIgstAmtTotal As Decimal,  _
                    ByVal MCessPer As Decimal,  _
                    ByVal MCessAmtTotal As Decimal,  _
                    ByVal MGrandTotal As Decimal,  _
                    ByVal MDiscountTotal As Decimal,  _
                    ByVal MTaxableTotal As Decimal,  _
                    ByVal MTaxTotal As Decimal,  _
                    ByVal MNetTotal As Decimal,  _
                    ByVal MCostRate As Decimal,  _
                    ByVal MSalesRate As Decimal,  _
                    ByVal MWholeSaleRate As Decimal,  _
                    ByVal MMrpRate As Decimal,  _
                    ByVal MProfitPerQty As Decimal,  _
                    ByVal MProfitTotal As Decimal,  _
                    ByVal MLineDescription As String,  _
                    ByVal MProcessingStatus As String,  _
                    ByVal MBatchStatus As String,  _
                    ByVal MUnitConvStatus As String,  _
                    ByVal MQtyCombalance As Decimal,  _
                    ByVal MDestinationBranch As String,  _
                    ByVal MTransactionBranch As String,  _
                    ByVal MProcessStatus As String,  _
                    ByVal MItemDescription As String,  _
                    ByVal MImportingReference As String,  _
                    ByVal MPartyItemReference As String,  _
                    ByVal MWarranty As String,  _
                    ByVal MCountryOfOrigin As String,  _
                    ByVal MCustomize1 As String,  _
                    ByVal MCustomize2 As String,  _
                    ByVal MCustomize3 As String,  _
                    ByVal MImportVoucher As String,  _
                    ByVal MImportVoucherNo As String,  _
                    ByVal MImportVoucherReference As String,  _
                    ByVal MImportVoucherDate As Date,  _
                    ByVal MStkLocation As String,  _
                    ByVal MTransferVerify As String,  _
                    ByVal MProjectRef As String,  _
                    ByVal MArea As String,  _
                    ByVal MTotalCost As Decimal) As TransactionsTBLRow
            Dim rowTransactionsTBLRow As TransactionsTBLRow = CType(Me.NewRow,TransactionsTBLRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate, MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNameOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRack, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN, MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTaxRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTotal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTotal, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBatchStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranch, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, MWarranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVoucher, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, MTransferVerify, MProjectRef, MArea, MTotalCost}
            rowTransactionsTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTransactionsTBLRow)
            Return rowTransactionsTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByMID(ByVal MID As Integer) As TransactionsTBLRow
            Return CType(Me.Rows.Find(New Object() {MID}),TransactionsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TransactionsTBLDataTable = CType(MyBase.Clone,TransactionsTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TransactionsTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMID = MyBase.Columns("MID")
            Me.columnMVoucherName = MyBase.Columns("MVoucherName")
            Me.columnMVoucherType = MyBase.Columns("MVoucherType")
            Me.columnMInvNo = MyBase.Columns("MInvNo")
            Me.columnMParty = MyBase.Columns("MParty")
            Me.columnMTaxNo = MyBase.Columns("MTaxNo")
            Me.columnMReference = MyBase.Columns("MReference")
            Me.columnMDate = MyBase.Columns("MDate")
            Me.columnMTime = MyBase.Columns("MTime")
            Me.columnMPriceList = MyBase.Columns("MPriceList")
            Me.columnMEmployee = MyBase.Columns("MEmployee")
            Me.columnMMop = MyBase.Columns("MMop")
            Me.columnMUser = MyBase.Columns("MUser")
            Me.columnMBranch = MyBase.Columns("MBranch")
            Me.columnMSlNo = MyBase.Columns("MSlNo")
            Me.columnMItemName = MyBase.Columns("MItemName")
            Me.columnMItemNameOthLang = MyBase.Columns("MItemNameOthLang")
            Me.columnMItemCode = MyBase.Columns("MItemCode")
            Me.columnMBarcode = MyBase.Columns("MBarcode")
            Me.columnMModeOfItem = MyBase.Columns("MModeOfItem")
            Me.columnMUnit = MyBase.Columns("MUnit")
            Me.columnMCategory = MyBase.Columns("MCategory")
            Me.columnMManufacturer = MyBase.Columns("MManufacturer")
            Me.columnMRack = MyBase.Columns("MRack")
            Me.columnMBatchCode = MyBase.Columns("MBatchCode")
            Me.columnMBatchPackingDt = MyBase.Columns("MBatchPackingDt")
            Me.columnMBatchExpiry = MyBase.Columns("MBatchExpiry")
            Me.columnMTaxClass = MyBase.Columns("MTaxClass")
            Me.columnMTaxPer = MyBase.Columns("MTaxPer")
            Me.columnMQty = MyBase.Columns("MQty")
            Me.columnMQtyIN = MyBase.Columns("MQtyIN")
            Me.columnMQtyOUT = MyBase.Columns("MQtyOUT")
            Me.columnMRate = MyBase.Columns("MRate")
            Me.columnMDiscountPercPerItem = MyBase.Columns("MDiscountPercPerItem")
            Me.columnMDiscAmtPerItem = MyBase.Columns("MDiscAmtPerItem")
            Me.columnMTaxableRatePerItem = MyBase.Columns("MTaxableRatePerItem")
            Me.columnMTaxRatePerItem = MyBase.Columns("MTaxRatePerItem")
            Me.columnMTaxableRateWithTax = MyBase.Columns("MTaxableRateWithTax")
            Me.columnMSgstPer = MyBase.Columns("MSgstPer")
            Me.columnMSgstAmtTotal = MyBase.Columns("MSgstAmtTotal")
            Me.columnMCgstPer = MyBase.Columns("MCgstPer")
            Me.columnMCgstAmtTotal = MyBase.Columns("MCgstAmtTotal")
            Me.columnMIGstPer = MyBase.Columns("MIGstPer")
            Me.columnMIgstAmtTotal = MyBase.Columns("MIgstAmtTotal")
            Me.columnMCessPer = MyBase.Columns("MCessPer")
            Me.columnMCessAmtTotal = MyBase.Columns("MCessAmtTotal")
            Me.columnMGrandTotal = MyBase.Columns("MGrandTotal")
            Me.columnMDiscountTotal = MyBase.Columns("MDiscountTotal")
            Me.columnMTaxableTotal = MyBase.Columns("MTaxableTotal")
            Me.columnMTaxTotal = MyBase.Columns("MTaxTotal")
            Me.columnMNetTotal = MyBase.Columns("MNetTotal")
            Me.columnMCostRate = MyBase.Columns("MCostRate")
            Me.columnMSalesRate = MyBase.Columns("MSalesRate")
            Me.columnMWholeSaleRate = MyBase.Columns("MWholeSaleRate")
            Me.columnMMrpRate = MyBase.Columns("MMrpRate")
            Me.columnMProfitPerQty = MyBase.Columns("MProfitPerQty")
            Me.columnMProfitTotal = MyBase.Columns("MProfitTotal")
            Me.columnMLineDescription = MyBase.Columns("MLineDescription")
            Me.columnMProcessingStatus = MyBase.Columns("MProcessingStatus")
            Me.columnMBatchStatus = MyBase.Columns("MBatchStatus")
            Me.columnMUnitConvStatus = MyBase.Columns("MUnitConvStatus")
            Me.columnMQtyCombalance = MyBase.Columns("MQtyCombalance")
            Me.columnMDestinationBranch = MyBase.Columns("MDestinationBranch")
            Me.columnMTransactionBranch = MyBase.Columns("MTransactionBranch")
            Me.columnMProcessStatus = MyBase.Columns("MProcessStatus")
            Me.columnMItemDescription = MyBase.Columns("MItemDescription")
            Me.columnMImportingReference = MyBase.Columns("MImportingReference")
            Me.columnMPartyItemReference = MyBase.Columns("MPartyItemReference")
            Me.columnMWarranty = MyBase.Columns("MWarranty")
            Me.columnMCountryOfOrigin = MyBase.Columns("MCountryOfOrigin")
            Me.columnMCustomize1 = MyBase.Columns("MCustomize1")
            Me.columnMCustomize2 = MyBase.Columns("MCustomize2")
            Me.columnMCustomize3 = MyBase.Columns("MCustomize3")
            Me.columnMImportVoucher = MyBase.Columns("MImportVoucher")
            Me.columnMImportVoucherNo = MyBase.Columns("MImportVoucherNo")
            Me.columnMImportVoucherReference = MyBase.Columns("MImportVoucherReference")
            Me.columnMImportVoucherDate = MyBase.Columns("MImportVoucherDate")
            Me.columnMStkLocation = MyBase.Columns("MStkLocation")
            Me.columnMTransferVerify = MyBase.Columns("MTransferVerify")
            Me.columnMProjectRef = MyBase.Columns("MProjectRef")
            Me.columnMArea = MyBase.Columns("MArea")
            Me.columnMTotalCost = MyBase.Columns("MTotalCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMID = New Global.System.Data.DataColumn("MID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMID)
            Me.columnMVoucherName = New Global.System.Data.DataColumn("MVoucherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucherName)
            Me.columnMVoucherType = New Global.System.Data.DataColumn("MVoucherType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMVoucherType)
            Me.columnMInvNo = New Global.System.Data.DataColumn("MInvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMInvNo)
            Me.columnMParty = New Global.System.Data.DataColumn("MParty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMParty)
            Me.columnMTaxNo = New Global.System.Data.DataColumn("MTaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxNo)
            Me.columnMReference = New Global.System.Data.DataColumn("MReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMReference)
            Me.columnMDate = New Global.System.Data.DataColumn("MDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDate)
            Me.columnMTime = New Global.System.Data.DataColumn("MTime", GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTime)
            Me.columnMPriceList = New Global.System.Data.DataColumn("MPriceList", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPriceList)
            Me.columnMEmployee = New Global.System.Data.DataColumn("MEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMEmployee)
            Me.columnMMop = New Global.System.Data.DataColumn("MMop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMop)
            Me.columnMUser = New Global.System.Data.DataColumn("MUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUser)
            Me.columnMBranch = New Global.System.Data.DataColumn("MBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBranch)
            Me.columnMSlNo = New Global.System.Data.DataColumn("MSlNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSlNo)
            Me.columnMItemName = New Global.System.Data.DataColumn("MItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemName)
            Me.columnMItemNameOthLang = New Global.System.Data.DataColumn("MItemNameOthLang", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemNameOthLang)
            Me.columnMItemCode = New Global.System.Data.DataColumn("MItemCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemCode)
            Me.columnMBarcode = New Global.System.Data.DataColumn("MBarcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBarcode)
            Me.columnMModeOfItem = New Global.System.Data.DataColumn("MModeOfItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMModeOfItem)
            Me.columnMUnit = New Global.System.Data.DataColumn("MUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnit)
            Me.columnMCategory = New Global.System.Data.DataColumn("MCategory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCategory)
            Me.columnMManufacturer = New Global.System.Data.DataColumn("MManufacturer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMManufacturer)
            Me.columnMRack = New Global.System.Data.DataColumn("MRack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRack)
            Me.columnMBatchCode = New Global.System.Data.DataColumn("MBatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchCode)
            Me.columnMBatchPackingDt = New Global.System.Data.DataColumn("MBatchPackingDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchPackingDt)
            Me.columnMBatchExpiry = New Global.System.Data.DataColumn("MBatchExpiry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchExpiry)
            Me.columnMTaxClass = New Global.System.Data.DataColumn("MTaxClass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxClass)
            Me.columnMTaxPer = New Global.System.Data.DataColumn("MTaxPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxPer)
            Me.columnMQty = New Global.System.Data.DataColumn("MQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQty)
            Me.columnMQtyIN = New Global.System.Data.DataColumn("MQtyIN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyIN)
            Me.columnMQtyOUT = New Global.System.Data.DataColumn("MQtyOUT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyOUT)
            Me.columnMRate = New Global.System.Data.DataColumn("MRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRate)
            Me.columnMDiscountPercPerItem = New Global.System.Data.DataColumn("MDiscountPercPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscountPercPerItem)
            Me.columnMDiscAmtPerItem = New Global.System.Data.DataColumn("MDiscAmtPerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscAmtPerItem)
            Me.columnMTaxableRatePerItem = New Global.System.Data.DataColumn("MTaxableRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRatePerItem)
            Me.columnMTaxRatePerItem = New Global.System.Data.DataColumn("MTaxRatePerItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxRatePerItem)
            Me.columnMTaxableRateWithTax = New Global.System.Data.DataColumn("MTaxableRateWithTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableRateWithTax)
            Me.columnMSgstPer = New Global.System.Data.DataColumn("MSgstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSgstPer)
            Me.columnMSgstAmtTotal = New Global.System.Data.DataColumn("MSgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSgstAmtTotal)
            Me.columnMCgstPer = New Global.System.Data.DataColumn("MCgstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCgstPer)
            Me.columnMCgstAmtTotal = New Global.System.Data.DataColumn("MCgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCgstAmtTotal)
            Me.columnMIGstPer = New Global.System.Data.DataColumn("MIGstPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIGstPer)
            Me.columnMIgstAmtTotal = New Global.System.Data.DataColumn("MIgstAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIgstAmtTotal)
            Me.columnMCessPer = New Global.System.Data.DataColumn("MCessPer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCessPer)
            Me.columnMCessAmtTotal = New Global.System.Data.DataColumn("MCessAmtTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCessAmtTotal)
            Me.columnMGrandTotal = New Global.System.Data.DataColumn("MGrandTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMGrandTotal)
            Me.columnMDiscountTotal = New Global.System.Data.DataColumn("MDiscountTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDiscountTotal)
            Me.columnMTaxableTotal = New Global.System.Data.DataColumn("MTaxableTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxableTotal)
            Me.columnMTaxTotal = New Global.System.Data.DataColumn("MTaxTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTaxTotal)
            Me.columnMNetTotal = New Global.System.Data.DataColumn("MNetTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMNetTotal)
            Me.columnMCostRate = New Global.System.Data.DataColumn("MCostRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCostRate)
            Me.columnMSalesRate = New Global.System.Data.DataColumn("MSalesRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSalesRate)
            Me.columnMWholeSaleRate = New Global.System.Data.DataColumn("MWholeSaleRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWholeSaleRate)
            Me.columnMMrpRate = New Global.System.Data.DataColumn("MMrpRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMrpRate)
            Me.columnMProfitPerQty = New Global.System.Data.DataColumn("MProfitPerQty", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitPerQty)
            Me.columnMProfitTotal = New Global.System.Data.DataColumn("MProfitTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProfitTotal)
            Me.columnMLineDescription = New Global.System.Data.DataColumn("MLineDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMLineDescription)
            Me.columnMProcessingStatus = New Global.System.Data.DataColumn("MProcessingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProcessingStatus)
            Me.columnMBatchStatus = New Global.System.Data.DataColumn("MBatchStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMBatchStatus)
            Me.columnMUnitConvStatus = New Global.System.Data.DataColumn("MUnitConvStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMUnitConvStatus)
            Me.columnMQtyCombalance = New Global.System.Data.DataColumn("MQtyCombalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMQtyCombalance)
            Me.columnMDestinationBranch = New Global.System.Data.DataColumn("MDestinationBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDestinationBranch)
            Me.columnMTransactionBranch = New Global.System.Data.DataColumn("MTransactionBranch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTransactionBranch)
            Me.columnMProcessStatus = New Global.System.Data.DataColumn("MProcessStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProcessStatus)
            Me.columnMItemDescription = New Global.System.Data.DataColumn("MItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMItemDescription)
            Me.columnMImportingReference = New Global.System.Data.DataColumn("MImportingReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportingReference)
            Me.columnMPartyItemReference = New Global.System.Data.DataColumn("MPartyItemReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMPartyItemReference)
            Me.columnMWarranty = New Global.System.Data.DataColumn("MWarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMWarranty)
            Me.columnMCountryOfOrigin = New Global.System.Data.DataColumn("MCountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCountryOfOrigin)
            Me.columnMCustomize1 = New Global.System.Data.DataColumn("MCustomize1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize1)
            Me.columnMCustomize2 = New Global.System.Data.DataColumn("MCustomize2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize2)
            Me.columnMCustomize3 = New Global.System.Data.DataColumn("MCustomize3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMCustomize3)
            Me.columnMImportVoucher = New Global.System.Data.DataColumn("MImportVoucher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucher)
            Me.columnMImportVoucherNo = New Global.System.Data.DataColumn("MImportVoucherNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherNo)
            Me.columnMImportVoucherReference = New Global.System.Data.DataColumn("MImportVoucherReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherReference)
            Me.columnMImportVoucherDate = New Global.System.Data.DataColumn("MImportVoucherDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMImportVoucherDate)
            Me.columnMStkLocation = New Global.System.Data.DataColumn("MStkLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMStkLocation)
            Me.columnMTransferVerify = New Global.System.Data.DataColumn("MTransferVerify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTransferVerify)
            Me.columnMProjectRef = New Global.System.Data.DataColumn("MProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMProjectRef)
            Me.columnMArea = New Global.System.Data.DataColumn("MArea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMArea)
            Me.columnMTotalCost = New Global.System.Data.DataColumn("MTotalCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTotalCost)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMID}, true))
            Me.columnMID.AutoIncrement = true
            Me.columnMID.AutoIncrementSeed = -1
            Me.columnMID.AutoIncrementStep = -1
            Me.columnMID.AllowDBNull = false
            Me.columnMID.ReadOnly = true
            Me.columnMID.Unique = true
            Me.columnMVoucherName.MaxLength = 50
            Me.columnMVoucherType.MaxLength = 50
            Me.columnMParty.MaxLength = 250
            Me.columnMTaxNo.MaxLength = 50
            Me.columnMReference.MaxLength = 2147483647
            Me.columnMPriceList.MaxLength = 50
            Me.columnMEmployee.MaxLength = 50
            Me.columnMMop.MaxLength = 50
            Me.columnMUser.MaxLength = 50
            Me.columnMBranch.MaxLength = 50
            Me.columnMItemName.MaxLength = 100
            Me.columnMItemNameOthLang.MaxLength = 100
            Me.columnMItemCode.MaxLength = 100
            Me.columnMBarcode.MaxLength = 100
            Me.columnMModeOfItem.MaxLength = 50
            Me.columnMUnit.MaxLength = 50
            Me.columnMCategory.MaxLength = 50
            Me.columnMManufacturer.MaxLength = 50
            Me.columnMRack.MaxLength = 50
            Me.columnMBatchCode.MaxLength = 50
            Me.columnMTaxClass.MaxLength = 50
            Me.columnMLineDescription.MaxLength = 2147483647
            Me.columnMProcessingStatus.MaxLength = 50
            Me.columnMBatchStatus.MaxLength = 50
            Me.columnMUnitConvStatus.MaxLength = 50
            Me.columnMDestinationBranch.MaxLength = 50
            Me.columnMTransactionBranch.MaxLength = 50
            Me.columnMProcessStatus.MaxLength = 50
            Me.columnMItemDescription.MaxLength = 2147483647
            Me.columnMImportingReference.MaxLength = 100
            Me.columnMPartyItemReference.MaxLength = 100
            Me.columnMWarranty.MaxLength = 100
            Me.columnMCountryOfOrigin.MaxLength = 100
            Me.columnMCustomize1.MaxLength = 100
            Me.columnMCustomize2.MaxLength = 100
            Me.columnMCustomize3.MaxLength = 100
            Me.columnMImportVoucher.MaxLength = 100
            Me.columnMImportVoucherNo.MaxLength = 100
            Me.columnMImportVoucherReference.MaxLength = 2147483647
            Me.columnMStkLocation.MaxLength = 150
            Me.columnMTransferVerify.MaxLength = 250
            Me.columnMProjectRef.MaxLength = 100
            Me.columnMArea.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewTransactionsTBLRow() As TransactionsTBLRow
            Return CType(Me.NewRow,TransactionsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TransactionsTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TransactionsTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TransactionsTBLRowChangedEvent) Is Nothing) Then
                RaiseEvent TransactionsTBLRowChanged(Me, New TransactionsTBLRowChangeEvent(CType(e.Row,TransactionsTBLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TransactionsTBLRowChangingEvent) Is Nothing) Then
                RaiseEvent TransactionsTBLRowChanging(Me, New TransactionsTBLRowChangeEvent(CType(e.Row,TransactionsTBLRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
