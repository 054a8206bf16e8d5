Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal MVoucherName As String,  _
                    ByVal MVoucherType As String,  _
                    ByVal MInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal MParty As String,  _
                    ByVal MTaxNo As String,  _
                    ByVal MReference As String,  _
                    ByVal MDate As Global.System.Nullable(Of Date),  _
                    ByVal MTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal MPriceList As String,  _
                    ByVal MEmployee As String,  _
                    ByVal MMop As String,  _
                    ByVal MUser As String,  _
                    ByVal MBranch As String,  _
                    ByVal MSlNo As Global.System.Nullable(Of Integer),  _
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
                    ByVal MBatchPackingDt As Global.System.Nullable(Of Date),  _
                    ByVal MBatchExpiry As Global.System.Nullable(Of Date),  _
                    ByVal MTaxClass As String,  _
                    ByVal MTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MQtyIN As Global.System.Nullable(Of Decimal),  _
                    ByVal MQtyOUT As Global.System.Nullable(Of Decimal),  _
                    ByVal MRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscountPercPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal MSgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MSgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MCgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MIGstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MIgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal MCessAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MSalesRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MWholeSaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MMrpRate As Global.System.Nullable(Of Decimal),  _
                    ByVal MProfitPerQty As Global.System.Nullable(Of Decimal),  _
                    ByVal MProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal MLineDescription As String,  _
                    ByVal MProcessingStatus As String,  _
                    ByVal MBatchStatus As String,  _
                    ByVal MUnitConvStatus As String,  _
                    ByVal MQtyCombalance As Global.System.Nullable(Of Decimal),  _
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
                    ByVal MImportVoucherDate As Global.System.Nullable(Of Date),  _
                    ByVal MStkLocation As String,  _
                    ByVal MTransferVerify As String,  _
                    ByVal MProjectRef As String,  _
                    ByVal MArea As String,  _
                    ByVal MTotalCost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MID As Integer,  _
                    ByVal Original_MVoucherName As String,  _
                    ByVal Original_MVoucherType As String,  _
                    ByVal Original_MInvNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MParty As String,  _
                    ByVal Original_MTaxNo As String,  _
                    ByVal Original_MDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MTime As Global.System.Nullable(Of Global.System.TimeSpan),  _
                    ByVal Original_MPriceList As String,  _
                    ByVal Original_MEmployee As String,  _
                    ByVal Original_MMop As String,  _
                    ByVal Original_MUser As String,  _
                    ByVal Original_MBranch As String,  _
                    ByVal Original_MSlNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MItemName As String,  _
                    ByVal Original_MItemNameOthLang As String,  _
                    ByVal Original_MItemCode As String,  _
                    ByVal Original_MBarcode As String,  _
                    ByVal Original_MModeOfItem As String,  _
                    ByVal Original_MUnit As String,  _
                    ByVal Original_MCategory As String,  _
                    ByVal Original_MManufacturer As String,  _
                    ByVal Original_MRack As String,  _
                    ByVal Original_MBatchCode As String,  _
                    ByVal Original_MBatchPackingDt As Global.System.Nullable(Of Date),  _
                    ByVal Original_MBatchExpiry As Global.System.Nullable(Of Date),  _
                    ByVal Original_MTaxClass As String,  _
                    ByVal Original_MTaxPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQtyIN As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MQtyOUT As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscountPercPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscAmtPerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxRatePerItem As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableRateWithTax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCgstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MIGstPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MIgstAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCessPer As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCessAmtTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MGrandTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDiscountTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxableTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MTaxTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MNetTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MCostRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MSalesRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MWholeSaleRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MMrpRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProfitPerQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProfitTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MProcessingStatus As String,  _
                    ByVal Original_MBatchStatus As String,  _
                    ByVal Original_MUnitConvStatus As String,  _
                    ByVal Original_MQtyCombalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MDestinationBranch As String,  _
                    ByVal Original_MTransactionBranch As String,  _
                    ByVal Original_MProcessStatus As String,  _
                    ByVal Original_MImportingReference As String,  _
                    ByVal Original_MPartyItemReference As String,  _
                    ByVal Original_MWarranty As String,  _
                    ByVal Original_MCountryOfOrigin As String,  _
                    ByVal Original_MCustomize1 As String,  _
                    ByVal Original_MCustomize2 As String,  _
                    ByVal Original_MCustomize3 As String,  _
                    ByVal Original_MImportVoucher As String,  _
                    ByVal Original_MImportVoucherNo As String,  _
                    ByVal Original_MImportVoucherDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MStkLocation As String,  _
                    ByVal Original_MTransferVerify As String,  _
                    ByVal Original_MProjectRef As String,  _
                    ByVal Original_MArea As String,  _
                    ByVal Original_MTotalCost As Global.System.Nullable(Of Decimal)) As Integer
            Return Me.Update(MVoucherName, MVoucherType, MInvNo, MParty, MTaxNo, MReference, MDate, MTime, MPriceList, MEmployee, MMop, MUser, MBranch, MSlNo, MItemName, MItemNameOthLang, MItemCode, MBarcode, MModeOfItem, MUnit, MCategory, MManufacturer, MRack, MBatchCode, MBatchPackingDt, MBatchExpiry, MTaxClass, MTaxPer, MQty, MQtyIN, MQtyOUT, MRate, MDiscountPercPerItem, MDiscAmtPerItem, MTaxableRatePerItem, MTaxRatePerItem, MTaxableRateWithTax, MSgstPer, MSgstAmtTotal, MCgstPer, MCgstAmtTotal, MIGstPer, MIgstAmtTotal, MCessPer, MCessAmtTotal, MGrandTotal, MDiscountTotal, MTaxableTotal, MTaxTotal, MNetTotal, MCostRate, MSalesRate, MWholeSaleRate, MMrpRate, MProfitPerQty, MProfitTotal, MLineDescription, MProcessingStatus, MBatchStatus, MUnitConvStatus, MQtyCombalance, MDestinationBranch, MTransactionBranch, MProcessStatus, MItemDescription, MImportingReference, MPartyItemReference, MWarranty, MCountryOfOrigin, MCustomize1, MCustomize2, MCustomize3, MImportVoucher, MImportVoucherNo, MImportVoucherReference, MImportVoucherDate, MStkLocation, MTransferVerify, MProjectRef, MArea, MTotalCost, Original_MID, Original_MVoucherName, Original_MVoucherType, Original_MInvNo, Original_MParty, Original_MTaxNo, Original_MDate, Original_MTime, Original_MPriceList, Original_MEmployee, Original_MMop, Original_MUser, Original_MBranch, Original_MSlNo, Original_MItemName, Original_MItemNameOthLang, Original_MItemCode, Original_MBarcode, Original_MModeOfItem, Original_MUnit, Original_MCategory, Original_MManufacturer, Original_MRack, Original_MBatchCode, Original_MBatchPackingDt, Original_MBatchExpiry, Original_MTaxClass, Original_MTaxPer, Original_MQty, Original_MQtyIN, Original_MQtyOUT, Original_MRate, Original_MDiscountPercPerItem, Original_MDiscAmtPerItem, Original_MTaxableRatePerItem, Original_MTaxRatePerItem, Original_MTaxableRateWithTax, Original_MSgstPer, Original_MSgstAmtTotal, Original_MCgstPer, Original_MCgstAmtTotal, Original_MIGstPer, Original_MIgstAmtTotal, Original_MCessPer, Original_MCessAmtTotal, Original_MGrandTotal, Original_MDiscountTotal, Original_MTaxableTotal, Original_MTaxTotal, Original_MNetTotal, Original_MCostRate, Original_MSalesRate, Original_MWholeSaleRate, Original_MMrpRate, Original_MProfitPerQty, Original_MProfitTotal, Original_MProcessingStatus, Original_MBatchStatus, Original_MUnitConvStatus, Original_MQtyCombalance, Original_MDestinationBranch, Original_MTransactionBranch, Original_MProcessStatus, Original_MImportingReference, Original_MPartyItemReference, Original_MWarranty, Original_MCountryOfOrigin, Original_MCustomize1, Original_MCustomize2, Original_MCustomize3, Original_MImportVoucher, Original_MImportVoucherNo, Original_MImportVoucherDate, Original_MStkLocation, Original_MTransferVerify, Original_MProjectRef, Original_MArea, Original_MTotalCost, Original_MID)
        End Function
    End Class
    
End Namespace
