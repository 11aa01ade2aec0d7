Option Strict Off
Option Explicit On

Namespace FNBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AcCSMOnlineOrderTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AcCSMOnlineOrder"
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("CardID", "CardID")
            tableMapping.ColumnMappings.Add("DocumentDate", "DocumentDate")
            tableMapping.ColumnMappings.Add("SalesPerson", "SalesPerson")
            tableMapping.ColumnMappings.Add("Area", "Area")
            tableMapping.ColumnMappings.Add("ShipVia", "ShipVia")
            tableMapping.ColumnMappings.Add("ShipAttention", "ShipAttention")
            tableMapping.ColumnMappings.Add("ShipAddress1", "ShipAddress1")
            tableMapping.ColumnMappings.Add("ShipAddress2", "ShipAddress2")
            tableMapping.ColumnMappings.Add("ShipAddress3", "ShipAddress3")
            tableMapping.ColumnMappings.Add("ShipAddress4", "ShipAddress4")
            tableMapping.ColumnMappings.Add("ShipTel1", "ShipTel1")
            tableMapping.ColumnMappings.Add("ShipTel2", "ShipTel2")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("Discount", "Discount")
            tableMapping.ColumnMappings.Add("Tax", "Tax")
            tableMapping.ColumnMappings.Add("Remark", "Remark")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("Counter", "Counter")
            tableMapping.ColumnMappings.Add("IsSync", "IsSync")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Cash", "Cash")
            tableMapping.ColumnMappings.Add("Cashier", "Cashier")
            tableMapping.ColumnMappings.Add("TotalQty", "TotalQty")
            tableMapping.ColumnMappings.Add("Change", "Change")
            tableMapping.ColumnMappings.Add("DocumentTime", "DocumentTime")
            tableMapping.ColumnMappings.Add("Card", "Card")
            tableMapping.ColumnMappings.Add("Other", "Other")
            tableMapping.ColumnMappings.Add("CardNo", "CardNo")
            tableMapping.ColumnMappings.Add("BankCharges", "BankCharges")
            tableMapping.ColumnMappings.Add("ApprovalCode", "ApprovalCode")
            tableMapping.ColumnMappings.Add("CardType", "CardType")
            tableMapping.ColumnMappings.Add("CardAccount", "CardAccount")
            tableMapping.ColumnMappings.Add("TableNo", "TableNo")
            tableMapping.ColumnMappings.Add("Tax1", "Tax1")
            tableMapping.ColumnMappings.Add("BankChargesType", "BankChargesType")
            tableMapping.ColumnMappings.Add("Point1", "Point1")
            tableMapping.ColumnMappings.Add("Point2", "Point2")
            tableMapping.ColumnMappings.Add("Point3", "Point3")
            tableMapping.ColumnMappings.Add("PointMethod", "PointMethod")
            tableMapping.ColumnMappings.Add("Points", "Points")
            tableMapping.ColumnMappings.Add("PointAmount", "PointAmount")
            tableMapping.ColumnMappings.Add("AllowPoint", "AllowPoint")
            tableMapping.ColumnMappings.Add("UploadDate", "UploadDate")
            tableMapping.ColumnMappings.Add("PointExcludeDiscount", "PointExcludeDiscount")
            tableMapping.ColumnMappings.Add("SupervisorLogin", "SupervisorLogin")
            tableMapping.ColumnMappings.Add("Void", "Void")
            tableMapping.ColumnMappings.Add("IsVoidSync", "IsVoidSync")
            tableMapping.ColumnMappings.Add("TermID", "TermID")
            tableMapping.ColumnMappings.Add("JobNo", "JobNo")
            tableMapping.ColumnMappings.Add("DeleteLogin", "DeleteLogin")
            tableMapping.ColumnMappings.Add("Point4", "Point4")
            tableMapping.ColumnMappings.Add("VoidLogin", "VoidLogin")
            tableMapping.ColumnMappings.Add("DiscountLogin", "DiscountLogin")
            tableMapping.ColumnMappings.Add("ItemDiscount", "ItemDiscount")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("PointCollect", "PointCollect")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Pax", "Pax")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("ReceiptNo", "ReceiptNo")
            tableMapping.ColumnMappings.Add("IsHold", "IsHold")
            tableMapping.ColumnMappings.Add("CentBalance", "CentBalance")
            tableMapping.ColumnMappings.Add("IsPrinted", "IsPrinted")
            tableMapping.ColumnMappings.Add("TableOriginal", "TableOriginal")
            tableMapping.ColumnMappings.Add("PrintCount", "PrintCount")
            tableMapping.ColumnMappings.Add("HoldPrintCount", "HoldPrintCount")
            tableMapping.ColumnMappings.Add("Entertainment", "Entertainment")
            tableMapping.ColumnMappings.Add("RefHoldSales", "RefHoldSales")
            tableMapping.ColumnMappings.Add("RefundReceiptNo", "RefundReceiptNo")
            tableMapping.ColumnMappings.Add("TableSection", "TableSection")
            tableMapping.ColumnMappings.Add("deposit", "deposit")
            tableMapping.ColumnMappings.Add("TerminalHold", "TerminalHold")
            tableMapping.ColumnMappings.Add("OrderSeq", "OrderSeq")
            tableMapping.ColumnMappings.Add("IsExportCSV", "IsExportCSV")
            tableMapping.ColumnMappings.Add("DepositCash", "DepositCash")
            tableMapping.ColumnMappings.Add("DepositCard", "DepositCard")
            tableMapping.ColumnMappings.Add("DepositOther", "DepositOther")
            tableMapping.ColumnMappings.Add("DepositNo", "DepositNo")
            tableMapping.ColumnMappings.Add("ReSync", "ReSync")
            tableMapping.ColumnMappings.Add("IsPDASync", "IsPDASync")
            tableMapping.ColumnMappings.Add("AcDiscountCode", "AcDiscountCode")
            tableMapping.ColumnMappings.Add("Reason", "Reason")
            tableMapping.ColumnMappings.Add("FBTotal", "FBTotal")
            tableMapping.ColumnMappings.Add("KTotal", "KTotal")
            tableMapping.ColumnMappings.Add("IsDepositTransaction", "IsDepositTransaction")
            tableMapping.ColumnMappings.Add("DepositCollectionDate", "DepositCollectionDate")
            tableMapping.ColumnMappings.Add("IsDepositVoid", "IsDepositVoid")
            tableMapping.ColumnMappings.Add("DepositRemark", "DepositRemark")
            tableMapping.ColumnMappings.Add("IsDepositRefund", "IsDepositRefund")
            tableMapping.ColumnMappings.Add("InCardNo", "InCardNo")
            tableMapping.ColumnMappings.Add("InCardName", "InCardName")
            tableMapping.ColumnMappings.Add("InCardOpenPointBalance", "InCardOpenPointBalance")
            tableMapping.ColumnMappings.Add("InCardPointCollect", "InCardPointCollect")
            tableMapping.ColumnMappings.Add("InCardPointBalance", "InCardPointBalance")
            tableMapping.ColumnMappings.Add("InCardAmountAvailable", "InCardAmountAvailable")
            tableMapping.ColumnMappings.Add("InCardSaleApprovalNo", "InCardSaleApprovalNo")
            tableMapping.ColumnMappings.Add("InCardRedeemApprovalNo", "InCardRedeemApprovalNo")
            tableMapping.ColumnMappings.Add("InCardRedeemAmount", "InCardRedeemAmount")
            tableMapping.ColumnMappings.Add("InCardPointRedeem", "InCardPointRedeem")
            tableMapping.ColumnMappings.Add("IsGSTReg", "IsGSTReg")
            tableMapping.ColumnMappings.Add("fGSTAmt", "fGSTAmt")
            tableMapping.ColumnMappings.Add("fGSTAmtExc", "fGSTAmtExc")
            tableMapping.ColumnMappings.Add("Tax1fGSTAmt", "Tax1fGSTAmt")
            tableMapping.ColumnMappings.Add("Tax1WGST", "Tax1WGST")
            tableMapping.ColumnMappings.Add("Tax1WOGST", "Tax1WOGST")
            tableMapping.ColumnMappings.Add("fGSTAmtDep", "fGSTAmtDep")
            tableMapping.ColumnMappings.Add("IsTax1CompoundTax", "IsTax1CompoundTax")
            tableMapping.ColumnMappings.Add("Tam8NnEvcWdiMewb", "Tam8NnEvcWdiMewb")
            tableMapping.ColumnMappings.Add("fGstRate", "fGstRate")
            tableMapping.ColumnMappings.Add("IsGSTFullTaxInv", "IsGSTFullTaxInv")
            tableMapping.ColumnMappings.Add("InCardOpenCreditBalance", "InCardOpenCreditBalance")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("OrderStatus", "OrderStatus")
            tableMapping.ColumnMappings.Add("SolvaDexOrderID", "SolvaDexOrderID")
            tableMapping.ColumnMappings.Add("SolvaDexPaymentStatus", "SolvaDexPaymentStatus")
            tableMapping.ColumnMappings.Add("PaymentMethod", "PaymentMethod")
            tableMapping.ColumnMappings.Add("DeliveryType", "DeliveryType")
            tableMapping.ColumnMappings.Add("DriverType", "DriverType")
            tableMapping.ColumnMappings.Add("DeliveryOrderNo", "DeliveryOrderNo")
            tableMapping.ColumnMappings.Add("PreferredSlot", "PreferredSlot")
            tableMapping.ColumnMappings.Add("NextDayDelivery", "NextDayDelivery")
            tableMapping.ColumnMappings.Add("MemberCardNumber", "MemberCardNumber")
            tableMapping.ColumnMappings.Add("ShippingAddress1", "ShippingAddress1")
            tableMapping.ColumnMappings.Add("ShippingAddress2", "ShippingAddress2")
            tableMapping.ColumnMappings.Add("City", "City")
            tableMapping.ColumnMappings.Add("PostCode", "PostCode")
            tableMapping.ColumnMappings.Add("State", "State")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("AcDocumentChannelID", "AcDocumentChannelID")
            tableMapping.ColumnMappings.Add("AcDocumentChannelOrderID", "AcDocumentChannelOrderID")
            tableMapping.ColumnMappings.Add("IncardRemark1", "IncardRemark1")
            tableMapping.ColumnMappings.Add("IncardRemark2", "IncardRemark2")
            tableMapping.ColumnMappings.Add("IsEnableSVT", "IsEnableSVT")
            tableMapping.ColumnMappings.Add("IsEnableSLT", "IsEnableSLT")
            tableMapping.ColumnMappings.Add("InCardIsUploadFailed", "InCardIsUploadFailed")
            tableMapping.ColumnMappings.Add("InCardUploadFailedLog", "InCardUploadFailedLog")
            tableMapping.ColumnMappings.Add("IsConvertFromExpressDelivery", "IsConvertFromExpressDelivery")
            tableMapping.ColumnMappings.Add("VerificationCode", "VerificationCode")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"s2g.PaymentMethod,s2g.DeliveryType,s2g.DriverType,s2g.VerificationCode,s2g.DeliveryOrderNo,"& _ 
                "s2g.PreferredSlot,s2g.NextDayDelivery,s2g.MemberCardNumber"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",s2g.ShippingAddress1,s2g.ShippingAddress2,s2"& _ 
                "g.City,s2g.PostCode,s2g.[State],s2g.IsConvertFromExpressDelivery"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&",m.* FROM AcCSM m"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER"& _ 
                " JOIN AcSolvaDexOnlineOrder s2g ON s2g.AcSolvaDexOnlineOrderID = m.DocumentNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE m.OrderStatus I"& _ 
                "s Not Null"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As FNBDataSet.AcCSMOnlineOrderDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As FNBDataSet.AcCSMOnlineOrderDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As FNBDataSet.AcCSMOnlineOrderDataTable = New FNBDataSet.AcCSMOnlineOrderDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
