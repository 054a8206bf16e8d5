Namespace DordaFenDBDataSetTableAdapters

    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal MVoucherName As String, ByVal MVoucherType As String, ByVal MInvNo As Global.System.Nullable(Of Integer), ByVal MParty As String, ByVal MTaxNo As String, ByVal MReference As String, ByVal MDate As Global.System.Nullable(Of Date), ByVal MTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal MPriceList As String, ByVal MEmployee As String, ByVal MMop As String, ByVal MUser As String, ByVal MBranch As String, ByVal MSlNo As Global.System.Nullable(Of Integer), ByVal MItemName As String, ByVal MItemNameOthLang As String, ByVal MItemCode As String, ByVal MBarcode As String, ByVal MModeOfItem As String, ByVal MUnit As String, ByVal MCategory As String, ByVal MManufacturer As String, ByVal MRack As String, ByVal MBatchCode As String, ByVal MBatchPackingDt As Global.System.Nullable(Of Date), ByVal MBatchExpiry As Global.System.Nullable(Of Date), ByVal MTaxClass As String, ByVal MTaxPer As Global.System.Nullable(Of Decimal), ByVal MQty As Global.System.Nullable(Of Decimal), ByVal MQtyIN As Global.System.Nullable(Of Decimal), ByVal MQtyOUT As Global.System.Nullable(Of Decimal), ByVal MRate As Global.System.Nullable(Of Decimal), ByVal MDiscountPercPerItem As Global.System.Nullable(Of Decimal), ByVal MDiscAmtPerItem As Global.System.Nullable(Of Decimal), ByVal MTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal MTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal MTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal MSgstPer As Global.System.Nullable(Of Decimal), ByVal MSgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MCgstPer As Global.System.Nullable(Of Decimal), ByVal MCgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MIGstPer As Global.System.Nullable(Of Decimal), ByVal MIgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal MCessPer As Global.System.Nullable(Of Decimal), ByVal MCessAmtTotal As Global.System.Nullable(Of Decimal), ByVal MGrandTotal As Global.System.Nullable(Of Decimal), ByVal MDiscountTotal As Global.System.Nullable(Of Decimal), ByVal MTaxableTotal As Global.System.Nullable(Of Decimal), ByVal MTaxTotal As Global.System.Nullable(Of Decimal), ByVal MNetTotal As Global.System.Nullable(Of Decimal), ByVal MCostRate As Global.System.Nullable(Of Decimal), ByVal MSalesRate As Global.System.Nullable(Of Decimal), ByVal MWholeSaleRate As Global.System.Nullable(Of Decimal), ByVal MMrpRate As Global.System.Nullable(Of Decimal), ByVal MProfitPerQty As Global.System.Nullable(Of Decimal), ByVal MProfitTotal As Global.System.Nullable(Of Decimal), ByVal MLineDescription As String, ByVal MProcessingStatus As String, ByVal MBatchStatus As String, ByVal MUnitConvStatus As String, ByVal MQtyCombalance As Global.System.Nullable(Of Decimal), ByVal MDestinationBranch As String, ByVal MTransactionBranch As String, ByVal MProcessStatus As String, ByVal MItemDescription As String, ByVal MImportingReference As String, ByVal MPartyItemReference As String, ByVal MWarranty As String, ByVal MCountryOfOrigin As String, ByVal MCustomize1 As String, ByVal MCustomize2 As String, ByVal MCustomize3 As String, ByVal MImportVoucher As String, ByVal MImportVoucherNo As String, ByVal MImportVoucherReference As String, ByVal MImportVoucherDate As Global.System.Nullable(Of Date), ByVal MStkLocation As String, ByVal MTransferVerify As String, ByVal MProjectRef As String, ByVal MArea As String, ByVal MTotalCost As Global.System.Nullable(Of Decimal), ByVal Original_MID As Integer, ByVal Original_MVoucherName As String, ByVal Original_MVoucherType As String, ByVal Original_MInvNo As Global.System.Nullable(Of Integer), ByVal Original_MParty As String, ByVal Original_MTaxNo As String, ByVal Original_MDate As Global.System.Nullable(Of Date), ByVal Original_MTime As Global.System.Nullable(Of Global.System.TimeSpan), ByVal Original_MPriceList As String, ByVal Original_MEmployee As String, ByVal Original_MMop As String, ByVal Original_MUser As String, ByVal Original_MBranch As String, ByVal Original_MSlNo As Global.System.Nullable(Of Integer), ByVal Original_MItemName As String, ByVal Original_MItemNameOthLang As String, ByVal Original_MItemCode As String, ByVal Original_MBarcode As String, ByVal Original_MModeOfItem As String, ByVal Original_MUnit As String, ByVal Original_MCategory As String, ByVal Original_MManufacturer As String, ByVal Original_MRack As String, ByVal Original_MBatchCode As String, ByVal Original_MBatchPackingDt As Global.System.Nullable(Of Date), ByVal Original_MBatchExpiry As Global.System.Nullable(Of Date), ByVal Original_MTaxClass As String, ByVal Original_MTaxPer As Global.System.Nullable(Of Decimal), ByVal Original_MQty As Global.System.Nullable(Of Decimal), ByVal Original_MQtyIN As Global.System.Nullable(Of Decimal), ByVal Original_MQtyOUT As Global.System.Nullable(Of Decimal), ByVal Original_MRate As Global.System.Nullable(Of Decimal), ByVal Original_MDiscountPercPerItem As Global.System.Nullable(Of Decimal), ByVal Original_MDiscAmtPerItem As Global.System.Nullable(Of Decimal), ByVal Original_MTaxableRatePerItem As Global.System.Nullable(Of Decimal), ByVal Original_MTaxRatePerItem As Global.System.Nullable(Of Decimal), ByVal Original_MTaxableRateWithTax As Global.System.Nullable(Of Decimal), ByVal Original_MSgstPer As Global.System.Nullable(Of Decimal), ByVal Original_MSgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal Original_MCgstPer As Global.System.Nullable(Of Decimal), ByVal Original_MCgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal Original_MIGstPer As Global.System.Nullable(Of Decimal), ByVal Original_MIgstAmtTotal As Global.System.Nullable(Of Decimal), ByVal Original_MCessPer As Global.System.Nullable(Of Decimal), ByVal Original_MCessAmtTotal As Global.System.Nullable(Of Decimal), ByVal Original_MGrandTotal As Global.System.Nullable(Of Decimal), ByVal Original_MDiscountTotal As Global.System.Nullable(Of Decimal), ByVal Original_MTaxableTotal As Global.System.Nullable(Of Decimal), ByVal Original_MTaxTotal As Global.System.Nullable(Of Decimal), ByVal Original_MNetTotal As Global.System.Nullable(Of Decimal), ByVal Original_MCostRate As Global.System.Nullable(Of Decimal), ByVal Original_MSalesRate As Global.System.Nullable(Of Decimal), ByVal Original_MWholeSaleRate As Global.System.Nullable(Of Decimal), ByVal Original_MMrpRate As Global.System.Nullable(Of Decimal), ByVal Original_MProfitPerQty As Global.System.Nullable(Of Decimal), ByVal Original_MProfitTotal As Global.System.Nullable(Of Decimal), ByVal Original_MProcessingStatus As String, ByVal Original_MBatchStatus As String, ByVal Original_MUnitConvStatus As String, ByVal Original_MQtyCombalance As Global.System.Nullable(Of Decimal), ByVal Original_MDestinationBranch As String, ByVal Original_MTransactionBranch As String, ByVal Original_MProcessStatus As String, ByVal Original_MImportingReference As String, ByVal Original_MPartyItemReference As String, ByVal Original_MWarranty As String, ByVal Original_MCountryOfOrigin As String, ByVal Original_MCustomize1 As String, ByVal Original_MCustomize2 As String, ByVal Original_MCustomize3 As String, ByVal Original_MImportVoucher As String, ByVal Original_MImportVoucherNo As String, ByVal Original_MImportVoucherDate As Global.System.Nullable(Of Date), ByVal Original_MStkLocation As String, ByVal Original_MTransferVerify As String, ByVal Original_MProjectRef As String, ByVal Original_MArea As String, ByVal Original_MTotalCost As Global.System.Nullable(Of Decimal), ByVal MID As Integer) As Integer
            If (MVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(MVoucherName, String)
            End If
            If (MVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MVoucherType, String)
            End If
            If (MInvNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(MInvNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MParty, String)
            End If
            If (MTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MTaxNo, String)
            End If
            If (MReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MReference, String)
            End If
            If (MDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MTime.Value, Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MPriceList, String)
            End If
            If (MEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MEmployee, String)
            End If
            If (MMop Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MMop, String)
            End If
            If (MUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MUser, String)
            End If
            If (MBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MBranch, String)
            End If
            If (MSlNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MSlNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MItemName, String)
            End If
            If (MItemNameOthLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MItemNameOthLang, String)
            End If
            If (MItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MItemCode, String)
            End If
            If (MBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MBarcode, String)
            End If
            If (MModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MModeOfItem, String)
            End If
            If (MUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MUnit, String)
            End If
            If (MCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MCategory, String)
            End If
            If (MManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MManufacturer, String)
            End If
            If (MRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MRack, String)
            End If
            If (MBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MBatchCode, String)
            End If
            If (MBatchPackingDt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(MBatchPackingDt.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MBatchExpiry.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(MBatchExpiry.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(MTaxClass, String)
            End If
            If (MTaxPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(MTaxPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(MQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (MQtyIN.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MQtyIN.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MQtyOUT.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(MQtyOUT.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(MRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MDiscountPercPerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MDiscountPercPerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MDiscAmtPerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MDiscAmtPerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRatePerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(MTaxableRatePerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (MTaxRatePerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(MTaxRatePerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRateWithTax.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(MTaxableRateWithTax.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSgstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(MSgstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MSgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MCgstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(MCgstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MCgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MCgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MIGstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(MIGstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (MIgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(MIgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MCessPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MCessPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MCessAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(MCessAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MGrandTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MGrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (MDiscountTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(MDiscountTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MTaxableTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(MTaxableTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MTaxTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(MTaxTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MNetTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(MNetTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCostRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(MCostRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (MSalesRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(MSalesRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (MWholeSaleRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(MWholeSaleRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MMrpRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(MMrpRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MProfitPerQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(MProfitPerQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MProfitTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(MProfitTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (MLineDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(MLineDescription, String)
            End If
            If (MProcessingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(MProcessingStatus, String)
            End If
            If (MBatchStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(MBatchStatus, String)
            End If
            If (MUnitConvStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(MUnitConvStatus, String)
            End If
            If (MQtyCombalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(MQtyCombalance.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(MDestinationBranch, String)
            End If
            If (MTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(MTransactionBranch, String)
            End If
            If (MProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(MProcessStatus, String)
            End If
            If (MItemDescription Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(MItemDescription, String)
            End If
            If (MImportingReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(MImportingReference, String)
            End If
            If (MPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(MPartyItemReference, String)
            End If
            If (MWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(MWarranty, String)
            End If
            If (MCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(MCountryOfOrigin, String)
            End If
            If (MCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(MCustomize1, String)
            End If
            If (MCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(MCustomize2, String)
            End If
            If (MCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(MCustomize3, String)
            End If
            If (MImportVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(MImportVoucher, String)
            End If
            If (MImportVoucherNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(MImportVoucherNo, String)
            End If
            If (MImportVoucherReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(MImportVoucherReference, String)
            End If
            If (MImportVoucherDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(MImportVoucherDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(MStkLocation, String)
            End If
            If (MTransferVerify Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(MTransferVerify, String)
            End If
            If (MProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(MProjectRef, String)
            End If
            If (MArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(MArea, String)
            End If
            If (MTotalCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(MTotalCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_MID, Integer)
            If (Original_MVoucherName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_MVoucherName, String)
            End If
            If (Original_MVoucherType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_MVoucherType, String)
            End If
            If (Original_MInvNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_MInvNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_MParty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_MParty, String)
            End If
            If (Original_MTaxNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_MTaxNo, String)
            End If
            If (Original_MDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_MDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_MTime.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_MTime.Value, Global.System.TimeSpan)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (Original_MPriceList Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_MPriceList, String)
            End If
            If (Original_MEmployee Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_MEmployee, String)
            End If
            If (Original_MMop Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_MMop, String)
            End If
            If (Original_MUser Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_MUser, String)
            End If
            If (Original_MBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_MBranch, String)
            End If
            If (Original_MSlNo.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_MSlNo.Value, Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_MItemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_MItemName, String)
            End If
            If (Original_MItemNameOthLang Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_MItemNameOthLang, String)
            End If
            If (Original_MItemCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_MItemCode, String)
            End If
            If (Original_MBarcode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_MBarcode, String)
            End If
            If (Original_MModeOfItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_MModeOfItem, String)
            End If
            If (Original_MUnit Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_MUnit, String)
            End If
            If (Original_MCategory Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_MCategory, String)
            End If
            If (Original_MManufacturer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_MManufacturer, String)
            End If
            If (Original_MRack Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_MRack, String)
            End If
            If (Original_MBatchCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_MBatchCode, String)
            End If
            If (Original_MBatchPackingDt.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_MBatchPackingDt.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_MBatchExpiry.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_MBatchExpiry.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxClass Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_MTaxClass, String)
            End If
            If (Original_MTaxPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_MTaxPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_MQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_MQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_MQtyIN.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_MQtyIN.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_MQtyOUT.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_MQtyOUT.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_MRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_MRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscountPercPerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_MDiscountPercPerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscAmtPerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_MDiscAmtPerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableRatePerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_MTaxableRatePerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxRatePerItem.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_MTaxRatePerItem.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableRateWithTax.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_MTaxableRateWithTax.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_MSgstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_MSgstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_MSgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_MSgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_MCgstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_MCgstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_MCgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_MCgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_MIGstPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_MIGstPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_MIgstAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_MIgstAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_MCessPer.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_MCessPer.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_MCessAmtTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_MCessAmtTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_MGrandTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_MGrandTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_MDiscountTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_MDiscountTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxableTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_MTaxableTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_MTaxTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_MTaxTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_MNetTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_MNetTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_MCostRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_MCostRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_MSalesRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_MSalesRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_MWholeSaleRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_MWholeSaleRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_MMrpRate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_MMrpRate.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_MProfitPerQty.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_MProfitPerQty.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_MProfitTotal.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_MProfitTotal.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_MProcessingStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_MProcessingStatus, String)
            End If
            If (Original_MBatchStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_MBatchStatus, String)
            End If
            If (Original_MUnitConvStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_MUnitConvStatus, String)
            End If
            If (Original_MQtyCombalance.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_MQtyCombalance.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_MDestinationBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_MDestinationBranch, String)
            End If
            If (Original_MTransactionBranch Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_MTransactionBranch, String)
            End If
            If (Original_MProcessStatus Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_MProcessStatus, String)
            End If
            If (Original_MImportingReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_MImportingReference, String)
            End If
            If (Original_MPartyItemReference Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_MPartyItemReference, String)
            End If
            If (Original_MWarranty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_MWarranty, String)
            End If
            If (Original_MCountryOfOrigin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_MCountryOfOrigin, String)
            End If
            If (Original_MCustomize1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_MCustomize1, String)
            End If
            If (Original_MCustomize2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_MCustomize2, String)
            End If
            If (Original_MCustomize3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_MCustomize3, String)
            End If
            If (Original_MImportVoucher Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_MImportVoucher, String)
            End If
            If (Original_MImportVoucherNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_MImportVoucherNo, String)
            End If
            If (Original_MImportVoucherDate.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_MImportVoucherDate.Value, Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_MStkLocation Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_MStkLocation, String)
            End If
            If (Original_MTransferVerify Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_MTransferVerify, String)
            End If
            If (Original_MProjectRef Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_MProjectRef, String)
            End If
            If (Original_MArea Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_MArea, String)
            End If
            If (Original_MTotalCost.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_MTotalCost.Value, Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(236).Value = CType(MID, Integer)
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
