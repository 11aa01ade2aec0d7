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
    Partial Public Class AcCSDTableAdapter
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
            tableMapping.DataSetTable = "AcCSD"
            tableMapping.ColumnMappings.Add("DocumentNo", "DocumentNo")
            tableMapping.ColumnMappings.Add("ItemNo", "ItemNo")
            tableMapping.ColumnMappings.Add("StockID", "StockID")
            tableMapping.ColumnMappings.Add("BarCode", "BarCode")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Discount", "Discount")
            tableMapping.ColumnMappings.Add("UomQty", "UomQty")
            tableMapping.ColumnMappings.Add("Notes", "Notes")
            tableMapping.ColumnMappings.Add("CreateBy", "CreateBy")
            tableMapping.ColumnMappings.Add("CreateDate", "CreateDate")
            tableMapping.ColumnMappings.Add("EditBy", "EditBy")
            tableMapping.ColumnMappings.Add("EditDate", "EditDate")
            tableMapping.ColumnMappings.Add("UOM", "UOM")
            tableMapping.ColumnMappings.Add("StkPointMethod", "StkPointMethod")
            tableMapping.ColumnMappings.Add("IsWeight", "IsWeight")
            tableMapping.ColumnMappings.Add("IsPwp", "IsPwp")
            tableMapping.ColumnMappings.Add("MixID", "MixID")
            tableMapping.ColumnMappings.Add("IsSent", "IsSent")
            tableMapping.ColumnMappings.Add("IsStkQty", "IsStkQty")
            tableMapping.ColumnMappings.Add("IsFreeOne", "IsFreeOne")
            tableMapping.ColumnMappings.Add("FOC", "FOC")
            tableMapping.ColumnMappings.Add("MinPriceLogin", "MinPriceLogin")
            tableMapping.ColumnMappings.Add("ItemAmount", "ItemAmount")
            tableMapping.ColumnMappings.Add("ItemTotal", "ItemTotal")
            tableMapping.ColumnMappings.Add("NegativeQtyLogin", "NegativeQtyLogin")
            tableMapping.ColumnMappings.Add("DiscPercent", "DiscPercent")
            tableMapping.ColumnMappings.Add("DiscountLogin", "DiscountLogin")
            tableMapping.ColumnMappings.Add("StkPoint4", "StkPoint4")
            tableMapping.ColumnMappings.Add("StkPoints", "StkPoints")
            tableMapping.ColumnMappings.Add("StkPointAmt", "StkPointAmt")
            tableMapping.ColumnMappings.Add("IsWeightItem", "IsWeightItem")
            tableMapping.ColumnMappings.Add("StkDiscQty", "StkDiscQty")
            tableMapping.ColumnMappings.Add("StkDiscount", "StkDiscount")
            tableMapping.ColumnMappings.Add("DiscountPromo", "DiscountPromo")
            tableMapping.ColumnMappings.Add("DiscountQtyDisc", "DiscountQtyDisc")
            tableMapping.ColumnMappings.Add("DiscountMixMatch", "DiscountMixMatch")
            tableMapping.ColumnMappings.Add("DiscountPWP", "DiscountPWP")
            tableMapping.ColumnMappings.Add("MixDiscount", "MixDiscount")
            tableMapping.ColumnMappings.Add("DiscountUser", "DiscountUser")
            tableMapping.ColumnMappings.Add("FreeOneQty", "FreeOneQty")
            tableMapping.ColumnMappings.Add("PwpPrice", "PwpPrice")
            tableMapping.ColumnMappings.Add("PwpAmount", "PwpAmount")
            tableMapping.ColumnMappings.Add("StkGroupPoints", "StkGroupPoints")
            tableMapping.ColumnMappings.Add("StkGroupPointAmount", "StkGroupPointAmount")
            tableMapping.ColumnMappings.Add("MinimumPrice", "MinimumPrice")
            tableMapping.ColumnMappings.Add("PromoPrice", "PromoPrice")
            tableMapping.ColumnMappings.Add("IsPrint", "IsPrint")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("OrderTerminal", "OrderTerminal")
            tableMapping.ColumnMappings.Add("RecNo", "RecNo")
            tableMapping.ColumnMappings.Add("PositionNo", "PositionNo")
            tableMapping.ColumnMappings.Add("fGSTAmt", "fGSTAmt")
            tableMapping.ColumnMappings.Add("TaxPerc", "TaxPerc")
            tableMapping.ColumnMappings.Add("DiscQtyIsValue", "DiscQtyIsValue")
            tableMapping.ColumnMappings.Add("Printer", "Printer")
            tableMapping.ColumnMappings.Add("TableNo", "TableNo")
            tableMapping.ColumnMappings.Add("IsCookDone", "IsCookDone")
            tableMapping.ColumnMappings.Add("RefHoldSales", "RefHoldSales")
            tableMapping.ColumnMappings.Add("RefundQty", "RefundQty")
            tableMapping.ColumnMappings.Add("SmCode", "SmCode")
            tableMapping.ColumnMappings.Add("ModifierGroup", "ModifierGroup")
            tableMapping.ColumnMappings.Add("IsDiscPrice", "IsDiscPrice")
            tableMapping.ColumnMappings.Add("ItemDiscValue", "ItemDiscValue")
            tableMapping.ColumnMappings.Add("CardGroupDiscount", "CardGroupDiscount")
            tableMapping.ColumnMappings.Add("FreeDiffItemQty", "FreeDiffItemQty")
            tableMapping.ColumnMappings.Add("IsStkGiveFreeDiffItem", "IsStkGiveFreeDiffItem")
            tableMapping.ColumnMappings.Add("IsFreeDiffItem", "IsFreeDiffItem")
            tableMapping.ColumnMappings.Add("IsRangeDisc", "IsRangeDisc")
            tableMapping.ColumnMappings.Add("RangeDiscAmt", "RangeDiscAmt")
            tableMapping.ColumnMappings.Add("IsRangeDiscPercent", "IsRangeDiscPercent")
            tableMapping.ColumnMappings.Add("RangeDiscValue", "RangeDiscValue")
            tableMapping.ColumnMappings.Add("RangeDiscNo", "RangeDiscNo")
            tableMapping.ColumnMappings.Add("sIsGSTCom", "sIsGSTCom")
            tableMapping.ColumnMappings.Add("GSTComAmt", "GSTComAmt")
            tableMapping.ColumnMappings.Add("AcDiscountCode", "AcDiscountCode")
            tableMapping.ColumnMappings.Add("NotAllowDiscount", "NotAllowDiscount")
            tableMapping.ColumnMappings.Add("Reason", "Reason")
            tableMapping.ColumnMappings.Add("VoidReason", "VoidReason")
            tableMapping.ColumnMappings.Add("IsTradeIn", "IsTradeIn")
            tableMapping.ColumnMappings.Add("PriceWGST", "PriceWGST")
            tableMapping.ColumnMappings.Add("PriceWOGST", "PriceWOGST")
            tableMapping.ColumnMappings.Add("DiscountWGST", "DiscountWGST")
            tableMapping.ColumnMappings.Add("DiscountWOGST", "DiscountWOGST")
            tableMapping.ColumnMappings.Add("ItemTotalWGST", "ItemTotalWGST")
            tableMapping.ColumnMappings.Add("IsGstTaxExc", "IsGstTaxExc")
            tableMapping.ColumnMappings.Add("AcGstTaxCode", "AcGstTaxCode")
            tableMapping.ColumnMappings.Add("PriceInput", "PriceInput")
            tableMapping.ColumnMappings.Add("fGstRate", "fGstRate")
            tableMapping.ColumnMappings.Add("StockIsSerialNumber", "StockIsSerialNumber")
            tableMapping.ColumnMappings.Add("IsManualChangedPromo", "IsManualChangedPromo")
            tableMapping.ColumnMappings.Add("MixNoOfItem", "MixNoOfItem")
            tableMapping.ColumnMappings.Add("IsPriceExclusive", "IsPriceExclusive")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AcCSD] WHERE (([DocumentNo] = @Original_DocumentNo) AND ([ItemNo] ="& _ 
                " @Original_ItemNo))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AcCSD] ([DocumentNo], [ItemNo], [StockID], [BarCode], [Cost], [Price]"& _ 
                ", [Discount], [UomQty], [Notes], [CreateBy], [CreateDate], [EditBy], [EditDate], "& _ 
                "[UOM], [StkPointMethod], [IsWeight], [IsPwp], [MixID], [IsSent], [IsStkQty], [IsF"& _ 
                "reeOne], [FOC], [MinPriceLogin], [ItemAmount], [ItemTotal], [NegativeQtyLogin], "& _ 
                "[DiscPercent], [DiscountLogin], [StkPoint4], [StkPoints], [StkPointAmt], [IsWeig"& _ 
                "htItem], [StkDiscQty], [StkDiscount], [DiscountPromo], [DiscountQtyDisc], [Disco"& _ 
                "untMixMatch], [DiscountPWP], [MixDiscount], [DiscountUser], [FreeOneQty], [PwpPr"& _ 
                "ice], [PwpAmount], [StkGroupPoints], [StkGroupPointAmount], [MinimumPrice], [Pro"& _ 
                "moPrice], [IsPrint], [Type], [OrderTerminal], [RecNo], [PositionNo], [fGSTAmt], "& _ 
                "[TaxPerc], [DiscQtyIsValue], [Printer], [TableNo], [IsCookDone], [RefHoldSales],"& _ 
                " [RefundQty], [SmCode], [ModifierGroup], [IsDiscPrice], [ItemDiscValue], [CardGro"& _ 
                "upDiscount], [FreeDiffItemQty], [IsStkGiveFreeDiffItem], [IsFreeDiffItem], [IsRan"& _ 
                "geDisc], [RangeDiscAmt], [IsRangeDiscPercent], [RangeDiscValue], [RangeDiscNo], "& _ 
                "[sIsGSTCom], [GSTComAmt], [AcDiscountCode], [NotAllowDiscount], [Reason], [VoidR"& _ 
                "eason], [IsTradeIn], [PriceWGST], [PriceWOGST], [DiscountWGST], [DiscountWOGST],"& _ 
                " [ItemTotalWGST], [IsGstTaxExc], [AcGstTaxCode], [PriceInput], [fGstRate], [Stock"& _ 
                "IsSerialNumber], [IsManualChangedPromo], [MixNoOfItem], [IsPriceExclusive]) VALU"& _ 
                "ES (@DocumentNo, @ItemNo, @StockID, @BarCode, @Cost, @Price, @Discount, @UomQty,"& _ 
                " @Notes, @CreateBy, @CreateDate, @EditBy, @EditDate, @UOM, @StkPointMethod, @IsWe"& _ 
                "ight, @IsPwp, @MixID, @IsSent, @IsStkQty, @IsFreeOne, @FOC, @MinPriceLogin, @Ite"& _ 
                "mAmount, @ItemTotal, @NegativeQtyLogin, @DiscPercent, @DiscountLogin, @StkPoint4"& _ 
                ", @StkPoints, @StkPointAmt, @IsWeightItem, @StkDiscQty, @StkDiscount, @DiscountP"& _ 
                "romo, @DiscountQtyDisc, @DiscountMixMatch, @DiscountPWP, @MixDiscount, @Discount"& _ 
                "User, @FreeOneQty, @PwpPrice, @PwpAmount, @StkGroupPoints, @StkGroupPointAmount,"& _ 
                " @MinimumPrice, @PromoPrice, @IsPrint, @Type, @OrderTerminal, @RecNo, @Position"& _ 
                "No, @fGSTAmt, @TaxPerc, @DiscQtyIsValue, @Printer, @TableNo, @IsCookDone, @RefHo"& _ 
                "ldSales, @RefundQty, @SmCode, @ModifierGroup, @IsDiscPrice, @ItemDiscValue, @Car"& _ 
                "dGroupDiscount, @FreeDiffItemQty, @IsStkGiveFreeDiffItem, @IsFreeDiffItem, @IsRa"& _ 
                "ngeDisc, @RangeDiscAmt, @IsRangeDiscPercent, @RangeDiscValue, @RangeDiscNo, @sIs"& _ 
                "GSTCom, @GSTComAmt, @AcDiscountCode, @NotAllowDiscount, @Reason, @VoidReason, @I"& _ 
                "sTradeIn, @PriceWGST, @PriceWOGST, @DiscountWGST, @DiscountWOGST, @ItemTotalWGST,"& _ 
                " @IsGstTaxExc, @AcGstTaxCode, @PriceInput, @fGstRate, @StockIsSerialNumber, @IsM"& _ 
                "anualChangedPromo, @MixNoOfItem, @IsPriceExclusive);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " DocumentNo, ItemNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, Cre"& _ 
                "ateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID"& _ 
                ", IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, Negative"& _ 
                "QtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeigh"& _ 
                "tItem, StkDiscQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch"& _ 
                ", DiscountPWP, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGr"& _ 
                "oupPoints, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTe"& _ 
                "rminal, RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, I"& _ 
                "sCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDisc"& _ 
                "Value, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem"& _ 
                ", IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sI"& _ 
                "sGSTCom, GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, IsTrad"& _ 
                "eIn, PriceWGST, PriceWOGST, DiscountWGST, DiscountWOGST, ItemTotalWGST, IsGstTax"& _ 
                "Exc, AcGstTaxCode, PriceInput, fGstRate, StockIsSerialNumber, IsManualChangedPro"& _ 
                "mo, MixNoOfItem, IsPriceExclusive FROM AcCSD WHERE (DocumentNo = @DocumentNo) AN"& _ 
                "D (ItemNo = @ItemNo) ORDER BY PositionNo, ItemNo"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UomQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "UomQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notes", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UOM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UOM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StkPointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsWeight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsWeight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPwp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPwp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MixID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSent", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsStkQty", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsStkQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsFreeOne", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsFreeOne", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FOC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinPriceLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinPriceLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NegativeQtyLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NegativeQtyLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscPercent", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPoint4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPoint4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPoints", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPoints", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPointAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPointAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsWeightItem", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsWeightItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkDiscQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkDiscQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPromo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountPromo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountQtyDisc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountQtyDisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountMixMatch", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountMixMatch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountPWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MixDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountUser", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreeOneQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FreeOneQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PwpPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PwpPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PwpAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PwpAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkGroupPoints", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkGroupPoints", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkGroupPointAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkGroupPointAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MinimumPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PromoPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PromoPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPrint", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPrint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderTerminal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PositionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxPerc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TaxPerc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscQtyIsValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscQtyIsValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCookDone", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCookDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefHoldSales", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefHoldSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefundQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RefundQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifierGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifierGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDiscPrice", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDiscPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDiscValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDiscValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardGroupDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CardGroupDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreeDiffItemQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "FreeDiffItemQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsStkGiveFreeDiffItem", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsStkGiveFreeDiffItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsFreeDiffItem", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsFreeDiffItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRangeDisc", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRangeDisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RangeDiscAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRangeDiscPercent", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRangeDiscPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RangeDiscValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RangeDiscNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sIsGSTCom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sIsGSTCom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTComAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "GSTComAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcDiscountCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcDiscountCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotAllowDiscount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotAllowDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTradeIn", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTradeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "PriceWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceWOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "PriceWOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "DiscountWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountWOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "DiscountWOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTotalWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemTotalWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsGstTaxExc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsGstTaxExc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcGstTaxCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcGstTaxCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceInput", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PriceInput", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGstRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGstRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockIsSerialNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockIsSerialNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsManualChangedPromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsManualChangedPromo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixNoOfItem", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "MixNoOfItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPriceExclusive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPriceExclusive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AcCSD] SET [DocumentNo] = @DocumentNo, [ItemNo] = @ItemNo, [StockID] = @S"& _ 
                "tockID, [BarCode] = @BarCode, [Cost] = @Cost, [Price] = @Price, [Discount] = @Di"& _ 
                "scount, [UomQty] = @UomQty, [Notes] = @Notes, [CreateBy] = @CreateBy, [CreateDate"& _ 
                "] = @CreateDate, [EditBy] = @EditBy, [EditDate] = @EditDate, [UOM] = @UOM, [StkPo"& _ 
                "intMethod] = @StkPointMethod, [IsWeight] = @IsWeight, [IsPwp] = @IsPwp, [MixID] "& _ 
                "= @MixID, [IsSent] = @IsSent, [IsStkQty] = @IsStkQty, [IsFreeOne] = @IsFreeOne, "& _ 
                "[FOC] = @FOC, [MinPriceLogin] = @MinPriceLogin, [ItemAmount] = @ItemAmount, [Item"& _ 
                "Total] = @ItemTotal, [NegativeQtyLogin] = @NegativeQtyLogin, [DiscPercent] = @Di"& _ 
                "scPercent, [DiscountLogin] = @DiscountLogin, [StkPoint4] = @StkPoint4, [StkPoints"& _ 
                "] = @StkPoints, [StkPointAmt] = @StkPointAmt, [IsWeightItem] = @IsWeightItem, [S"& _ 
                "tkDiscQty] = @StkDiscQty, [StkDiscount] = @StkDiscount, [DiscountPromo] = @Discou"& _ 
                "ntPromo, [DiscountQtyDisc] = @DiscountQtyDisc, [DiscountMixMatch] = @DiscountMixM"& _ 
                "atch, [DiscountPWP] = @DiscountPWP, [MixDiscount] = @MixDiscount, [DiscountUser] "& _ 
                "= @DiscountUser, [FreeOneQty] = @FreeOneQty, [PwpPrice] = @PwpPrice, [PwpAmount] "& _ 
                "= @PwpAmount, [StkGroupPoints] = @StkGroupPoints, [StkGroupPointAmount] = @StkGr"& _ 
                "oupPointAmount, [MinimumPrice] = @MinimumPrice, [PromoPrice] = @PromoPrice, [IsPr"& _ 
                "int] = @IsPrint, [Type] = @Type, [OrderTerminal] = @OrderTerminal, [RecNo] = @Re"& _ 
                "cNo, [PositionNo] = @PositionNo, [fGSTAmt] = @fGSTAmt, [TaxPerc] = @TaxPerc, [Di"& _ 
                "scQtyIsValue] = @DiscQtyIsValue, [Printer] = @Printer, [TableNo] = @TableNo, [IsC"& _ 
                "ookDone] = @IsCookDone, [RefHoldSales] = @RefHoldSales, [RefundQty] = @RefundQty"& _ 
                ", [SmCode] = @SmCode, [ModifierGroup] = @ModifierGroup, [IsDiscPrice] = @IsDiscPr"& _ 
                "ice, [ItemDiscValue] = @ItemDiscValue, [CardGroupDiscount] = @CardGroupDiscount, "& _ 
                "[FreeDiffItemQty] = @FreeDiffItemQty, [IsStkGiveFreeDiffItem] = @IsStkGiveFreeDif"& _ 
                "fItem, [IsFreeDiffItem] = @IsFreeDiffItem, [IsRangeDisc] = @IsRangeDisc, [RangeDi"& _ 
                "scAmt] = @RangeDiscAmt, [IsRangeDiscPercent] = @IsRangeDiscPercent, [RangeDiscVal"& _ 
                "ue] = @RangeDiscValue, [RangeDiscNo] = @RangeDiscNo, [sIsGSTCom] = @sIsGSTCom, [G"& _ 
                "STComAmt] = @GSTComAmt, [AcDiscountCode] = @AcDiscountCode, [NotAllowDiscount] = "& _ 
                "@NotAllowDiscount, [Reason] = @Reason, [VoidReason] = @VoidReason, [IsTradeIn] = "& _ 
                "@IsTradeIn, [PriceWGST] = @PriceWGST, [PriceWOGST] = @PriceWOGST, [DiscountWGST]"& _ 
                " = @DiscountWGST, [DiscountWOGST] = @DiscountWOGST, [ItemTotalWGST] = @ItemTotalW"& _ 
                "GST, [IsGstTaxExc] = @IsGstTaxExc, [AcGstTaxCode] = @AcGstTaxCode, [PriceInput] ="& _ 
                " @PriceInput, [fGstRate] = @fGstRate, [StockIsSerialNumber] = @StockIsSerialNumbe"& _ 
                "r, [IsManualChangedPromo] = @IsManualChangedPromo, [MixNoOfItem] = @MixNoOfItem,"& _ 
                " [IsPriceExclusive] = @IsPriceExclusive WHERE (([DocumentNo] = @Original_Documen"& _ 
                "tNo) AND ([ItemNo] = @Original_ItemNo));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT DocumentNo, I"& _ 
                "temNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, CreateBy, CreateD"& _ 
                "ate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsSt"& _ 
                "kQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, Di"& _ 
                "scPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, StkDi"& _ 
                "scQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPW"& _ 
                "P, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoints, S"& _ 
                "tkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, RecN"& _ 
                "o, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, IsCookDone, Re"& _ 
                "fHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGr"& _ 
                "oupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc"& _ 
                ", RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTCo"& _ 
                "mAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST"& _ 
                ", PriceWOGST, DiscountWGST, DiscountWOGST, ItemTotalWGST, IsGstTaxExc, AcGstTaxC"& _ 
                "ode, PriceInput, fGstRate, StockIsSerialNumber, IsManualChangedPromo, MixNoOfIte"& _ 
                "m, IsPriceExclusive FROM AcCSD WHERE (DocumentNo = @DocumentNo) AND (ItemNo = @I"& _ 
                "temNo) ORDER BY PositionNo, ItemNo"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UomQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "UomQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Notes", Global.System.Data.SqlDbType.NText, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Notes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CreateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CreateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditBy", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditBy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EditDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EditDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UOM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UOM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPointMethod", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StkPointMethod", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsWeight", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsWeight", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPwp", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPwp", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MixID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsSent", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsSent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsStkQty", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsStkQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsFreeOne", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsFreeOne", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FOC", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FOC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinPriceLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MinPriceLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTotal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NegativeQtyLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NegativeQtyLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscPercent", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountLogin", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscountLogin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPoint4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPoint4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPoints", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPoints", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkPointAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkPointAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsWeightItem", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsWeightItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkDiscQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkDiscQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPromo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountPromo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountQtyDisc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountQtyDisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountMixMatch", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountMixMatch", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountPWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountPWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MixDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountUser", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "DiscountUser", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreeOneQty", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FreeOneQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PwpPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PwpPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PwpAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PwpAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkGroupPoints", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkGroupPoints", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StkGroupPointAmount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "StkGroupPointAmount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MinimumPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "MinimumPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PromoPrice", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PromoPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPrint", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPrint", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Type", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderTerminal", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PositionNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PositionNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGSTAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGSTAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxPerc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "TaxPerc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscQtyIsValue", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DiscQtyIsValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Printer", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Printer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TableNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TableNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCookDone", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCookDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefHoldSales", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RefHoldSales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RefundQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RefundQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SmCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SmCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModifierGroup", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModifierGroup", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDiscPrice", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDiscPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemDiscValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemDiscValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CardGroupDiscount", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "CardGroupDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FreeDiffItemQty", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "FreeDiffItemQty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsStkGiveFreeDiffItem", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsStkGiveFreeDiffItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsFreeDiffItem", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsFreeDiffItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRangeDisc", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRangeDisc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RangeDiscAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsRangeDiscPercent", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsRangeDiscPercent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscValue", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "RangeDiscValue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RangeDiscNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RangeDiscNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sIsGSTCom", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sIsGSTCom", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GSTComAmt", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "GSTComAmt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcDiscountCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcDiscountCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NotAllowDiscount", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NotAllowDiscount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VoidReason", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VoidReason", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsTradeIn", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsTradeIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "PriceWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceWOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "PriceWOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "DiscountWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DiscountWOGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 8, "DiscountWOGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemTotalWGST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "ItemTotalWGST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsGstTaxExc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsGstTaxExc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AcGstTaxCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AcGstTaxCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PriceInput", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "PriceInput", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fGstRate", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 2, "fGstRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockIsSerialNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StockIsSerialNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsManualChangedPromo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsManualChangedPromo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MixNoOfItem", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 4, "MixNoOfItem", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsPriceExclusive", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsPriceExclusive", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ItemNo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(8) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        DocumentNo, ItemNo, StockID, BarCode, Cost, Price, Discount, UomQ"& _ 
                "ty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight,"& _ 
                " IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPo"& _ 
                "int4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPro"& _ 
                "mo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoin"& _ 
                "ts, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, "& _ 
                "RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDi"& _ 
                "scPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem"& _ 
                ", IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDi"& _ 
                "scountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST, PriceWOGS"& _ 
                "T, DiscountWGST, DiscountWOGST, ItemTotalWGST,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "      IsGstTaxExc, AcGstTaxCode, PriceInput, fGstRate, StockIsSerialNumber, IsManualC"& _ 
                "hangedPromo, MixNoOfItem, IsPriceExclusive"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "     (DocumentNo = @sDocNo)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY PositionNo, ItemNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM [AcCSD] WHERE (([DocumentNo] = @DocumentNo) AND ([ItemNo] = @ItemNo)"& _ 
                " AND ([StockID] = @StockID))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ItemNo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ItemNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StockID", Global.System.Data.SqlDbType.VarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "StockID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "select AcCSD.* from AcCSD Inner JOIN AcCSM on AcCSD.DocumentNo = AcCSM.DocumentN"& _ 
                "o where AcCSM.Status = @sStatus Order By AcCSD.DocumentNo, AcCSD.ItemNo"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sStatus", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        DocumentNo, ItemNo, StockID, BarCode, Cost, Price, Discount, UomQ"& _ 
                "ty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight,"& _ 
                " IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPo"& _ 
                "int4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPro"& _ 
                "mo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoin"& _ 
                "ts, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, "& _ 
                "RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "         TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDi"& _ 
                "scPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem"& _ 
                ", IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDi"& _ 
                "scountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST, PriceWOGS"& _ 
                "T, DiscountWGST, DiscountWOGST, ItemTotalWGST,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "      IsGstTaxExc, AcGstTaxCode, PriceInput, fGstRate, StockIsSerialNumber, IsManualC"& _ 
                "hangedPromo, MixNoOfItem, IsPriceExclusive"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "     (DocumentNo LIKE @sDocNo)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT AcCSD.DocumentNo, AcCSD.ItemNo, AcCSD.StockID, AcCSD.Qty, AcCSD.Cost, AcCS"& _ 
                "D.Price, AcCSD.Discount, AcCSD.Notes, AcCSD.CreateBy, AcCSD.CreateDate, AcCSD.Edi"& _ 
                "tBy, AcCSD.EditDate, AcCSD.BarCode, AcCSD.UOM, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD."& _ 
                "UomQty, AcCSD.StkPoint1, AcCSD.StkPoint2, AcCSD.StkPoint3, AcCSD.StkPointMethod,"& _ 
                " AcCSD.IsWeight, AcCSD.IsPwp, AcCSD.MixID, AcCSD.IsSent, AcCSD.IsStkQty, AcCSD.Is"& _ 
                "FreeOne, AcCSD.FOC, AcCSD.MinPriceLogin, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD."& _ 
                "RecNo, AcCSD.ItemAmount, AcCSD.ItemTotal, AcCSD.NegativeQtyLogin, AcCSD.DiscPerc"& _ 
                "ent, AcCSD.DiscountLogin, AcCSD.StkPoint4, AcCSD.StkPoints, AcCSD.StkPointAmt, A"& _ 
                "cCSD.IsWeightItem, AcCSD.MinimumPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD."& _ 
                "PromoPrice, AcCSD.StkDiscQty, AcCSD.StkDiscount, AcCSD.PwpPrice, AcCSD.PwpAmount,"& _ 
                " AcCSD.DiscountPromo, AcCSD.DiscountQtyDisc, AcCSD.DiscountMixMatch, AcCSD.Disco"& _ 
                "untPWP, AcCSD.MixNoOfItem, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.MixD"& _ 
                "iscount, AcCSD.DiscountUser, AcCSD.FreeOneQty, AcCSD.StkGroupPoints, AcCSD.StkGr"& _ 
                "oupPointAmount, AcCSD.IsPrint, AcCSD.Type, AcCSD.OrderTerminal, AcCSD.PositionNo"& _ 
                ", AcCSD.fGSTAmt, AcCSD.TaxPerc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.Disc"& _ 
                "QtyIsValue, AcCSD.Printer, AcCSD.KitchenItemPrintCount, AcCSD.TableNo, AcCSD.IsC"& _ 
                "ookDone, AcCSD.IsCookProgress, AcCSD.KitchenWaitTime, AcCSD.KitchenProgressTime,"& _ 
                " AcCSD.RefHoldSales, AcCSD.RefundQty, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.S"& _ 
                "mCode, AcCSD.ModifierGroup, AcCSD.IsDiscPrice, AcCSD.ItemDiscValue, AcCSD.PrintL"& _ 
                "ineNo, AcCSD.ItemProgressBy, AcCSD.ItemProgressDate, AcCSD.ItemDoneBy, AcCSD.Ite"& _ 
                "mDoneDate, AcCSD.ItemUndoBy, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.Item"& _ 
                "UndoDate, AcCSD.IsModifier, AcCSD.CardGroupDiscount, AcCSD.FreeDiffItemQty, AcCSD"& _ 
                ".IsStkGiveFreeDiffItem, AcCSD.IsFreeDiffItem, AcCSD.IsRangeDisc, AcCSD.RangeDiscN"& _ 
                "o, AcCSD.RangeDiscAmt, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.RangeDi"& _ 
                "scValue, AcCSD.IsRangeDiscPercent, AcCSD.sIsGSTCom, AcCSD.GSTComAmt, AcCSD.AcDisc"& _ 
                "ountCode, AcCSD.NotAllowDiscount, AcCSD.Reason, AcCSD.VoidReason, AcCSD.IsTradeIn"& _ 
                ", AcCSD.IsGstTaxExc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.AcGstTaxCode, AcCS"& _ 
                "D.PriceWGST, AcCSD.PriceWOGST, AcCSD.DiscountWGST, AcCSD.DiscountWOGST, AcCSD.Ite"& _ 
                "mTotalWGST, AcCSD.PriceInput, AcCSD.fGstRate, AcCSD.StockIsSerialNumber, AcCSD.Ac"& _ 
                "DocumentChannelID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSD.IsManualChangedPromo"& _ 
                ", AcCSD.PrinterGroup, AcCSD.IsPriceExclusive"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM     AcCSD IN"& _ 
                "NER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  AcCSM ON AcCSD.DocumentNo = AcCSM.DocumentNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE "& _ 
                " (AcCSD.DocumentNo LIKE @sDocNo) AND (AcCSM.ParcelHandlingMethod = 'DELIVERY' AN"& _ 
                "D AcCSM.IsDepositVoid='N')"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT AcDiscountCode, AcGstTaxCode, BarCode, CardGroupDiscount, Cost, CreateBy, C"& _ 
                "reateDate, DiscPercent, DiscQtyIsValue, Discount, DiscountLogin, DiscountMixMatch"& _ 
                ", DiscountPWP, DiscountPromo, DiscountQtyDisc, DiscountUser, DiscountWGST, Discou"& _ 
                "ntWOGST, DocumentNo, EditBy, EditDate, FOC, FreeDiffItemQty, FreeOneQty, GSTComAm"& _ 
                "t, IsCookDone, IsDiscPrice, IsFreeDiffItem, IsFreeOne, IsGstTaxExc, IsManualChang"& _ 
                "edPromo, IsPriceExclusive, IsPrint, IsPwp, IsRangeDisc, IsRangeDiscPercent, IsSen"& _ 
                "t, IsStkGiveFreeDiffItem, IsStkQty, IsTradeIn, IsWeight, IsWeightItem, ItemAmount"& _ 
                ", ItemDiscValue, ItemNo, ItemTotal, ItemTotalWGST, MinPriceLogin, MinimumPrice, M"& _ 
                "ixDiscount, MixID, MixNoOfItem, ModifierGroup, NegativeQtyLogin, NotAllowDiscount"& _ 
                ", Notes, OrderTerminal, PositionNo, Price, PriceInput, PriceWGST, PriceWOGST, Pri"& _ 
                "nter, PromoPrice, PwpAmount, PwpPrice, RangeDiscAmt, RangeDiscNo, RangeDiscValue,"& _ 
                " Reason, RecNo, RefHoldSales, RefundQty, SmCode, StkDiscQty, StkDiscount, StkGroup"& _ 
                "PointAmount, StkGroupPoints, StkPoint4, StkPointAmt, StkPointMethod, StkPoints, S"& _ 
                "tockID, StockIsSerialNumber, TableNo, TaxPerc, Type, UOM, UomQty, VoidReason, fGS"& _ 
                "TAmt, fGstRate, sIsGSTCom FROM AcCSD AS a WHERE EXISTS (SELECT 1 AS Expr1 FROM Ac"& _ 
                "CSM AS b WHERE (a.DocumentNo = DocumentNo) AND (OrderStatus IS NOT NULL))"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT AcDiscountCode, AcGstTaxCode, BarCode, CardGroupDiscount, Cost, CreateBy, C"& _ 
                "reateDate, DiscPercent, DiscQtyIsValue, Discount, DiscountLogin, DiscountMixMatch"& _ 
                ", DiscountPWP, DiscountPromo, DiscountQtyDisc, DiscountUser, DiscountWGST, Discou"& _ 
                "ntWOGST, DocumentNo, EditBy, EditDate, FOC, FreeDiffItemQty, FreeOneQty, GSTComAm"& _ 
                "t, IsCookDone, IsDiscPrice, IsFreeDiffItem, IsFreeOne, IsGstTaxExc, IsManualChang"& _ 
                "edPromo, IsPriceExclusive, IsPrint, IsPwp, IsRangeDisc, IsRangeDiscPercent, IsSen"& _ 
                "t, IsStkGiveFreeDiffItem, IsStkQty, IsTradeIn, IsWeight, IsWeightItem, ItemAmount"& _ 
                ", ItemDiscValue, ItemNo, ItemTotal, ItemTotalWGST, MinPriceLogin, MinimumPrice, M"& _ 
                "ixDiscount, MixID, MixNoOfItem, ModifierGroup, NegativeQtyLogin, NotAllowDiscount"& _ 
                ", Notes, OrderTerminal, PositionNo, Price, PriceInput, PriceWGST, PriceWOGST, Pri"& _ 
                "nter, PromoPrice, PwpAmount, PwpPrice, RangeDiscAmt, RangeDiscNo, RangeDiscValue,"& _ 
                " Reason, RecNo, RefHoldSales, RefundQty, SmCode, StkDiscQty, StkDiscount, StkGroup"& _ 
                "PointAmount, StkGroupPoints, StkPoint4, StkPointAmt, StkPointMethod, StkPoints, S"& _ 
                "tockID, StockIsSerialNumber, TableNo, TaxPerc, Type, UOM, UomQty, VoidReason, fGS"& _ 
                "TAmt, fGstRate, sIsGSTCom FROM AcCSD AS a WHERE EXISTS (SELECT 1 AS Expr1 FROM Ac"& _ 
                "CSM AS b WHERE (a.DocumentNo = DocumentNo) AND (OrderStatus IS NOT NULL)) AND (Do"& _ 
                "cumentNo = @sDocNo)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sDocNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT csd.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSD as csd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"INNER JOIN AcCS"& _ 
                "M as csm ON csm.DocumentNo = csd.DocumentNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "      (Status = @sStatus)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY PositionNo, ItemNo, csd.Create"& _ 
                "Date"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sStatus", Global.System.Data.SqlDbType.NVarChar, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT DISTINCT RecNo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            AcCSD"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   "& _ 
                "     (DocumentNo = @DocumentNo)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentNo", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sDocNo As String) As Integer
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
        Public Overloads Overridable Function GetData(ByVal sDocNo As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAcCSMStatus(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sStatus As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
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
        Public Overloads Overridable Function GetDataByAcCSMStatus(ByVal sStatus As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDocNo(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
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
        Public Overloads Overridable Function GetDataByDocNo(ByVal sDocNo As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByLikeDocNo_DocumentNoDeliverySelection(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sDocNo As String) As Integer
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
        Public Overloads Overridable Function GetDataByLikeDocNo_DocumentNoDeliverySelection(ByVal sDocNo As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByOrderStatus(ByVal dataTable As LalamoveDataSet.AcCSDDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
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
        Public Overloads Overridable Function GetDataByOrderStatus() As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillOnlineOrderByDocNo(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sDocNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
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
        Public Overloads Overridable Function GetDataOnlineOrderByDocNo(ByVal sDocNo As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (sDocNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("sDocNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sDocNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillTop100ByAcCSMStatus_OrderByDateDesc(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal sStatus As String) As Integer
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
        Public Overloads Overridable Function GetTop100ByAcCSMStatus_OrderByDateDesc(ByVal sStatus As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (sStatus Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sStatus,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function GetDistincREC(ByVal dataTable As LalamoveDataSet.AcCSDDataTable, ByVal DocumentNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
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
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDistincRECByDoc(ByVal DocumentNo As String) As LalamoveDataSet.AcCSDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Dim dataTable As LalamoveDataSet.AcCSDDataTable = New LalamoveDataSet.AcCSDDataTable(True)
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LalamoveDataSet.AcCSDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As LalamoveDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "AcCSD")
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
        Public Overloads Overridable Function Delete(ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer) As Integer
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ItemNo,Integer)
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
        Public Overloads Overridable Function Insert(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String, ByVal BarCode As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal UOM As String, ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal IsPrint As String, ByVal Type As String, ByVal OrderTerminal As String, ByVal RecNo As String, ByVal PositionNo As Global.System.Nullable(Of Integer), ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal DiscQtyIsValue As String, ByVal Printer As Global.System.Nullable(Of Integer), ByVal TableNo As String, ByVal IsCookDone As String, ByVal RefHoldSales As String, ByVal RefundQty As Global.System.Nullable(Of Decimal), ByVal SmCode As String, ByVal ModifierGroup As String, ByVal IsDiscPrice As String, ByVal ItemDiscValue As Global.System.Nullable(Of Decimal), ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal), ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal), ByVal IsStkGiveFreeDiffItem As String, ByVal IsFreeDiffItem As String, ByVal IsRangeDisc As String, ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal), ByVal IsRangeDiscPercent As String, ByVal RangeDiscValue As Global.System.Nullable(Of Decimal), ByVal RangeDiscNo As String, ByVal sIsGSTCom As String, ByVal GSTComAmt As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal NotAllowDiscount As String, ByVal Reason As String, ByVal VoidReason As String, ByVal IsTradeIn As String, ByVal PriceWGST As Global.System.Nullable(Of Decimal), ByVal PriceWOGST As Global.System.Nullable(Of Decimal), ByVal DiscountWGST As Global.System.Nullable(Of Decimal), ByVal DiscountWOGST As Global.System.Nullable(Of Decimal), ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal), ByVal IsGstTaxExc As String, ByVal AcGstTaxCode As String, ByVal PriceInput As Global.System.Nullable(Of Decimal), ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal StockIsSerialNumber As String, ByVal IsManualChangedPromo As String, ByVal MixNoOfItem As Global.System.Nullable(Of Decimal), ByVal IsPriceExclusive As String) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(StockID,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BarCode,String)
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (UomQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(UomQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Notes,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CreateBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(EditBy,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(EditDate,Date)
            If (UOM Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(UOM,String)
            End If
            If (StkPointMethod Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(StkPointMethod,String)
            End If
            If (IsWeight Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(IsWeight,String)
            End If
            If (IsPwp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(IsPwp,String)
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MixID,String)
            End If
            If (IsSent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(IsSent,String)
            End If
            If (IsStkQty Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(IsStkQty,String)
            End If
            If (IsFreeOne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(IsFreeOne,String)
            End If
            If (FOC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(FOC,String)
            End If
            If (MinPriceLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MinPriceLogin,String)
            End If
            If (ItemAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ItemAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ItemTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(ItemTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (NegativeQtyLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(NegativeQtyLogin,String)
            End If
            If (DiscPercent.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(DiscPercent.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DiscountLogin,String)
            End If
            If (StkPoint4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(StkPoint4.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (StkPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(StkPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (StkPointAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(StkPointAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(IsWeightItem,String)
            End If
            If (StkDiscQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(StkDiscQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (StkDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(StkDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiscountPromo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(DiscountPromo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DiscountQtyDisc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(DiscountQtyDisc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiscountMixMatch.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DiscountMixMatch.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiscountPWP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(DiscountPWP.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiscountUser.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(DiscountUser.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FreeOneQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(FreeOneQty.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PwpPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(PwpPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PwpAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(PwpAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(StkGroupPoints.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPointAmount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(StkGroupPointAmount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (IsPrint Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(IsPrint,String)
            End If
            If (Type Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Type,String)
            End If
            If (OrderTerminal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(OrderTerminal,String)
            End If
            If (RecNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(RecNo,String)
            End If
            If (PositionNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PositionNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TaxPerc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(TaxPerc.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiscQtyIsValue Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(DiscQtyIsValue,String)
            End If
            If (Printer.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Printer.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(TableNo,String)
            End If
            If (IsCookDone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(IsCookDone,String)
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(RefHoldSales,String)
            End If
            If (RefundQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(RefundQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SmCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(SmCode,String)
            End If
            If (ModifierGroup Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(ModifierGroup,String)
            End If
            If (IsDiscPrice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(IsDiscPrice,String)
            End If
            If (ItemDiscValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(ItemDiscValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CardGroupDiscount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(CardGroupDiscount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (FreeDiffItemQty.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(FreeDiffItemQty.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IsStkGiveFreeDiffItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(IsStkGiveFreeDiffItem,String)
            End If
            If (IsFreeDiffItem Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(IsFreeDiffItem,String)
            End If
            If (IsRangeDisc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(IsRangeDisc,String)
            End If
            If (RangeDiscAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(RangeDiscAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (IsRangeDiscPercent Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(IsRangeDiscPercent,String)
            End If
            If (RangeDiscValue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(RangeDiscValue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RangeDiscNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(RangeDiscNo,String)
            End If
            If (sIsGSTCom Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(sIsGSTCom,String)
            End If
            If (GSTComAmt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(GSTComAmt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(AcDiscountCode,String)
            End If
            If (NotAllowDiscount Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(NotAllowDiscount,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Reason,String)
            End If
            If (VoidReason Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(VoidReason,String)
            End If
            If (IsTradeIn Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(IsTradeIn,String)
            End If
            If (PriceWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PriceWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PriceWOGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PriceWOGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DiscountWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(DiscountWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DiscountWOGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(DiscountWOGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (ItemTotalWGST.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(ItemTotalWGST.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (IsGstTaxExc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(IsGstTaxExc,String)
            End If
            If (AcGstTaxCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(AcGstTaxCode,String)
            End If
            If (PriceInput.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(PriceInput.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (StockIsSerialNumber Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(StockIsSerialNumber,String)
            End If
            If (IsManualChangedPromo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(IsManualChangedPromo,String)
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(MixNoOfItem.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (IsPriceExclusive Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(IsPriceExclusive,String)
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
        Public Overloads Overridable Function Update(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String, ByVal BarCode As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal UOM As String, ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal IsPrint As String, ByVal Type As String, ByVal OrderTerminal As String, ByVal RecNo As String, ByVal PositionNo As Global.System.Nullable(Of Integer), ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal DiscQtyIsValue As String, ByVal Printer As Global.System.Nullable(Of Integer), ByVal TableNo As String, ByVal IsCookDone As String, ByVal RefHoldSales As String, ByVal RefundQty As Global.System.Nullable(Of Decimal), ByVal SmCode As String, ByVal ModifierGroup As String, ByVal IsDiscPrice As String, ByVal ItemDiscValue As Global.System.Nullable(Of Decimal), ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal), ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal), ByVal IsStkGiveFreeDiffItem As String, ByVal IsFreeDiffItem As String, ByVal IsRangeDisc As String, ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal), ByVal IsRangeDiscPercent As String, ByVal RangeDiscValue As Global.System.Nullable(Of Decimal), ByVal RangeDiscNo As String, ByVal sIsGSTCom As String, ByVal GSTComAmt As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal NotAllowDiscount As String, ByVal Reason As String, ByVal VoidReason As String, ByVal IsTradeIn As String, ByVal PriceWGST As Global.System.Nullable(Of Decimal), ByVal PriceWOGST As Global.System.Nullable(Of Decimal), ByVal DiscountWGST As Global.System.Nullable(Of Decimal), ByVal DiscountWOGST As Global.System.Nullable(Of Decimal), ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal), ByVal IsGstTaxExc As String, ByVal AcGstTaxCode As String, ByVal PriceInput As Global.System.Nullable(Of Decimal), ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal StockIsSerialNumber As String, ByVal IsManualChangedPromo As String, ByVal MixNoOfItem As Global.System.Nullable(Of Decimal), ByVal IsPriceExclusive As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer) As Integer
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(StockID,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BarCode,String)
            End If
            If (Cost.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cost.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Price.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Price.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Discount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Discount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (UomQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(UomQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Notes Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Notes,String)
            End If
            If (CreateBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CreateBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CreateBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CreateDate,Date)
            If (EditBy Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EditBy")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(EditBy,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(EditDate,Date)
            If (UOM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(UOM,String)
            End If
            If (StkPointMethod Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(StkPointMethod,String)
            End If
            If (IsWeight Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(IsWeight,String)
            End If
            If (IsPwp Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(IsPwp,String)
            End If
            If (MixID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MixID,String)
            End If
            If (IsSent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(IsSent,String)
            End If
            If (IsStkQty Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(IsStkQty,String)
            End If
            If (IsFreeOne Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(IsFreeOne,String)
            End If
            If (FOC Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(FOC,String)
            End If
            If (MinPriceLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MinPriceLogin,String)
            End If
            If (ItemAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(ItemAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (ItemTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(ItemTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (NegativeQtyLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(NegativeQtyLogin,String)
            End If
            If (DiscPercent.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(DiscPercent.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DiscountLogin Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(DiscountLogin,String)
            End If
            If (StkPoint4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(StkPoint4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (StkPoints.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(StkPoints.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (StkPointAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(StkPointAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (IsWeightItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(IsWeightItem,String)
            End If
            If (StkDiscQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(StkDiscQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (StkDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(StkDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (DiscountPromo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(DiscountPromo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (DiscountQtyDisc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(DiscountQtyDisc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DiscountMixMatch.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DiscountMixMatch.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (DiscountPWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(DiscountPWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (MixDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(MixDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (DiscountUser.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(DiscountUser.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (FreeOneQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(FreeOneQty.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (PwpPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(PwpPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (PwpAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(PwpAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPoints.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(StkGroupPoints.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (StkGroupPointAmount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(StkGroupPointAmount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MinimumPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MinimumPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (PromoPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(PromoPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (IsPrint Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(IsPrint,String)
            End If
            If (Type Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Type,String)
            End If
            If (OrderTerminal Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(OrderTerminal,String)
            End If
            If (RecNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RecNo,String)
            End If
            If (PositionNo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PositionNo.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (fGSTAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(fGSTAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TaxPerc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(TaxPerc.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (DiscQtyIsValue Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(DiscQtyIsValue,String)
            End If
            If (Printer.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Printer.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TableNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TableNo,String)
            End If
            If (IsCookDone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(IsCookDone,String)
            End If
            If (RefHoldSales Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RefHoldSales,String)
            End If
            If (RefundQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RefundQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (SmCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(SmCode,String)
            End If
            If (ModifierGroup Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ModifierGroup,String)
            End If
            If (IsDiscPrice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(IsDiscPrice,String)
            End If
            If (ItemDiscValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(ItemDiscValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (CardGroupDiscount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(CardGroupDiscount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (FreeDiffItemQty.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(FreeDiffItemQty.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (IsStkGiveFreeDiffItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(IsStkGiveFreeDiffItem,String)
            End If
            If (IsFreeDiffItem Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(IsFreeDiffItem,String)
            End If
            If (IsRangeDisc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(IsRangeDisc,String)
            End If
            If (RangeDiscAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(RangeDiscAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (IsRangeDiscPercent Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(IsRangeDiscPercent,String)
            End If
            If (RangeDiscValue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(RangeDiscValue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RangeDiscNo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(RangeDiscNo,String)
            End If
            If (sIsGSTCom Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(sIsGSTCom,String)
            End If
            If (GSTComAmt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(GSTComAmt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (AcDiscountCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(AcDiscountCode,String)
            End If
            If (NotAllowDiscount Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(NotAllowDiscount,String)
            End If
            If (Reason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Reason,String)
            End If
            If (VoidReason Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(VoidReason,String)
            End If
            If (IsTradeIn Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(IsTradeIn,String)
            End If
            If (PriceWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PriceWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PriceWOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PriceWOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (DiscountWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(DiscountWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (DiscountWOGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(DiscountWOGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (ItemTotalWGST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(ItemTotalWGST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (IsGstTaxExc Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(IsGstTaxExc,String)
            End If
            If (AcGstTaxCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(AcGstTaxCode,String)
            End If
            If (PriceInput.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PriceInput.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (fGstRate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(fGstRate.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (StockIsSerialNumber Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(StockIsSerialNumber,String)
            End If
            If (IsManualChangedPromo Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(IsManualChangedPromo,String)
            End If
            If (MixNoOfItem.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(MixNoOfItem.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (IsPriceExclusive Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(IsPriceExclusive,String)
            End If
            If (Original_DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocumentNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_DocumentNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_ItemNo,Integer)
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
        Public Overloads Overridable Function Update(ByVal StockID As String, ByVal BarCode As String, ByVal Cost As Global.System.Nullable(Of Decimal), ByVal Price As Global.System.Nullable(Of Decimal), ByVal Discount As Global.System.Nullable(Of Decimal), ByVal UomQty As Global.System.Nullable(Of Decimal), ByVal Notes As String, ByVal CreateBy As String, ByVal CreateDate As Date, ByVal EditBy As String, ByVal EditDate As Date, ByVal UOM As String, ByVal StkPointMethod As String, ByVal IsWeight As String, ByVal IsPwp As String, ByVal MixID As String, ByVal IsSent As String, ByVal IsStkQty As String, ByVal IsFreeOne As String, ByVal FOC As String, ByVal MinPriceLogin As String, ByVal ItemAmount As Global.System.Nullable(Of Decimal), ByVal ItemTotal As Global.System.Nullable(Of Decimal), ByVal NegativeQtyLogin As String, ByVal DiscPercent As Global.System.Nullable(Of Decimal), ByVal DiscountLogin As String, ByVal StkPoint4 As Global.System.Nullable(Of Decimal), ByVal StkPoints As Global.System.Nullable(Of Decimal), ByVal StkPointAmt As Global.System.Nullable(Of Decimal), ByVal IsWeightItem As String, ByVal StkDiscQty As Global.System.Nullable(Of Decimal), ByVal StkDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountPromo As Global.System.Nullable(Of Decimal), ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal), ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal), ByVal DiscountPWP As Global.System.Nullable(Of Decimal), ByVal MixDiscount As Global.System.Nullable(Of Decimal), ByVal DiscountUser As Global.System.Nullable(Of Decimal), ByVal FreeOneQty As Global.System.Nullable(Of Integer), ByVal PwpPrice As Global.System.Nullable(Of Decimal), ByVal PwpAmount As Global.System.Nullable(Of Decimal), ByVal StkGroupPoints As Global.System.Nullable(Of Decimal), ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal), ByVal MinimumPrice As Global.System.Nullable(Of Decimal), ByVal PromoPrice As Global.System.Nullable(Of Decimal), ByVal IsPrint As String, ByVal Type As String, ByVal OrderTerminal As String, ByVal RecNo As String, ByVal PositionNo As Global.System.Nullable(Of Integer), ByVal fGSTAmt As Global.System.Nullable(Of Decimal), ByVal TaxPerc As Global.System.Nullable(Of Decimal), ByVal DiscQtyIsValue As String, ByVal Printer As Global.System.Nullable(Of Integer), ByVal TableNo As String, ByVal IsCookDone As String, ByVal RefHoldSales As String, ByVal RefundQty As Global.System.Nullable(Of Decimal), ByVal SmCode As String, ByVal ModifierGroup As String, ByVal IsDiscPrice As String, ByVal ItemDiscValue As Global.System.Nullable(Of Decimal), ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal), ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal), ByVal IsStkGiveFreeDiffItem As String, ByVal IsFreeDiffItem As String, ByVal IsRangeDisc As String, ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal), ByVal IsRangeDiscPercent As String, ByVal RangeDiscValue As Global.System.Nullable(Of Decimal), ByVal RangeDiscNo As String, ByVal sIsGSTCom As String, ByVal GSTComAmt As Global.System.Nullable(Of Decimal), ByVal AcDiscountCode As String, ByVal NotAllowDiscount As String, ByVal Reason As String, ByVal VoidReason As String, ByVal IsTradeIn As String, ByVal PriceWGST As Global.System.Nullable(Of Decimal), ByVal PriceWOGST As Global.System.Nullable(Of Decimal), ByVal DiscountWGST As Global.System.Nullable(Of Decimal), ByVal DiscountWOGST As Global.System.Nullable(Of Decimal), ByVal ItemTotalWGST As Global.System.Nullable(Of Decimal), ByVal IsGstTaxExc As String, ByVal AcGstTaxCode As String, ByVal PriceInput As Global.System.Nullable(Of Decimal), ByVal fGstRate As Global.System.Nullable(Of Decimal), ByVal StockIsSerialNumber As String, ByVal IsManualChangedPromo As String, ByVal MixNoOfItem As Global.System.Nullable(Of Decimal), ByVal IsPriceExclusive As String, ByVal Original_DocumentNo As String, ByVal Original_ItemNo As Integer) As Integer
            Return Me.Update(Original_DocumentNo, Original_ItemNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoints, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, IsTradeIn, PriceWGST, PriceWOGST, DiscountWGST, DiscountWOGST, ItemTotalWGST, IsGstTaxExc, AcGstTaxCode, PriceInput, fGstRate, StockIsSerialNumber, IsManualChangedPromo, MixNoOfItem, IsPriceExclusive, Original_DocumentNo, Original_ItemNo)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteSplit(ByVal DocumentNo As String, ByVal ItemNo As Integer, ByVal StockID As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (DocumentNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentNo")
            Else
                command.Parameters(0).Value = CType(DocumentNo,String)
            End If
            command.Parameters(1).Value = CType(ItemNo,Integer)
            If (StockID Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(StockID,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
