Namespace LalamoveDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AcCSMTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
            tableMapping.DataSetTable = "AcCSM"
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
            tableMapping.ColumnMappings.Add("PointMethod", "PointMethod")
            tableMapping.ColumnMappings.Add("PointAmount", "PointAmount")
            tableMapping.ColumnMappings.Add("AllowPoint", "AllowPoint")
            tableMapping.ColumnMappings.Add("UploadDate", "UploadDate")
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
            tableMapping.ColumnMappings.Add("PointExcludeDiscount", "PointExcludeDiscount")
            tableMapping.ColumnMappings.Add("PointCollect", "PointCollect")
            tableMapping.ColumnMappings.Add("Points", "Points")
            tableMapping.ColumnMappings.Add("Pax", "Pax")
            tableMapping.ColumnMappings.Add("ReceiptNo", "ReceiptNo")
            tableMapping.ColumnMappings.Add("IsHold", "IsHold")
            tableMapping.ColumnMappings.Add("CentBalance", "CentBalance")
            tableMapping.ColumnMappings.Add("TableOriginal", "TableOriginal")
            tableMapping.ColumnMappings.Add("Entertainment", "Entertainment")
            tableMapping.ColumnMappings.Add("RefHoldSales", "RefHoldSales")
            tableMapping.ColumnMappings.Add("RefundReceiptNo", "RefundReceiptNo")
            tableMapping.ColumnMappings.Add("deposit", "deposit")
            tableMapping.ColumnMappings.Add("DepositCash", "DepositCash")
            tableMapping.ColumnMappings.Add("DepositCard", "DepositCard")
            tableMapping.ColumnMappings.Add("DepositOther", "DepositOther")
            tableMapping.ColumnMappings.Add("AcDiscountCode", "AcDiscountCode")
            tableMapping.ColumnMappings.Add("Reason", "Reason")
            tableMapping.ColumnMappings.Add("IsDepositTransaction", "IsDepositTransaction")
            tableMapping.ColumnMappings.Add("DepositCollectionDate", "DepositCollectionDate")
            tableMapping.ColumnMappings.Add("IsDepositVoid", "IsDepositVoid")
            tableMapping.ColumnMappings.Add("DepositRemark", "DepositRemark")
            tableMapping.ColumnMappings.Add("IsDepositRefund", "IsDepositRefund")
            tableMapping.ColumnMappings.Add("TotalQty", "TotalQty")
            tableMapping.ColumnMappings.Add("InCardNo", "InCardNo")
            tableMapping.ColumnMappings.Add("InCardName", "InCardName")
            tableMapping.ColumnMappings.Add("InCardOpenPointBalance", "InCardOpenPointBalance")
            tableMapping.ColumnMappings.Add("InCardPointBalance", "InCardPointBalance")
            tableMapping.ColumnMappings.Add("InCardAmountAvailable", "InCardAmountAvailable")
            tableMapping.ColumnMappings.Add("InCardSaleApprovalNo", "InCardSaleApprovalNo")
            tableMapping.ColumnMappings.Add("InCardPointCollect", "InCardPointCollect")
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
            tableMapping.ColumnMappings.Add("InCardOpenCreditBalance", "InCardOpenCreditBalance")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("IncardRemark1", "IncardRemark1")
            tableMapping.ColumnMappings.Add("IncardRemark2", "IncardRemark2")
            tableMapping.ColumnMappings.Add("IsEnableSVT", "IsEnableSVT")
            tableMapping.ColumnMappings.Add("IsEnableSLT", "IsEnableSLT")
            tableMapping.ColumnMappings.Add("ParcelHandlingMethod", "ParcelHandlingMethod")
            tableMapping.ColumnMappings.Add("Status", "Status")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcCSM] WHERE (([DocumentNo] = @Original_DocumentNo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcCSM] ([DocumentNo], [CardID], [DocumentDate], [SalesPerson], [Area]"& _ 
                ", [ShipVia], [ShipAttention], [ShipAddress1], [ShipAddress2], [ShipAddress3], [S"& _ 
                "hipAddress4], [ShipTel1], [ShipTel2], [Amount], [Discount], [Tax], [Remark], [Cr"& _ 
                "eateBy], [CreateDate], [EditBy], [EditDate], [Counter], [IsSync], [Terminal], [C"& _ 
                "ash], [Cashier], [Change], [DocumentTime], [Card], [Other], [CardNo], [BankCharge"& _ 
                "s], [ApprovalCode], [CardType], [CardAccount], [TableNo], [Tax1], [BankChargesTyp"& _ 
                "e], [PointMethod], [PointAmount], [AllowPoint], [PointExcludeDiscount], [UploadDa"& _ 
                "te], [SupervisorLogin], [Void], [IsVoidSync], [TermID], [JobNo], [DeleteLogin], ["& _ 
                "Point4], [VoidLogin], [DiscountLogin], [ItemDiscount], [NetAmount], [PointCollect"& _ 
                "], [Points], [Pax], [ReceiptNo], [IsHold], [CentBalance], [TableOriginal], [Enter"& _ 
                "tainment], [RefHoldSales], [RefundReceiptNo], [deposit], [DepositCash], [DepositCa"& _ 
                "rd], [DepositOther], [AcDiscountCode], [Reason], [IsDepositTransaction], [Deposit"& _ 
                "CollectionDate], [IsDepositVoid], [DepositRemark], [IsDepositRefund], [TotalQty],"& _ 
                " [InCardNo], [InCardName], [InCardOpenPointBalance], [InCardPointBalance], [InCar"& _ 
                "dAmountAvailable], [InCardSaleApprovalNo], [InCardPointCollect], [InCardRedeemApp"& _ 
                "rovalNo], [InCardRedeemAmount], [InCardPointRedeem], [IsGSTReg], [fGSTAmt], [fGST"& _ 
                "AmtExc], [Tax1fGSTAmt], [Tax1WGST], [Tax1WOGST], [fGSTAmtDep], [IsTax1CompoundTa"& _ 
                "x], [Tam8NnEvcWdiMewb], [fGstRate], [InCardOpenCreditBalance], [CustomerName], ["& _ 
                "IncardRemark1], [IncardRemark2], [IsEnableSVT], [IsEnableSLT], [ParcelHandlingMet"& _ 
                "hod]) VALUES (@DocumentNo, @CardID, @DocumentDate, @SalesPerson, @Area, @ShipVia,"& _ 
                " @ShipAttention, @ShipAddress1, @ShipAddress2, @ShipAddress3, @ShipAddress4, @Sh"& _ 
                "ipTel1, @ShipTel2, @Amount, @Discount, @Tax, @Remark, @CreateBy, @CreateDate, @Ed"& _ 
                "itBy, @EditDate, @Counter, @IsSync, @Terminal, @Cash, @Cashier, @Change, @Documen"& _ 
                "tTime, @Card, @Other, @CardNo, @BankCharges, @ApprovalCode, @CardType, @CardAccou"& _ 
                "nt, @TableNo, @Tax1, @BankChargesType, @PointMethod, @PointAmount, @AllowPoint, "& _ 
                "@PointExcludeDiscount, @UploadDate, @SupervisorLogin, @Void, @IsVoidSync, @TermID"& _ 
                ", @JobNo, @DeleteLogin, @Point4, @VoidLogin, @DiscountLogin, @ItemDiscount, @NetA"& _ 
                "mount, @PointCollect, @Points, @Pax, @ReceiptNo, @IsHold, @CentBalance, @TableOri"& _ 
                "ginal, @Entertainment, @RefHoldSales, @RefundReceiptNo, @deposit, @DepositCash, @"& _ 
                "DepositCard, @DepositOther, @AcDiscountCode, @Reason, @IsDepositTransaction, @Dep"& _ 
                "ositCollectionDate, @IsDepositVoid, @DepositRemark, @IsDepositRefund, @TotalQty, "& _ 
                "@InCardNo, @InCardName, @InCardOpenPointBalance, @InCardPointBalance, @InCardAmou"& _ 
                "ntAvailable, @InCardSaleApprovalNo, @InCardPointCollect, @InCardRedeemApprovalNo,"& _ 
                " @InCardRedeemAmount, @InCardPointRedeem, @IsGSTReg, @fGSTAmt, @fGSTAmtExc, @Tax1"& _ 
                "fGSTAmt, @Tax1WGST, @Tax1WOGST, @fGSTAmtDep, @IsTax1CompoundTax, @Tam8NnEvcWdiMewb"& _ 
                ", @fGstRate, @InCardOpenCreditBalance, @CustomerName, @IncardRemark1, @IncardRe"& _ 
                "mark2, @IsEnableSVT, @IsEnableSLT, @ParcelHandlingMethod);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipV"& _ 
                "ia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipT"& _ 
                "el1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditD"& _ 
                "ate, Counter, IsSync, Terminal, Cash, Cashier, Change, DocumentTime, Card, Other"& _ 
                ", CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankCh"& _ 
                "argesType, PointMethod, PointAmount, AllowPoint, PointExcludeDiscount, UploadDate"& _ 
                ", SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogi"& _ 
                "n, DiscountLogin, ItemDiscount, NetAmount, PointCollect, CASE WHEN status = 'C' T"& _ 
                "HEN 'Complete' WHEN status = 'O' THEN 'Open' END AS Status, Points, Pax, ReceiptN"& _ 
                "o, IsHold, CentBalance, TableOriginal, Entertainment, RefHoldSales, RefundReceipt"& _ 
                "No, deposit, DepositCash, DepositCard, DepositOther, AcDiscountCode, Reason, IsDep"& _ 
                "ositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRef"& _ 
                "und, TotalQty, InCardNo, InCardName, InCardOpenPointBalance, InCardPointBalance, "& _ 
                "InCardAmountAvailable, InCardSaleApprovalNo, InCardPointCollect, InCardRedeemAppro"& _ 
                "valNo, InCardRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt, fGSTAmtExc, Tax1"& _ 
                "fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tam8NnEvcWdiMewb, fG"& _ 
                "stRate, InCardOpenCreditBalance, CustomerName, IncardRemark1, IncardRemark2, IsEn"& _ 
                "ableSVT, IsEnableSLT, ParcelHandlingMethod FROM AcCSM WHERE (DocumentNo = @Docume"& _ 
                "ntNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPerson", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPerson", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Area", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Area", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipVia", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipVia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAttention", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAttention", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipTel1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipTel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipTel2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipTel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Counter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Cash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cashier", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cashier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Change", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Change", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Card", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Card", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Other", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Other", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankCharges", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardAccount", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankChargesType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankChargesType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PointAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointExcludeDiscount", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PointExcludeDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UploadDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UploadDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupervisorLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupervisorLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Void", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Void", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsVoidSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsVoidSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TermID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JobNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JobNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeleteLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeleteLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Point4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Point4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "NetAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointCollect", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PointCollect", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Points", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Points", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReceiptNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsHold", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsHold", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CentBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CentBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableOriginal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableOriginal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entertainment", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Entertainment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefHoldSales", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefHoldSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefundReceiptNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefundReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCash", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCard", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositOther", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositOther", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcDiscountCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcDiscountCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositTransaction", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCollectionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositCollectionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositVoid", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositVoid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositRefund", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositRefund", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardOpenPointBalance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardOpenPointBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointBalance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardAmountAvailable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardAmountAvailable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardSaleApprovalNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardSaleApprovalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointCollect", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointCollect", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardRedeemApprovalNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardRedeemApprovalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardRedeemAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardRedeemAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointRedeem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointRedeem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsGSTReg", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsGSTReg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmtExc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmtExc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1WGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1WGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1WOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1WOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmtDep", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmtDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTax1CompoundTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTax1CompoundTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tam8NnEvcWdiMewb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tam8NnEvcWdiMewb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGstRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGstRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardOpenCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardOpenCreditBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncardRemark1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncardRemark1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncardRemark2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncardRemark2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEnableSVT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEnableSVT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEnableSLT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEnableSLT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelHandlingMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelHandlingMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcCSM] SET [DocumentNo] = @DocumentNo, [CardID] = @CardID, [DocumentDate] "& _ 
                "= @DocumentDate, [SalesPerson] = @SalesPerson, [Area] = @Area, [ShipVia] = @Ship"& _ 
                "Via, [ShipAttention] = @ShipAttention, [ShipAddress1] = @ShipAddress1, [ShipAddre"& _ 
                "ss2] = @ShipAddress2, [ShipAddress3] = @ShipAddress3, [ShipAddress4] = @ShipAddr"& _ 
                "ess4, [ShipTel1] = @ShipTel1, [ShipTel2] = @ShipTel2, [Amount] = @Amount, [Discou"& _ 
                "nt] = @Discount, [Tax] = @Tax, [Remark] = @Remark, [CreateBy] = @CreateBy, [Creat"& _ 
                "eDate] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditDate, [Counter] = @Co"& _ 
                "unter, [IsSync] = @IsSync, [Terminal] = @Terminal, [Cash] = @Cash, [Cashier] = @C"& _ 
                "ashier, [Change] = @Change, [DocumentTime] = @DocumentTime, [Card] = @Card, [Othe"& _ 
                "r] = @Other, [CardNo] = @CardNo, [BankCharges] = @BankCharges, [ApprovalCode] = @"& _ 
                "ApprovalCode, [CardType] = @CardType, [CardAccount] = @CardAccount, [TableNo] = @"& _ 
                "TableNo, [Tax1] = @Tax1, [BankChargesType] = @BankChargesType, [PointMethod] = @P"& _ 
                "ointMethod, [PointAmount] = @PointAmount, [AllowPoint] = @AllowPoint, [PointExclu"& _ 
                "deDiscount] = @PointExcludeDiscount, [UploadDate] = @UploadDate, [SupervisorLogin"& _ 
                "] = @SupervisorLogin, [Void] = @Void, [IsVoidSync] = @IsVoidSync, [TermID] = @Ter"& _ 
                "mID, [JobNo] = @JobNo, [DeleteLogin] = @DeleteLogin, [Point4] = @Point4, [VoidLog"& _ 
                "in] = @VoidLogin, [DiscountLogin] = @DiscountLogin, [ItemDiscount] = @ItemDiscoun"& _ 
                "t, [NetAmount] = @NetAmount, [PointCollect] = @PointCollect, [Points] = @Points, "& _ 
                "[Pax] = @Pax, [ReceiptNo] = @ReceiptNo, [IsHold] = @IsHold, [CentBalance] = @Cent"& _ 
                "Balance, [TableOriginal] = @TableOriginal, [Entertainment] = @Entertainment, [Ref"& _ 
                "HoldSales] = @RefHoldSales, [RefundReceiptNo] = @RefundReceiptNo, [deposit] = @de"& _ 
                "posit, [DepositCash] = @DepositCash, [DepositCard] = @DepositCard, [DepositOther]"& _ 
                " = @DepositOther, [AcDiscountCode] = @AcDiscountCode, [Reason] = @Reason, [IsDepo"& _ 
                "sitTransaction] = @IsDepositTransaction, [DepositCollectionDate] = @DepositCollec"& _ 
                "tionDate, [IsDepositVoid] = @IsDepositVoid, [DepositRemark] = @DepositRemark, [Is"& _ 
                "DepositRefund] = @IsDepositRefund, [TotalQty] = @TotalQty, [InCardNo] = @InCardNo"& _ 
                ", [InCardName] = @InCardName, [InCardOpenPointBalance] = @InCardOpenPointBalance,"& _ 
                " [InCardPointBalance] = @InCardPointBalance, [InCardAmountAvailable] = @InCardAmo"& _ 
                "untAvailable, [InCardSaleApprovalNo] = @InCardSaleApprovalNo, [InCardPointCollect"& _ 
                "] = @InCardPointCollect, [InCardRedeemApprovalNo] = @InCardRedeemApprovalNo, [InC"& _ 
                "ardRedeemAmount] = @InCardRedeemAmount, [InCardPointRedeem] = @InCardPointRedeem,"& _ 
                " [IsGSTReg] = @IsGSTReg, [fGSTAmt] = @fGSTAmt, [fGSTAmtExc] = @fGSTAmtExc, [Tax1f"& _ 
                "GSTAmt] = @Tax1fGSTAmt, [Tax1WGST] = @Tax1WGST, [Tax1WOGST] = @Tax1WOGST, [fGSTAm"& _ 
                "tDep] = @fGSTAmtDep, [IsTax1CompoundTax] = @IsTax1CompoundTax, [Tam8NnEvcWdiMewb"& _ 
                "] = @Tam8NnEvcWdiMewb, [fGstRate] = @fGstRate, [InCardOpenCreditBalance] = @InCar"& _ 
                "dOpenCreditBalance, [CustomerName] = @CustomerName, [IncardRemark1] = @IncardRema"& _ 
                "rk1, [IncardRemark2] = @IncardRemark2, [IsEnableSVT] = @IsEnableSVT, [IsEnableSLT]"& _ 
                " = @IsEnableSLT, [ParcelHandlingMethod] = @ParcelHandlingMethod WHERE (([Document"& _ 
                "No] = @Original_DocumentNo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, CardID, Document"& _ 
                "Date, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, Ship"& _ 
                "Address3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, Create"& _ 
                "By, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, Chang"& _ 
                "e, DocumentTime, Card, Other, CardNo, BankCharges, ApprovalCode, CardType, CardAc"& _ 
                "count, TableNo, Tax1, BankChargesType, PointMethod, PointAmount, AllowPoint, Poin"& _ 
                "tExcludeDiscount, UploadDate, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, D"& _ 
                "eleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointColle"& _ 
                "ct, CASE WHEN status = 'C' THEN 'Complete' WHEN status = 'O' THEN 'Open' END AS S"& _ 
                "tatus, Points, Pax, ReceiptNo, IsHold, CentBalance, TableOriginal, Entertainment,"& _ 
                " RefHoldSales, RefundReceiptNo, deposit, DepositCash, DepositCard, DepositOther, "& _ 
                "AcDiscountCode, Reason, IsDepositTransaction, DepositCollectionDate, IsDepositVoi"& _ 
                "d, DepositRemark, IsDepositRefund, TotalQty, InCardNo, InCardName, InCardOpenPoin"& _ 
                "tBalance, InCardPointBalance, InCardAmountAvailable, InCardSaleApprovalNo, InCard"& _ 
                "PointCollect, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointRedeem, IsGS"& _ 
                "TReg, fGSTAmt, fGSTAmtExc, Tax1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1Co"& _ 
                "mpoundTax, Tam8NnEvcWdiMewb, fGstRate, InCardOpenCreditBalance, CustomerName, Inc"& _ 
                "ardRemark1, IncardRemark2, IsEnableSVT, IsEnableSLT, ParcelHandlingMethod FROM Ac"& _ 
                "CSM WHERE (DocumentNo = @DocumentNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SalesPerson", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SalesPerson", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Area", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Area", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipVia", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipVia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAttention", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAttention", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipAddress4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipAddress4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipTel1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipTel1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShipTel2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ShipTel2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Remark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Remark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Counter", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Counter", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cash", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Cash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cashier", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cashier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Change", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Change", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Card", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Card", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Other", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Other", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankCharges", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "BankCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ApprovalCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ApprovalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardAccount", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CardAccount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BankChargesType", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BankChargesType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PointAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AllowPoint", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AllowPoint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointExcludeDiscount", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PointExcludeDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UploadDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UploadDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupervisorLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupervisorLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Void", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Void", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsVoidSync", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsVoidSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TermID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TermID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@JobNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "JobNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeleteLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeleteLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Point4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Point4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NetAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "NetAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PointCollect", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PointCollect", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Points", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Points", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pax", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReceiptNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsHold", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsHold", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CentBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "CentBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableOriginal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableOriginal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entertainment", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Entertainment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefHoldSales", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefHoldSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefundReceiptNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefundReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@deposit", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCash", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositCash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCard", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositCard", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositOther", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "DepositOther", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcDiscountCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcDiscountCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositTransaction", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositTransaction", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositCollectionDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositCollectionDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositVoid", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositVoid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DepositRemark", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DepositRemark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDepositRefund", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDepositRefund", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TotalQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardOpenPointBalance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardOpenPointBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointBalance", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardAmountAvailable", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardAmountAvailable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardSaleApprovalNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardSaleApprovalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointCollect", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointCollect", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardRedeemApprovalNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardRedeemApprovalNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardRedeemAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardRedeemAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardPointRedeem", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InCardPointRedeem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsGSTReg", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsGSTReg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmtExc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmtExc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1WGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1WGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax1WOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Tax1WOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmtDep", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmtDep", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTax1CompoundTax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTax1CompoundTax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tam8NnEvcWdiMewb", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tam8NnEvcWdiMewb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGstRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGstRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InCardOpenCreditBalance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "InCardOpenCreditBalance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncardRemark1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncardRemark1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IncardRemark2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IncardRemark2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEnableSVT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEnableSVT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsEnableSLT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsEnableSLT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelHandlingMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelHandlingMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttentio"& _ 
                "n, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, A"& _ 
                "mount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, Is"& _ 
                "Sync, Terminal, Cash, Cashier, Change, DocumentTime, Card, Other, CardNo, BankCha"& _ 
                "rges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, PointM"& _ 
                "ethod, PointAmount, AllowPoint, PointExcludeDiscount, UploadDate, SupervisorLogin"& _ 
                ", Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin,"& _ 
                " ItemDiscount, NetAmount, PointCollect, CASE WHEN status = 'C' THEN 'Complete' WH"& _ 
                "EN status = 'O' THEN 'Open' END AS Status, Points, Pax, ReceiptNo, IsHold, Cent"& _ 
                "Balance, TableOriginal, Entertainment, RefHoldSales, RefundReceiptNo, deposit, De"& _ 
                "positCash, DepositCard, DepositOther, AcDiscountCode, Reason, IsDepositTransactio"& _ 
                "n, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRefund, TotalQty"& _ 
                ", InCardNo, InCardName, InCardOpenPointBalance, InCardPointBalance, InCardAmountA"& _ 
                "vailable, InCardSaleApprovalNo, InCardPointCollect, InCardRedeemApprovalNo, InCar"& _ 
                "dRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt, fGSTAmtExc, Tax1fGSTAmt, Tax"& _ 
                "1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tam8NnEvcWdiMewb, fGstRate, InCa"& _ 
                "rdOpenCreditBalance, CustomerName, IncardRemark1, IncardRemark2, IsEnableSVT, IsE"& _ 
                "nableSLT, ParcelHandlingMethod FROM AcCSM WHERE (DocumentNo = @sDocNo)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "dbo.pfDeliveryGetDocumentNoDeliverySelection"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNoQuery", Global.System.Data.SqlDbType.NVarChar, 200, Global.System.Data.ParameterDirection.Input, 0, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankC"& _ 
                "hargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalan"& _ 
                "ce, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, DepositCard"& _ 
                ", DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Discount, Disc"& _ 
                "ountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainmen"& _ 
                "t, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOp"& _ 
                "enPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCard"& _ 
                "RedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemark1, Incard"& _ 
                "Remark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnableSLT, IsEna"& _ 
                "bleSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, Jo"& _ 
                "bNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointColle"& _ 
                "ct, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHoldSales, R"& _ 
                "efundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAddress3, Sh"& _ 
                "ipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, CASE WHEN status = 'C' TH"& _ 
                "EN 'Complete' WHEN status = 'O' THEN 'Open' END AS Status, SupervisorLogin, Table"& _ 
                "No, TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt"& _ 
                ", TermID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt, fGST"& _ 
                "AmtDep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (DocumentNo = @sDocNo)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankC"& _ 
                "hargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalan"& _ 
                "ce, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, DepositCard"& _ 
                ", DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Discount, Disc"& _ 
                "ountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainmen"& _ 
                "t, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOp"& _ 
                "enPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCard"& _ 
                "RedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemark1, Incard"& _ 
                "Remark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnableSLT, IsEna"& _ 
                "bleSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, Jo"& _ 
                "bNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointColle"& _ 
                "ct, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHoldSales, R"& _ 
                "efundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAddress3, Sh"& _ 
                "ipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, CASE WHEN status = 'C' TH"& _ 
                "EN 'Complete' WHEN status = 'O' THEN 'Open' END AS Status, SupervisorLogin, Table"& _ 
                "No, TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt"& _ 
                ", TermID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt, fGST"& _ 
                "AmtDep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (ReceiptNo = @sDocNo) OR (DocumentN"& _ 
                "o = @sDocNo)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "ReceiptNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankC"& _ 
                "hargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalan"& _ 
                "ce, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, DepositCard"& _ 
                ", DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Discount, Disc"& _ 
                "ountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainmen"& _ 
                "t, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOp"& _ 
                "enPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCard"& _ 
                "RedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemark1, Incard"& _ 
                "Remark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnableSLT, IsEna"& _ 
                "bleSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, Jo"& _ 
                "bNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointColle"& _ 
                "ct, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHoldSales, R"& _ 
                "efundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAddress3, Sh"& _ 
                "ipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, SupervisorLogin, TableNo,"& _ 
                " TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt, Te"& _ 
                "rmID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt, fGSTAmtD"& _ 
                "ep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (DocumentNo LIKE @sDocNo)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankC"& _ 
                "hargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalan"& _ 
                "ce, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, DepositCard"& _ 
                ", DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Discount, Disc"& _ 
                "ountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainmen"& _ 
                "t, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOp"& _ 
                "enPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCard"& _ 
                "RedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemark1, Incard"& _ 
                "Remark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnableSLT, IsEna"& _ 
                "bleSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, Jo"& _ 
                "bNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointColle"& _ 
                "ct, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHoldSales, R"& _ 
                "efundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAddress3, Sh"& _ 
                "ipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, SupervisorLogin, TableNo,"& _ 
                " TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt, Te"& _ 
                "rmID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt, fGSTAmtD"& _ 
                "ep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (ParcelHandlingMethod = @ParcelHandlin"& _ 
                "gMethod)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParcelHandlingMethod", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "ParcelHandlingMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankCharges, BankC"& _ 
                "hargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier, CentBalan"& _ 
                "ce, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, DepositCard"& _ 
                ", DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Discount, Disc"& _ 
                "ountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, Entertainmen"& _ 
                "t, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance, InCardOp"& _ 
                "enPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRedeem, InCard"& _ 
                "RedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemark1, Incard"& _ 
                "Remark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnableSLT, IsEna"& _ 
                "bleSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDiscount, Jo"& _ 
                "bNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, PointColle"& _ 
                "ct, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHoldSales, R"& _ 
                "efundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAddress3, Sh"& _ 
                "ipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, SupervisorLogin, TableNo,"& _ 
                " TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1fGSTAmt, Te"& _ 
                "rmID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt, fGSTAmtD"& _ 
                "ep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (Status = @sStatus)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sStatus", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT TOP (100) AcDiscountCode, AllowPoint, Amount, ApprovalCode, Area, BankChar"& _ 
                "ges, BankChargesType, Card, CardAccount, CardID, CardNo, CardType, Cash, Cashier,"& _ 
                " CentBalance, Change, Counter, CreateBy, CreateDate, CustomerName, DeleteLogin, D"& _ 
                "epositCard, DepositCash, DepositCollectionDate, DepositOther, DepositRemark, Disc"& _ 
                "ount, DiscountLogin, DocumentDate, DocumentNo, DocumentTime, EditBy, EditDate, En"& _ 
                "tertainment, InCardAmountAvailable, InCardName, InCardNo, InCardOpenCreditBalance"& _ 
                ", InCardOpenPointBalance, InCardPointBalance, InCardPointCollect, InCardPointRede"& _ 
                "em, InCardRedeemAmount, InCardRedeemApprovalNo, InCardSaleApprovalNo, IncardRemar"& _ 
                "k1, IncardRemark2, IsDepositRefund, IsDepositTransaction, IsDepositVoid, IsEnable"& _ 
                "SLT, IsEnableSVT, IsGSTReg, IsHold, IsSync, IsTax1CompoundTax, IsVoidSync, ItemDi"& _ 
                "scount, JobNo, NetAmount, Other, ParcelHandlingMethod, Pax, Point4, PointAmount, "& _ 
                "PointCollect, PointExcludeDiscount, PointMethod, Points, Reason, ReceiptNo, RefHo"& _ 
                "ldSales, RefundReceiptNo, Remark, SalesPerson, ShipAddress1, ShipAddress2, ShipAd"& _ 
                "dress3, ShipAddress4, ShipAttention, ShipTel1, ShipTel2, ShipVia, SupervisorLogin"& _ 
                ", TableNo, TableOriginal, Tax, Tax1, Tam8NnEvcWdiMewb, Tax1WGST, Tax1WOGST, Tax1f"& _ 
                "GSTAmt, TermID, Terminal, TotalQty, UploadDate, Void, VoidLogin, deposit, fGSTAmt"& _ 
                ", fGSTAmtDep, fGSTAmtExc, fGstRate FROM AcCSM WHERE (Status = @sStatus) ORDER BY "& _ 
                "DocumentDate DESC"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sStatus", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal sDocNo As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy_SP_pfDeliveryGetDocumentNoDeliverySelection(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal DocumentNoQuery As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (DocumentNoQuery Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DocumentNoQuery,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetBy_SP_pfDeliveryGetDocumentNoDeliverySelection(ByVal DocumentNoQuery As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (DocumentNoQuery Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(DocumentNoQuery,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDocNo(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDocNo(ByVal sDocNo As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDocNo_OR_ReceiptNo(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (sDocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDocNo_OR_ReceiptNo(ByVal sDocNo As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (sDocNo Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLikeDocNo(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByLikeDocNo(ByVal sDocNo As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByParcelDeliveryMethod(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal ParcelHandlingMethod As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParcelHandlingMethod,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByParcelDeliveryMethod(ByVal ParcelHandlingMethod As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(ParcelHandlingMethod,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStatus(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByStatus(ByVal sStatus As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillTop100ByStatus_OrderByDateDesc(ByVal dataTable As LalamoveDataSet.AcCSMDataTable, ByVal sStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetTop100DataByStatus_OrderByDateDesc(ByVal sStatus As String) As LalamoveDataSet.AcCSMDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSMDataTable = New LalamoveDataSet.AcCSMDataTable(true)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LalamoveDataSet.AcCSMDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LalamoveDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSM")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_DocumentNo As String) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal DocumentNo As String,  _
                    ByVal CardID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal SalesPerson As String,  _
                    ByVal Area As String,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipAttention As String,  _
                    ByVal ShipAddress1 As String,  _
                    ByVal ShipAddress2 As String,  _
                    ByVal ShipAddress3 As String,  _
                    ByVal ShipAddress4 As String,  _
                    ByVal ShipTel1 As String,  _
                    ByVal ShipTel2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Cashier As String,  _
                    ByVal Change As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Other As Global.System.Nullable(Of Decimal),  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesType As String,  _
                    ByVal PointMethod As String,  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal TableOriginal As String,  _
                    ByVal Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal InCardRedeemApprovalNo As String,  _
                    ByVal InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal IsGSTReg As String,  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal Tax1AcGstTaxCode As String,  _
                    ByVal fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerName As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal ParcelHandlingMethod As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (CardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CardID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(CardID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(DocumentDate,Date)
            If (SalesPerson Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(SalesPerson,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Area,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(ShipVia,String)
            End If
            If (ShipAttention Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(ShipAttention,String)
            End If
            If (ShipAddress1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ShipAddress1,String)
            End If
            If (ShipAddress2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ShipAddress2,String)
            End If
            If (ShipAddress3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ShipAddress3,String)
            End If
            If (ShipAddress4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(ShipAddress4,String)
            End If
            If (ShipTel1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(ShipTel1,String)
            End If
            If (ShipTel2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(ShipTel2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Remark,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(EditDate,Date)
            If (Counter Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsSync")
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(IsSync,String)
            End If
            If (Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Terminal")
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Terminal,String)
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Cashier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cashier")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cashier,String)
            End If
            If (Change.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Change.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DocumentTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DocumentTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Card.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Card.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Other.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Other.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(CardNo,String)
            End If
            If (BankCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(BankCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ApprovalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ApprovalCode,String)
            End If
            If (CardType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CardType,String)
            End If
            If (CardAccount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CardAccount,String)
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TableNo,String)
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BankChargesType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BankChargesType,String)
            End If
            If (PointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PointMethod,String)
            End If
            If (PointAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(PointAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (AllowPoint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(AllowPoint,String)
            End If
            If (PointExcludeDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PointExcludeDiscount,String)
            End If
            If (UploadDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(UploadDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SupervisorLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SupervisorLogin,String)
            End If
            If (Void Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Void,String)
            End If
            If (IsVoidSync Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(IsVoidSync,String)
            End If
            If (TermID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(TermID,String)
            End If
            If (JobNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(JobNo,String)
            End If
            If (DeleteLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(DeleteLogin,String)
            End If
            If (Point4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Point4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (VoidLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(VoidLogin,String)
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(DiscountLogin,String)
            End If
            If (ItemDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(ItemDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (NetAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(NetAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PointCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PointCollect.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Pax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Pax.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ReceiptNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(ReceiptNo,String)
            End If
            If (IsHold Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(IsHold,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (TableOriginal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(TableOriginal,String)
            End If
            If (Entertainment.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Entertainment.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(RefHoldSales,String)
            End If
            If (RefundReceiptNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(RefundReceiptNo,String)
            End If
            If (deposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(deposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (DepositCash.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(DepositCash.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DepositCard.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DepositCard.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DepositOther.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(DepositOther.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(AcDiscountCode,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(Reason,String)
            End If
            If (IsDepositTransaction Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(IsDepositTransaction,String)
            End If
            If (DepositCollectionDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(DepositCollectionDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (IsDepositVoid Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(IsDepositVoid,String)
            End If
            If (DepositRemark Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(DepositRemark,String)
            End If
            If (IsDepositRefund Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(IsDepositRefund,String)
            End If
            If (TotalQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(TotalQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (InCardNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(InCardNo,String)
            End If
            If (InCardName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(InCardName,String)
            End If
            If (InCardOpenPointBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(InCardOpenPointBalance.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (InCardPointBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(InCardPointBalance.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (InCardAmountAvailable.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(InCardAmountAvailable.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (InCardSaleApprovalNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(InCardSaleApprovalNo,String)
            End If
            If (InCardPointCollect.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(InCardPointCollect.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (InCardRedeemApprovalNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(InCardRedeemApprovalNo,String)
            End If
            If (InCardRedeemAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(InCardRedeemAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (InCardPointRedeem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(InCardPointRedeem.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (IsGSTReg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(IsGSTReg,String)
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtExc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(fGSTAmtExc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Tax1fGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Tax1fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Tax1WGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Tax1WGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Tax1WOGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Tax1WOGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtDep.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(fGSTAmtDep.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(IsTax1CompoundTax,String)
            End If
            If (Tax1AcGstTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(Tax1AcGstTaxCode,String)
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (InCardOpenCreditBalance.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(InCardOpenCreditBalance.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (CustomerName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(CustomerName,String)
            End If
            If (IncardRemark1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(IncardRemark1,String)
            End If
            If (IncardRemark2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(IncardRemark2,String)
            End If
            If (IsEnableSVT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(IsEnableSVT,String)
            End If
            If (IsEnableSLT Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(IsEnableSLT,String)
            End If
            If (ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(ParcelHandlingMethod,String)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal DocumentNo As String,  _
                    ByVal CardID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal SalesPerson As String,  _
                    ByVal Area As String,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipAttention As String,  _
                    ByVal ShipAddress1 As String,  _
                    ByVal ShipAddress2 As String,  _
                    ByVal ShipAddress3 As String,  _
                    ByVal ShipAddress4 As String,  _
                    ByVal ShipTel1 As String,  _
                    ByVal ShipTel2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Cashier As String,  _
                    ByVal Change As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Other As Global.System.Nullable(Of Decimal),  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesType As String,  _
                    ByVal PointMethod As String,  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal TableOriginal As String,  _
                    ByVal Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal InCardRedeemApprovalNo As String,  _
                    ByVal InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal IsGSTReg As String,  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal Tax1AcGstTaxCode As String,  _
                    ByVal fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerName As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal ParcelHandlingMethod As String,  _
                    ByVal Original_DocumentNo As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            If (CardID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CardID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CardID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DocumentDate,Date)
            If (SalesPerson Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SalesPerson,String)
            End If
            If (Area Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Area,String)
            End If
            If (ShipVia Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ShipVia,String)
            End If
            If (ShipAttention Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(ShipAttention,String)
            End If
            If (ShipAddress1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(ShipAddress1,String)
            End If
            If (ShipAddress2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ShipAddress2,String)
            End If
            If (ShipAddress3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ShipAddress3,String)
            End If
            If (ShipAddress4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ShipAddress4,String)
            End If
            If (ShipTel1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(ShipTel1,String)
            End If
            If (ShipTel2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(ShipTel2,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Tax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Tax.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Remark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Remark,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(EditDate,Date)
            If (Counter Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Counter,String)
            End If
            If (IsSync Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IsSync")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(IsSync,String)
            End If
            If (Terminal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Terminal")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Terminal,String)
            End If
            If (Cash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Cash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Cashier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cashier")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Cashier,String)
            End If
            If (Change.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Change.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DocumentTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DocumentTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Card.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Card.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Other.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Other.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (CardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(CardNo,String)
            End If
            If (BankCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(BankCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ApprovalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(ApprovalCode,String)
            End If
            If (CardType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(CardType,String)
            End If
            If (CardAccount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(CardAccount,String)
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TableNo,String)
            End If
            If (Tax1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Tax1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (BankChargesType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(BankChargesType,String)
            End If
            If (PointMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PointMethod,String)
            End If
            If (PointAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(PointAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (AllowPoint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(AllowPoint,String)
            End If
            If (PointExcludeDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PointExcludeDiscount,String)
            End If
            If (UploadDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(UploadDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SupervisorLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SupervisorLogin,String)
            End If
            If (Void Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Void,String)
            End If
            If (IsVoidSync Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(IsVoidSync,String)
            End If
            If (TermID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TermID,String)
            End If
            If (JobNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(JobNo,String)
            End If
            If (DeleteLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(DeleteLogin,String)
            End If
            If (Point4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Point4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (VoidLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(VoidLogin,String)
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(DiscountLogin,String)
            End If
            If (ItemDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(ItemDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (NetAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(NetAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PointCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PointCollect.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Points.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Points.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Pax.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Pax.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (ReceiptNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(ReceiptNo,String)
            End If
            If (IsHold Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(IsHold,String)
            End If
            If (CentBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(CentBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (TableOriginal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TableOriginal,String)
            End If
            If (Entertainment.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Entertainment.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(RefHoldSales,String)
            End If
            If (RefundReceiptNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(RefundReceiptNo,String)
            End If
            If (deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (DepositCash.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(DepositCash.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (DepositCard.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(DepositCard.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (DepositOther.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(DepositOther.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(AcDiscountCode,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Reason,String)
            End If
            If (IsDepositTransaction Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(IsDepositTransaction,String)
            End If
            If (DepositCollectionDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(DepositCollectionDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (IsDepositVoid Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(IsDepositVoid,String)
            End If
            If (DepositRemark Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(DepositRemark,String)
            End If
            If (IsDepositRefund Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(IsDepositRefund,String)
            End If
            If (TotalQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(TotalQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (InCardNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(InCardNo,String)
            End If
            If (InCardName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(InCardName,String)
            End If
            If (InCardOpenPointBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(InCardOpenPointBalance.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (InCardPointBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(InCardPointBalance.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (InCardAmountAvailable.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(InCardAmountAvailable.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (InCardSaleApprovalNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(InCardSaleApprovalNo,String)
            End If
            If (InCardPointCollect.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(InCardPointCollect.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (InCardRedeemApprovalNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(InCardRedeemApprovalNo,String)
            End If
            If (InCardRedeemAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(InCardRedeemAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (InCardPointRedeem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(InCardPointRedeem.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (IsGSTReg Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(IsGSTReg,String)
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtExc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(fGSTAmtExc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (Tax1fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Tax1fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Tax1WGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Tax1WGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Tax1WOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Tax1WOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmtDep.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(fGSTAmtDep.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (IsTax1CompoundTax Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(IsTax1CompoundTax,String)
            End If
            If (Tax1AcGstTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Tax1AcGstTaxCode,String)
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (InCardOpenCreditBalance.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(InCardOpenCreditBalance.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (CustomerName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(CustomerName,String)
            End If
            If (IncardRemark1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(IncardRemark1,String)
            End If
            If (IncardRemark2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(IncardRemark2,String)
            End If
            If (IsEnableSVT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(IsEnableSVT,String)
            End If
            If (IsEnableSLT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(IsEnableSLT,String)
            End If
            If (ParcelHandlingMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(ParcelHandlingMethod,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_DocumentNo,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal CardID As String,  _
                    ByVal DocumentDate As Date,  _
                    ByVal SalesPerson As String,  _
                    ByVal Area As String,  _
                    ByVal ShipVia As String,  _
                    ByVal ShipAttention As String,  _
                    ByVal ShipAddress1 As String,  _
                    ByVal ShipAddress2 As String,  _
                    ByVal ShipAddress3 As String,  _
                    ByVal ShipAddress4 As String,  _
                    ByVal ShipTel1 As String,  _
                    ByVal ShipTel2 As String,  _
                    ByVal Amount As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Remark As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As Date,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As Date,  _
                    ByVal Counter As String,  _
                    ByVal IsSync As String,  _
                    ByVal Terminal As String,  _
                    ByVal Cash As Global.System.Nullable(Of Decimal),  _
                    ByVal Cashier As String,  _
                    ByVal Change As Global.System.Nullable(Of Decimal),  _
                    ByVal DocumentTime As Global.System.Nullable(Of Date),  _
                    ByVal Card As Global.System.Nullable(Of Decimal),  _
                    ByVal Other As Global.System.Nullable(Of Decimal),  _
                    ByVal CardNo As String,  _
                    ByVal BankCharges As Global.System.Nullable(Of Decimal),  _
                    ByVal ApprovalCode As String,  _
                    ByVal CardType As String,  _
                    ByVal CardAccount As String,  _
                    ByVal TableNo As String,  _
                    ByVal Tax1 As Global.System.Nullable(Of Decimal),  _
                    ByVal BankChargesType As String,  _
                    ByVal PointMethod As String,  _
                    ByVal PointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal AllowPoint As String,  _
                    ByVal PointExcludeDiscount As String,  _
                    ByVal UploadDate As Global.System.Nullable(Of Date),  _
                    ByVal SupervisorLogin As String,  _
                    ByVal Void As String,  _
                    ByVal IsVoidSync As String,  _
                    ByVal TermID As String,  _
                    ByVal JobNo As String,  _
                    ByVal DeleteLogin As String,  _
                    ByVal Point4 As Global.System.Nullable(Of Decimal),  _
                    ByVal VoidLogin As String,  _
                    ByVal DiscountLogin As String,  _
                    ByVal ItemDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal NetAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal PointCollect As Global.System.Nullable(Of Decimal),  _
                    ByVal Points As Global.System.Nullable(Of Decimal),  _
                    ByVal Pax As Global.System.Nullable(Of Integer),  _
                    ByVal ReceiptNo As String,  _
                    ByVal IsHold As String,  _
                    ByVal CentBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal TableOriginal As String,  _
                    ByVal Entertainment As Global.System.Nullable(Of Decimal),  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundReceiptNo As String,  _
                    ByVal deposit As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCash As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositCard As Global.System.Nullable(Of Decimal),  _
                    ByVal DepositOther As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal Reason As String,  _
                    ByVal IsDepositTransaction As String,  _
                    ByVal DepositCollectionDate As Global.System.Nullable(Of Date),  _
                    ByVal IsDepositVoid As String,  _
                    ByVal DepositRemark As String,  _
                    ByVal IsDepositRefund As String,  _
                    ByVal TotalQty As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardNo As String,  _
                    ByVal InCardName As String,  _
                    ByVal InCardOpenPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardPointBalance As Global.System.Nullable(Of Integer),  _
                    ByVal InCardAmountAvailable As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardSaleApprovalNo As String,  _
                    ByVal InCardPointCollect As Global.System.Nullable(Of Integer),  _
                    ByVal InCardRedeemApprovalNo As String,  _
                    ByVal InCardRedeemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardPointRedeem As Global.System.Nullable(Of Integer),  _
                    ByVal IsGSTReg As String,  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtExc As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WGST As Global.System.Nullable(Of Decimal),  _
                    ByVal Tax1WOGST As Global.System.Nullable(Of Decimal),  _
                    ByVal fGSTAmtDep As Global.System.Nullable(Of Decimal),  _
                    ByVal IsTax1CompoundTax As String,  _
                    ByVal Tax1AcGstTaxCode As String,  _
                    ByVal fGstRate As Global.System.Nullable(Of Decimal),  _
                    ByVal InCardOpenCreditBalance As Global.System.Nullable(Of Decimal),  _
                    ByVal CustomerName As String,  _
                    ByVal IncardRemark1 As String,  _
                    ByVal IncardRemark2 As String,  _
                    ByVal IsEnableSVT As String,  _
                    ByVal IsEnableSLT As String,  _
                    ByVal ParcelHandlingMethod As String,  _
                    ByVal Original_DocumentNo As String) As Integer
            Return Me.Update(Original_DocumentNo, CardID, DocumentDate, SalesPerson, Area, ShipVia, ShipAttention, ShipAddress1, ShipAddress2, ShipAddress3, ShipAddress4, ShipTel1, ShipTel2, Amount, Discount, Tax, Remark, CreateBy, CreateDate, EditBy, EditDate, Counter, IsSync, Terminal, Cash, Cashier, Change, DocumentTime, Card, Other, CardNo, BankCharges, ApprovalCode, CardType, CardAccount, TableNo, Tax1, BankChargesType, PointMethod, PointAmount, AllowPoint, PointExcludeDiscount, UploadDate, SupervisorLogin, Void, IsVoidSync, TermID, JobNo, DeleteLogin, Point4, VoidLogin, DiscountLogin, ItemDiscount, NetAmount, PointCollect, Points, Pax, ReceiptNo, IsHold, CentBalance, TableOriginal, Entertainment, RefHoldSales, RefundReceiptNo, deposit, DepositCash, DepositCard, DepositOther, AcDiscountCode, Reason, IsDepositTransaction, DepositCollectionDate, IsDepositVoid, DepositRemark, IsDepositRefund, TotalQty, InCardNo, InCardName, InCardOpenPointBalance, InCardPointBalance, InCardAmountAvailable, InCardSaleApprovalNo, InCardPointCollect, InCardRedeemApprovalNo, InCardRedeemAmount, InCardPointRedeem, IsGSTReg, fGSTAmt, fGSTAmtExc, Tax1fGSTAmt, Tax1WGST, Tax1WOGST, fGSTAmtDep, IsTax1CompoundTax, Tax1AcGstTaxCode, fGstRate, InCardOpenCreditBalance, CustomerName, IncardRemark1, IncardRemark2, IsEnableSVT, IsEnableSLT, ParcelHandlingMethod, Original_DocumentNo)
        End Function
    End Class
    
End Namespace
