Option Strict Off
Option Explicit On

'Further TableAdapters and queries of Report.
Namespace ReportTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class pfRpPOSRePrintReceiptTableAdapter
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
            tableMapping.DataSetTable = "pfRpPOSRePrintReceipt"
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
            tableMapping.ColumnMappings.Add("ControlAccount", "ControlAccount")
            tableMapping.ColumnMappings.Add("Change", "Change")
            tableMapping.ColumnMappings.Add("DocumentTime", "DocumentTime")
            tableMapping.ColumnMappings.Add("Card", "Card")
            tableMapping.ColumnMappings.Add("Other", "Other")
            tableMapping.ColumnMappings.Add("DepositDate", "DepositDate")
            tableMapping.ColumnMappings.Add("ReceiptNo", "ReceiptNo")
            tableMapping.ColumnMappings.Add("IsHold", "IsHold")
            tableMapping.ColumnMappings.Add("Deposit", "Deposit")
            tableMapping.ColumnMappings.Add("CardNo", "CardNo")
            tableMapping.ColumnMappings.Add("BankCharges", "BankCharges")
            tableMapping.ColumnMappings.Add("ApprovalCode", "ApprovalCode")
            tableMapping.ColumnMappings.Add("CardType", "CardType")
            tableMapping.ColumnMappings.Add("CardAccount", "CardAccount")
            tableMapping.ColumnMappings.Add("TableNo", "TableNo")
            tableMapping.ColumnMappings.Add("Tax1", "Tax1")
            tableMapping.ColumnMappings.Add("BankChargesType", "BankChargesType")
            tableMapping.ColumnMappings.Add("ReceiptType", "ReceiptType")
            tableMapping.ColumnMappings.Add("CollectionDate", "CollectionDate")
            tableMapping.ColumnMappings.Add("Point1", "Point1")
            tableMapping.ColumnMappings.Add("Point2", "Point2")
            tableMapping.ColumnMappings.Add("Point3", "Point3")
            tableMapping.ColumnMappings.Add("PointMethod", "PointMethod")
            tableMapping.ColumnMappings.Add("Points", "Points")
            tableMapping.ColumnMappings.Add("PointAmount", "PointAmount")
            tableMapping.ColumnMappings.Add("AllowPoint", "AllowPoint")
            tableMapping.ColumnMappings.Add("Currency", "Currency")
            tableMapping.ColumnMappings.Add("ExchangeRate", "ExchangeRate")
            tableMapping.ColumnMappings.Add("UploadDate", "UploadDate")
            tableMapping.ColumnMappings.Add("PointExcludeDiscount", "PointExcludeDiscount")
            tableMapping.ColumnMappings.Add("SupervisorLogin", "SupervisorLogin")
            tableMapping.ColumnMappings.Add("Void", "Void")
            tableMapping.ColumnMappings.Add("IsVoidSync", "IsVoidSync")
            tableMapping.ColumnMappings.Add("IsINV", "IsINV")
            tableMapping.ColumnMappings.Add("TermID", "TermID")
            tableMapping.ColumnMappings.Add("JobNo", "JobNo")
            tableMapping.ColumnMappings.Add("DeleteLogin", "DeleteLogin")
            tableMapping.ColumnMappings.Add("Point4", "Point4")
            tableMapping.ColumnMappings.Add("VoidLogin", "VoidLogin")
            tableMapping.ColumnMappings.Add("DiscountLogin", "DiscountLogin")
            tableMapping.ColumnMappings.Add("ItemDiscount", "ItemDiscount")
            tableMapping.ColumnMappings.Add("IsSyncBucc", "IsSyncBucc")
            tableMapping.ColumnMappings.Add("NetAmount", "NetAmount")
            tableMapping.ColumnMappings.Add("PointCollect", "PointCollect")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Pax", "Pax")
            tableMapping.ColumnMappings.Add("DocumentNo1", "DocumentNo1")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("StockID", "StockID")
            tableMapping.ColumnMappings.Add("Qty", "Qty")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Discount1", "Discount1")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("Account", "Account")
            tableMapping.ColumnMappings.Add("Department", "Department")
            tableMapping.ColumnMappings.Add("CreateBy1", "CreateBy1")
            tableMapping.ColumnMappings.Add("CreateDate1", "CreateDate1")
            tableMapping.ColumnMappings.Add("EditBy1", "EditBy1")
            tableMapping.ColumnMappings.Add("EditDate1", "EditDate1")
            tableMapping.ColumnMappings.Add("BarCode", "BarCode")
            tableMapping.ColumnMappings.Add("UOM", "UOM")
            tableMapping.ColumnMappings.Add("BaseUom", "BaseUom")
            tableMapping.ColumnMappings.Add("Operator", "Operator")
            tableMapping.ColumnMappings.Add("Conversion_Rate", "Conversion_Rate")
            tableMapping.ColumnMappings.Add("UomQty", "UomQty")
            tableMapping.ColumnMappings.Add("StkPoint1", "StkPoint1")
            tableMapping.ColumnMappings.Add("StkPoint2", "StkPoint2")
            tableMapping.ColumnMappings.Add("StkPoint3", "StkPoint3")
            tableMapping.ColumnMappings.Add("StkPointMethod", "StkPointMethod")
            tableMapping.ColumnMappings.Add("IsWeight", "IsWeight")
            tableMapping.ColumnMappings.Add("IsPwp", "IsPwp")
            tableMapping.ColumnMappings.Add("MixID", "MixID")
            tableMapping.ColumnMappings.Add("IsSent", "IsSent")
            tableMapping.ColumnMappings.Add("IsStkQty", "IsStkQty")
            tableMapping.ColumnMappings.Add("IsFreeOne", "IsFreeOne")
            tableMapping.ColumnMappings.Add("FOC", "FOC")
            tableMapping.ColumnMappings.Add("MinPriceLogin", "MinPriceLogin")
            tableMapping.ColumnMappings.Add("RecNo", "RecNo")
            tableMapping.ColumnMappings.Add("GWeight", "GWeight")
            tableMapping.ColumnMappings.Add("ItemAmount", "ItemAmount")
            tableMapping.ColumnMappings.Add("ItemTotal", "ItemTotal")
            tableMapping.ColumnMappings.Add("TradeIn", "TradeIn")
            tableMapping.ColumnMappings.Add("NegativeQtyLogin", "NegativeQtyLogin")
            tableMapping.ColumnMappings.Add("DiscPercent", "DiscPercent")
            tableMapping.ColumnMappings.Add("DiscountLogin1", "DiscountLogin1")
            tableMapping.ColumnMappings.Add("StkPoint4", "StkPoint4")
            tableMapping.ColumnMappings.Add("StkPoints", "StkPoints")
            tableMapping.ColumnMappings.Add("StkPointAmt", "StkPointAmt")
            tableMapping.ColumnMappings.Add("SlipFormat", "SlipFormat")
            tableMapping.ColumnMappings.Add("IsWeightItem", "IsWeightItem")
            tableMapping.ColumnMappings.Add("MinimumPrice", "MinimumPrice")
            tableMapping.ColumnMappings.Add("PromoPrice", "PromoPrice")
            tableMapping.ColumnMappings.Add("StkDiscQty", "StkDiscQty")
            tableMapping.ColumnMappings.Add("StkDiscount", "StkDiscount")
            tableMapping.ColumnMappings.Add("PwpPrice", "PwpPrice")
            tableMapping.ColumnMappings.Add("PwpAmount", "PwpAmount")
            tableMapping.ColumnMappings.Add("DiscountPromo", "DiscountPromo")
            tableMapping.ColumnMappings.Add("DiscountQtyDisc", "DiscountQtyDisc")
            tableMapping.ColumnMappings.Add("DiscountMixMatch", "DiscountMixMatch")
            tableMapping.ColumnMappings.Add("DiscountPWP", "DiscountPWP")
            tableMapping.ColumnMappings.Add("MixNoOfItem", "MixNoOfItem")
            tableMapping.ColumnMappings.Add("MixDiscount", "MixDiscount")
            tableMapping.ColumnMappings.Add("DiscountUser", "DiscountUser")
            tableMapping.ColumnMappings.Add("FreeOneQty", "FreeOneQty")
            tableMapping.ColumnMappings.Add("StkGroupPoints", "StkGroupPoints")
            tableMapping.ColumnMappings.Add("StkGroupPointAmount", "StkGroupPointAmount")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.TouchFNB.My.MySettings.Default.FNBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT m.*, d.* FROM AcCSM AS m INNER JOIN AcCSD AS d ON d.DocumentNo = m.DocumentNo WHERE (m.DocumentNo = @DocumentNo)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Report.pfRpPOSRePrintReceiptDataTable, ByVal DocumentNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (DocumentNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Select, true)>  _
        Public Overloads Overridable Function GetData(ByVal DocumentNo As String) As Report.pfRpPOSRePrintReceiptDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (DocumentNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Dim dataTable As Report.pfRpPOSRePrintReceiptDataTable = New Report.pfRpPOSRePrintReceiptDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
