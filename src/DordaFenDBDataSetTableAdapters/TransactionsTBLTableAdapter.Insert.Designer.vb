Namespace DordaFenDBDataSetTableAdapters
    
    Partial Public Class TransactionsTBLTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal MTotalCost As Global.System.Nullable(Of Decimal)) As Integer
            If (MVoucherName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(MVoucherName,String)
            End If
            If (MVoucherType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MVoucherType,String)
            End If
            If (MInvNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(MInvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (MParty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MParty,String)
            End If
            If (MTaxNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MTaxNo,String)
            End If
            If (MReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MReference,String)
            End If
            If (MDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MTime.Value,Global.System.TimeSpan)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MPriceList Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MPriceList,String)
            End If
            If (MEmployee Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MEmployee,String)
            End If
            If (MMop Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MMop,String)
            End If
            If (MUser Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MUser,String)
            End If
            If (MBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MBranch,String)
            End If
            If (MSlNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MSlNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MItemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MItemName,String)
            End If
            If (MItemNameOthLang Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MItemNameOthLang,String)
            End If
            If (MItemCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MItemCode,String)
            End If
            If (MBarcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MBarcode,String)
            End If
            If (MModeOfItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MModeOfItem,String)
            End If
            If (MUnit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MUnit,String)
            End If
            If (MCategory Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MCategory,String)
            End If
            If (MManufacturer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MManufacturer,String)
            End If
            If (MRack Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MRack,String)
            End If
            If (MBatchCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MBatchCode,String)
            End If
            If (MBatchPackingDt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(MBatchPackingDt.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (MBatchExpiry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(MBatchExpiry.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (MTaxClass Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(MTaxClass,String)
            End If
            If (MTaxPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(MTaxPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (MQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(MQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (MQtyIN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MQtyIN.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (MQtyOUT.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(MQtyOUT.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (MRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(MRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MDiscountPercPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MDiscountPercPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MDiscAmtPerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MDiscAmtPerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MTaxableRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (MTaxRatePerItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(MTaxRatePerItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (MTaxableRateWithTax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(MTaxableRateWithTax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (MSgstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(MSgstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MSgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MSgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (MCgstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(MCgstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (MCgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MCgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (MIGstPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(MIGstPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (MIgstAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(MIgstAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MCessPer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MCessPer.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MCessAmtTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MCessAmtTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MGrandTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MGrandTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (MDiscountTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(MDiscountTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (MTaxableTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(MTaxableTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (MTaxTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(MTaxTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (MNetTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(MNetTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (MCostRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(MCostRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (MSalesRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(MSalesRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (MWholeSaleRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(MWholeSaleRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (MMrpRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(MMrpRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (MProfitPerQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(MProfitPerQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (MProfitTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(MProfitTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (MLineDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(MLineDescription,String)
            End If
            If (MProcessingStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(MProcessingStatus,String)
            End If
            If (MBatchStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(MBatchStatus,String)
            End If
            If (MUnitConvStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(MUnitConvStatus,String)
            End If
            If (MQtyCombalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(MQtyCombalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (MDestinationBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(MDestinationBranch,String)
            End If
            If (MTransactionBranch Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(MTransactionBranch,String)
            End If
            If (MProcessStatus Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(MProcessStatus,String)
            End If
            If (MItemDescription Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(MItemDescription,String)
            End If
            If (MImportingReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(MImportingReference,String)
            End If
            If (MPartyItemReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(MPartyItemReference,String)
            End If
            If (MWarranty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(MWarranty,String)
            End If
            If (MCountryOfOrigin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(MCountryOfOrigin,String)
            End If
            If (MCustomize1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(MCustomize1,String)
            End If
            If (MCustomize2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(MCustomize2,String)
            End If
            If (MCustomize3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(MCustomize3,String)
            End If
            If (MImportVoucher Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MImportVoucher,String)
            End If
            If (MImportVoucherNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(MImportVoucherNo,String)
            End If
            If (MImportVoucherReference Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(MImportVoucherReference,String)
            End If
            If (MImportVoucherDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(MImportVoucherDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (MStkLocation Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(MStkLocation,String)
            End If
            If (MTransferVerify Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(MTransferVerify,String)
            End If
            If (MProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(MProjectRef,String)
            End If
            If (MArea Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(MArea,String)
            End If
            If (MTotalCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(MTotalCost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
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
