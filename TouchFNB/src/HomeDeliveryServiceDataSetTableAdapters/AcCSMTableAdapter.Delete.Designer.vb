Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_CardID As String,  _
                    ByVal Original_DocumentDate As Date,  _
                    ByVal Original_SalesPerson As String,  _
                    ByVal Original_Area As String,  _
                    ByVal Original_ShipVia As String,  _
                    ByVal Original_ShipAttention As String,  _
                    ByVal Original_ShipAddress1 As String,  _
                    ByVal Original_ShipAddress2 As String,  _
                    ByVal Original_ShipAddress3 As String,  _
                    ByVal Original_ShipAddress4 As String,  _
                    ByVal Original_ShipTel1 As String,  _
                    ByVal Original_ShipTel2 As String,  _
                    ByVal Original_Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Remark As String,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As Date,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As Date,  _
                    ByVal Original_Counter As String,  _
                    ByVal Original_IsSync As String,  _
                    ByVal Original_Terminal As String,  _
                    ByVal Original_Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Cashier As String,  _
                    ByVal Original_TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Change As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Other As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardNo As String,  _
                    ByVal Original_BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ApprovalCode As String,  _
                    ByVal Original_CardType As String,  _
                    ByVal Original_CardAccount As String,  _
                    ByVal Original_TableNo As String,  _
                    ByVal Original_Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BankChargesType As String,  _
                    ByVal Original_Point1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Point2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Point3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointMethod As String,  _
                    ByVal Original_Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AllowPoint As String,  _
                    ByVal Original_UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PointExcludeDiscount As String,  _
                    ByVal Original_SupervisorLogin As String,  _
                    ByVal Original_Void As String,  _
                    ByVal Original_IsVoidSync As String,  _
                    ByVal Original_TermID As String,  _
                    ByVal Original_JobNo As String,  _
                    ByVal Original_DeleteLogin As String,  _
                    ByVal Original_Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_VoidLogin As String,  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Status As String,  _
                    ByVal Original_Pax As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Type As String,  _
                    ByVal Original_ReceiptNo As String,  _
                    ByVal Original_IsHold As String,  _
                    ByVal Original_CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsPrinted As String,  _
                    ByVal Original_TableOriginal As String,  _
                    ByVal Original_PrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_HoldPrintCount As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RefHoldSales As String,  _
                    ByVal Original_RefundReceiptNo As String,  _
                    ByVal Original_TableSection As String,  _
                    ByVal Original_deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TerminalHold As String,  _
                    ByVal Original_OrderSeq As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsExportCSV As String,  _
                    ByVal Original_DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DepositNo As String,  _
                    ByVal Original_ReSync As String,  _
                    ByVal Original_IsPDASync As String,  _
                    ByVal Original_AcDiscountCode As String,  _
                    ByVal Original_Reason As String,  _
                    ByVal Original_IsDepositTransaction As String,  _
                    ByVal Original_DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsDepositVoid As String,  _
                    ByVal Original_IsDepositRefund As String,  _
                    ByVal Original_InCardNo As String,  _
                    ByVal Original_InCardName As String,  _
                    ByVal Original_InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal Original_InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCardSaleApprovalNo As String,  _
                    ByVal Original_InCardRedeemApprovalNo As String,  _
                    ByVal Original_InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal Original_IsGSTReg As String,  _
                    ByVal Original_fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsTax1CompoundTax As String,  _
                    ByVal Original_Tax1AcGstTaxCode As String,  _
                    ByVal Original_fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsGSTFullTaxInv As String,  _
                    ByVal Original_InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CustomerName As String,  _
                    ByVal Original_OrderStatus As String,  _
                    ByVal Original_SolvaDexOrderID As String,  _
                    ByVal Original_SolvaDexPaymentStatus As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_AcDocumentChannelID As String,  _
                    ByVal Original_AcDocumentChannelOrderID As String,  _
                    ByVal Original_IncardRemark1 As String,  _
                    ByVal Original_IncardRemark2 As String,  _
                    ByVal Original_IsEnableSVT As String,  _
                    ByVal Original_IsEnableSLT As String,  _
                    ByVal Original_InCardIsUploadFailed As String,  _
                    ByVal Original_InCardUploadFailedLog As String,  _
                    ByVal Original_ParcelHandlingMethod As String,  _
                    ByVal Original_AcReferralID As String,  _
                    ByVal Original_POSMallCustCardNo As String,  _
                    ByVal Original_POSMallCustMobile As String,  _
                    ByVal Original_ReferralID As String,  _
                    ByVal Original_InCard_MXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCard_OXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InCard_BXP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalItemBasePoint As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TotalItemBonusPoint As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AcVendorChannelID As String) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo, String)
            End If
            If (Original_CardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CardID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CardID, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DocumentDate, Date)
            If (Original_SalesPerson Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SalesPerson, String)
            End If
            If (Original_Area Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Area, String)
            End If
            If (Original_ShipVia Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ShipVia, String)
            End If
            If (Original_ShipAttention Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ShipAttention, String)
            End If
            If (Original_ShipAddress1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ShipAddress1, String)
            End If
            If (Original_ShipAddress2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ShipAddress2, String)
            End If
            If (Original_ShipAddress3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_ShipAddress3, String)
            End If
            If (Original_ShipAddress4 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_ShipAddress4, String)
            End If
            If (Original_ShipTel1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ShipTel1, String)
            End If
            If (Original_ShipTel2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ShipTel2, String)
            End If
            If (Original_Amount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Amount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Discount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Discount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Tax.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_Remark Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Remark, String)
            End If
            If (Original_CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CreateBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_CreateBy, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_CreateDate, Date)
            If (Original_EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EditBy")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_EditBy, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_EditDate, Date)
            If (Original_Counter Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Counter, String)
            End If
            If (Original_IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IsSync")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_IsSync, String)
            End If
            If (Original_Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Terminal")
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Terminal, String)
            End If
            If (Original_Cash.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Cash.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_Cashier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cashier")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Cashier, String)
            End If
            If (Original_TotalQty.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_TotalQty.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_Change.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Change.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_DocumentTime.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_DocumentTime.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_Card.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Card.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_Other.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Other.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_CardNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_CardNo, String)
            End If
            If (Original_BankCharges.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_BankCharges.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_ApprovalCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_ApprovalCode, String)
            End If
            If (Original_CardType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_CardType, String)
            End If
            If (Original_CardAccount Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_CardAccount, String)
            End If
            If (Original_TableNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_TableNo, String)
            End If
            If (Original_Tax1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Tax1.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_BankChargesType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_BankChargesType, String)
            End If
            If (Original_Point1.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Point1.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (Original_Point2.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Point2.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Original_Point3.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Point3.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_PointMethod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_PointMethod, String)
            End If
            If (Original_Points.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Points.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (Original_PointAmount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_PointAmount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (Original_AllowPoint Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_AllowPoint, String)
            End If
            If (Original_UploadDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_UploadDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(82).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_PointExcludeDiscount Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_PointExcludeDiscount, String)
            End If
            If (Original_SupervisorLogin Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_SupervisorLogin, String)
            End If
            If (Original_Void Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Void, String)
            End If
            If (Original_IsVoidSync Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_IsVoidSync, String)
            End If
            If (Original_TermID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_TermID, String)
            End If
            If (Original_JobNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(94).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_JobNo, String)
            End If
            If (Original_DeleteLogin Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_DeleteLogin, String)
            End If
            If (Original_Point4.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_Point4.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(98).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (Original_VoidLogin Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_VoidLogin, String)
            End If
            If (Original_DiscountLogin Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(102).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_DiscountLogin, String)
            End If
            If (Original_ItemDiscount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_ItemDiscount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(104).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_NetAmount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_NetAmount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(106).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_PointCollect.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_PointCollect.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(108).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_Status Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(110).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Status, String)
            End If
            If (Original_Pax.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Pax.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(112).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_Type Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(114).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Type, String)
            End If
            If (Original_ReceiptNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(116).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_ReceiptNo, String)
            End If
            If (Original_IsHold Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(118).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_IsHold, String)
            End If
            If (Original_CentBalance.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_CentBalance.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(120).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_IsPrinted Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(122).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_IsPrinted, String)
            End If
            If (Original_TableOriginal Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(124).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_TableOriginal, String)
            End If
            If (Original_PrintCount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_PrintCount.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_HoldPrintCount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_HoldPrintCount.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_Entertainment.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Entertainment.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_RefHoldSales Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_RefHoldSales, String)
            End If
            If (Original_RefundReceiptNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(134).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_RefundReceiptNo, String)
            End If
            If (Original_TableSection Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(136).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_TableSection, String)
            End If
            If (Original_deposit.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_deposit.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(138).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (Original_TerminalHold Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(140).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_TerminalHold, String)
            End If
            If (Original_OrderSeq.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_OrderSeq.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(142).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_IsExportCSV Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(144).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_IsExportCSV, String)
            End If
            If (Original_DepositCash.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_DepositCash.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositCard.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_DepositCard.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(148).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositOther.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_DepositOther.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(150).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_DepositNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_DepositNo, String)
            End If
            If (Original_ReSync Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_ReSync, String)
            End If
            If (Original_IsPDASync Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(156).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_IsPDASync, String)
            End If
            If (Original_AcDiscountCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_AcDiscountCode, String)
            End If
            If (Original_Reason Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(160).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_Reason, String)
            End If
            If (Original_IsDepositTransaction Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_IsDepositTransaction, String)
            End If
            If (Original_DepositCollectionDate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_DepositCollectionDate.Value, Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(164).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_IsDepositVoid Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(166).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_IsDepositVoid, String)
            End If
            If (Original_IsDepositRefund Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_IsDepositRefund, String)
            End If
            If (Original_InCardNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_InCardNo, String)
            End If
            If (Original_InCardName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_InCardName, String)
            End If
            If (Original_InCardOpenPointBalance.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_InCardOpenPointBalance.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardPointCollect.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_InCardPointCollect.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardPointBalance.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_InCardPointBalance.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(178).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardAmountAvailable.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_InCardAmountAvailable.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(180).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardSaleApprovalNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(182).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_InCardSaleApprovalNo, String)
            End If
            If (Original_InCardRedeemApprovalNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(184).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_InCardRedeemApprovalNo, String)
            End If
            If (Original_InCardRedeemAmount.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_InCardRedeemAmount.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(186).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_InCardPointRedeem.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_InCardPointRedeem.Value, Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(188).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_IsGSTReg Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(190).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_IsGSTReg, String)
            End If
            If (Original_fGSTAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_fGSTAmt.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_fGSTAmtExc.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_fGSTAmtExc.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(194).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax1fGSTAmt.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_Tax1fGSTAmt.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(196).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax1WGST.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_Tax1WGST.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_Tax1WOGST.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_Tax1WOGST.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_fGSTAmtDep.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Original_fGSTAmtDep.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(202).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(204).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(205).Value = CType(Original_IsTax1CompoundTax, String)
            End If
            If (Original_Tax1AcGstTaxCode Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(206).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(207).Value = CType(Original_Tax1AcGstTaxCode, String)
            End If
            If (Original_fGstRate.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(209).Value = CType(Original_fGstRate.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(208).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_IsGSTFullTaxInv Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(210).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(211).Value = CType(Original_IsGSTFullTaxInv, String)
            End If
            If (Original_InCardOpenCreditBalance.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(213).Value = CType(Original_InCardOpenCreditBalance.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(212).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_CustomerName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(214).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(215).Value = CType(Original_CustomerName, String)
            End If
            If (Original_OrderStatus Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(216).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(217).Value = CType(Original_OrderStatus, String)
            End If
            If (Original_SolvaDexOrderID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(218).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(219).Value = CType(Original_SolvaDexOrderID, String)
            End If
            If (Original_SolvaDexPaymentStatus Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(220).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(221).Value = CType(Original_SolvaDexPaymentStatus, String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(222).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(223).Value = CType(Original_Email, String)
            End If
            If (Original_AcDocumentChannelID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AcDocumentChannelID")
            Else
                Me.Adapter.DeleteCommand.Parameters(224).Value = CType(Original_AcDocumentChannelID, String)
            End If
            If (Original_AcDocumentChannelOrderID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(225).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(226).Value = CType(Original_AcDocumentChannelOrderID, String)
            End If
            If (Original_IncardRemark1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(227).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(228).Value = CType(Original_IncardRemark1, String)
            End If
            If (Original_IncardRemark2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(229).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(230).Value = CType(Original_IncardRemark2, String)
            End If
            If (Original_IsEnableSVT Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(231).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(232).Value = CType(Original_IsEnableSVT, String)
            End If
            If (Original_IsEnableSLT Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(233).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(234).Value = CType(Original_IsEnableSLT, String)
            End If
            If (Original_InCardIsUploadFailed Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(235).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(236).Value = CType(Original_InCardIsUploadFailed, String)
            End If
            If (Original_InCardUploadFailedLog Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(237).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(238).Value = CType(Original_InCardUploadFailedLog, String)
            End If
            If (Original_ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(239).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(240).Value = CType(Original_ParcelHandlingMethod, String)
            End If
            If (Original_AcReferralID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(241).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(242).Value = CType(Original_AcReferralID, String)
            End If
            If (Original_POSMallCustCardNo Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(243).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(244).Value = CType(Original_POSMallCustCardNo, String)
            End If
            If (Original_POSMallCustMobile Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(245).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(246).Value = CType(Original_POSMallCustMobile, String)
            End If
            If (Original_ReferralID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(247).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(248).Value = CType(Original_ReferralID, String)
            End If
            If (Original_InCard_MXP.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = CType(Original_InCard_MXP.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(249).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(250).Value = Global.System.DBNull.Value
            End If
            If (Original_InCard_OXP.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = CType(Original_InCard_OXP.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(251).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_InCard_BXP.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = CType(Original_InCard_BXP.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(253).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalItemBasePoint.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = CType(Original_TotalItemBasePoint.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(255).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalItemBonusPoint.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = CType(Original_TotalItemBonusPoint.Value, Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(257).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_AcVendorChannelID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(259).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(260).Value = CType(Original_AcVendorChannelID, String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
