Namespace HomeDeliveryServiceDataSetTableAdapters
    
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipA" & _
                "ttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipT" & _
                "el2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EditDate" & _
                ", Counter, IsSync, Terminal, Cash, Cashier, TotalQty, Change, DocumentTime, Card," & _
                " Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1," & _
                " BankChargesType, Point1, Point2, Point3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         PointMe" & _
                "thod, Points, PointAmount, AllowPoint, UploadDate, PointExcludeDiscount, Superviso" & _
                "rLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, Discount" & _
                "Login, ItemDiscount, NetAmount, PointCollect, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Sta" & _
                "tus, Pax, Type, ReceiptNo, IsHold, CentBalance, IsPrinted, TableOriginal, PrintCo" & _
                "unt, HoldPrintCount, Entertainment, RefHoldSales, RefundReceiptNo, TableSection, " & _
                "deposit, TerminalHold, OrderSeq, IsExportCSV, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Dep" & _
                "ositCash, DepositCard, DepositOther, DepositNo, ReSync, IsPDASync, AcDiscountCode" & _
                ", Reason, IsDepositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemar" & _
                "k, IsDepositRefund, InCardNo, InCardName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         InC" & _
                "ardOpenPointBalance, InCardPointCollect, InCardPointBalance, InCardAmountAvailabl" & _
                "e, InCardSaleApprovalNo, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointR" & _
                "edeem, IsGSTReg, fGSTAmt, fGSTAmtExc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Ta" & _
                "x1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, " & _
                "fGstRate, IsGSTFullTaxInv, InCardOpenCreditBalance, CustomerName, OrderStatus, Sh" & _
                "oppe2GoOrderID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         SolvaDexPaymentStatus, Email, AcDocumentChannelI" & _
                "D, AcDocumentChannelOrderID, IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableS" & _
                "LT, InCardIsUploadFailed, InCardUploadFailedLog, ParcelHandlingMethod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & _
                "     AcReferralID, POSMallCustCardNo, POSMallCustMobile, ReferralID, InCard_MXP, In" & _
                "Card_OXP, InCard_BXP, TotalItemBasePoint, TotalItemBonusPoint, AcVendorChannelID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            AcCSM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  (ReceiptNo = @sDocNo) OR (DocumentN" & _
                "o = @sDocNo)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipA" & _
                "ttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipT" & _
                "el2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EditDate" & _
                ", Counter, IsSync, Terminal, Cash, Cashier, TotalQty, Change, DocumentTime, Card," & _
                " Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1," & _
                " BankChargesType, Point1, Point2, Point3, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         PointMe" & _
                "thod, Points, PointAmount, AllowPoint, UploadDate, PointExcludeDiscount, Superviso" & _
                "rLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, Discount" & _
                "Login, ItemDiscount, NetAmount, PointCollect, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Sta" & _
                "tus, Pax, Type, ReceiptNo, IsHold, CentBalance, IsPrinted, TableOriginal, PrintCo" & _
                "unt, HoldPrintCount, Entertainment, RefHoldSales, RefundReceiptNo, TableSection, " & _
                "deposit, TerminalHold, OrderSeq, IsExportCSV, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Dep" & _
                "ositCash, DepositCard, DepositOther, DepositNo, ReSync, IsPDASync, AcDiscountCode" & _
                ", Reason, IsDepositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemar" & _
                "k, IsDepositRefund, InCardNo, InCardName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         InC" & _
                "ardOpenPointBalance, InCardPointCollect, InCardPointBalance, InCardAmountAvailabl" & _
                "e, InCardSaleApprovalNo, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointR" & _
                "edeem, IsGSTReg, fGSTAmt, fGSTAmtExc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Ta" & _
                "x1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, " & _
                "fGstRate, IsGSTFullTaxInv, InCardOpenCreditBalance, CustomerName, OrderStatus, Sh" & _
                "oppe2GoOrderID, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         SolvaDexPaymentStatus, Email, AcDocumentChannelI" & _
                "D, AcDocumentChannelOrderID, IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableS" & _
                "LT, InCardIsUploadFailed, InCardUploadFailedLog, ParcelHandlingMethod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & _
                "     AcReferralID, POSMallCustCardNo, POSMallCustMobile, ReferralID, InCard_MXP, In" & _
                "Card_OXP, InCard_BXP, TotalItemBasePoint, TotalItemBonusPoint, AcVendorChannelID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            AcCSM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE  DocumentNo = @sDocNo"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overridable Overloads Function FillByReceiptNoORDocNo(ByVal dataTable As HomeDeliveryServiceDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo, String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overridable Overloads Function GetDataByReceiptNoORDocNo(ByVal sDocNo As String) As HomeDeliveryServiceDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo, String)
            End If
            Dim dataTable As HomeDeliveryServiceDataSet.AcCSMDataTable = New HomeDeliveryServiceDataSet.AcCSMDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overridable Overloads Function FillByDocNo(ByVal dataTable As HomeDeliveryServiceDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo, String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overridable Overloads Function GetDataByDocNo(ByVal sDocNo As String) As HomeDeliveryServiceDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo, String)
            End If
            Dim dataTable As HomeDeliveryServiceDataSet.AcCSMDataTable = New HomeDeliveryServiceDataSet.AcCSMDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataTable As HomeDeliveryServiceDataSet.AcCSMDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataSet As HomeDeliveryServiceDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSM")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
