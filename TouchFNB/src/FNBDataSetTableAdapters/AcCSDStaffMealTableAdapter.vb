' Extends the AcCSDStaffMeal table adapter with a convenience Update overload and three
' command-timeout properties. The Update overload takes new column values followed by the
' Original_ values the stored row is compared against. It forwards everything to a wider Update
' overload, placing Original_DocumentNo and Original_ItemNo at the front of the argument list, so
' no new DocumentNo or ItemNo can be supplied through it. The timeout properties read and write
' CommandTimeout directly on the insert, update and delete commands held by Adapter. They
' therefore need Adapter and its commands to exist, and a value set applies to every later call
' that uses that command.
Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcCSDStaffMealTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Updates one line by its original values and returns the Integer produced by the
        ''' delegated Update call. There is no parameter for a new DocumentNo or ItemNo, so the
        ''' row's two key values cannot change through this overload; a caller who needs to re-key a
        ''' line has to use the wider overload instead. Notes has a new-value parameter but no
        ''' Original_Notes counterpart, so Notes is written without being compared. CreateDate,
        ''' EditDate and their Original_ forms are plain DateTime rather than Nullable, so a null
        ''' date cannot be passed or matched here. The DataObjectMethod attribute with true marks
        ''' this overload as the default Update for data-source designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal StockID As String,  _
                    ByVal BarCode As String,  _
                    ByVal Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Notes As String,  _
                    ByVal CreateBy As String,  _
                    ByVal CreateDate As System.DateTime,  _
                    ByVal EditBy As String,  _
                    ByVal EditDate As System.DateTime,  _
                    ByVal UOM As String,  _
                    ByVal StkPointMethod As String,  _
                    ByVal IsWeight As String,  _
                    ByVal IsPwp As String,  _
                    ByVal MixID As String,  _
                    ByVal IsSent As String,  _
                    ByVal IsStkQty As String,  _
                    ByVal IsFreeOne As String,  _
                    ByVal FOC As String,  _
                    ByVal MinPriceLogin As String,  _
                    ByVal ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal NegativeQtyLogin As String,  _
                    ByVal DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountLogin As String,  _
                    ByVal StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal IsWeightItem As String,  _
                    ByVal StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal IsPrint As String,  _
                    ByVal Type As String,  _
                    ByVal OrderTerminal As String,  _
                    ByVal RecNo As String,  _
                    ByVal PositionNo As Global.System.Nullable(Of Integer),  _
                    ByVal fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Printer As Global.System.Nullable(Of Integer),  _
                    ByVal TableNo As String,  _
                    ByVal IsCookDone As String,  _
                    ByVal RefHoldSales As String,  _
                    ByVal RefundQty As Global.System.Nullable(Of Decimal),  _
                    ByVal SmCode As String,  _
                    ByVal ModifierGroup As String,  _
                    ByVal IsDiscPrice As String,  _
                    ByVal ItemDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal CardGroupDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal FreeDiffItemQty As Global.System.Nullable(Of Decimal),  _
                    ByVal IsStkGiveFreeDiffItem As String,  _
                    ByVal IsFreeDiffItem As String,  _
                    ByVal IsRangeDisc As String,  _
                    ByVal RangeDiscAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal IsRangeDiscPercent As String,  _
                    ByVal RangeDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal RangeDiscNo As String,  _
                    ByVal sIsGSTCom As String,  _
                    ByVal GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal AcDiscountCode As String,  _
                    ByVal NotAllowDiscount As String,  _
                    ByVal Reason As String,  _
                    ByVal VoidReason As String,  _
                    ByVal Original_DocumentNo As String,  _
                    ByVal Original_ItemNo As Integer,  _
                    ByVal Original_StockID As String,  _
                    ByVal Original_BarCode As String,  _
                    ByVal Original_Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_CreateDate As System.DateTime,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_EditDate As System.DateTime,  _
                    ByVal Original_UOM As String,  _
                    ByVal Original_StkPointMethod As String,  _
                    ByVal Original_IsWeight As String,  _
                    ByVal Original_IsPwp As String,  _
                    ByVal Original_MixID As String,  _
                    ByVal Original_IsSent As String,  _
                    ByVal Original_IsStkQty As String,  _
                    ByVal Original_IsFreeOne As String,  _
                    ByVal Original_FOC As String,  _
                    ByVal Original_MinPriceLogin As String,  _
                    ByVal Original_ItemAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ItemTotal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_NegativeQtyLogin As String,  _
                    ByVal Original_DiscPercent As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountLogin As String,  _
                    ByVal Original_StkPoint4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkPointAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsWeightItem As String,  _
                    ByVal Original_StkDiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPromo As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountQtyDisc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountMixMatch As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountPWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscountUser As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FreeOneQty As Global.System.Nullable(Of Integer),  _
                    ByVal Original_PwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkGroupPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_StkGroupPointAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsPrint As String,  _
                    ByVal Original_Type As String,  _
                    ByVal Original_OrderTerminal As String,  _
                    ByVal Original_RecNo As String,  _
                    ByVal Original_PositionNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_fGSTAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TaxPerc As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DiscQtyIsValue As String,  _
                    ByVal Original_Printer As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TableNo As String,  _
                    ByVal Original_IsCookDone As String,  _
                    ByVal Original_RefHoldSales As String,  _
                    ByVal Original_RefundQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_SmCode As String,  _
                    ByVal Original_ModifierGroup As String,  _
                    ByVal Original_IsDiscPrice As String,  _
                    ByVal Original_ItemDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CardGroupDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_FreeDiffItemQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsStkGiveFreeDiffItem As String,  _
                    ByVal Original_IsFreeDiffItem As String,  _
                    ByVal Original_IsRangeDisc As String,  _
                    ByVal Original_RangeDiscAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_IsRangeDiscPercent As String,  _
                    ByVal Original_RangeDiscValue As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RangeDiscNo As String,  _
                    ByVal Original_sIsGSTCom As String,  _
                    ByVal Original_GSTComAmt As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_AcDiscountCode As String,  _
                    ByVal Original_NotAllowDiscount As String,  _
                    ByVal Original_Reason As String,  _
                    ByVal Original_VoidReason As String) As Integer
            ' Argument order matters because every value is passed by position. First come
            ' Original_DocumentNo and Original_ItemNo, then the new values from StockID through
            ' VoidReason in their declared order, then the full Original_ list from
            ' Original_DocumentNo to Original_VoidReason, so the two keys appear twice. Adding,
            ' removing or reordering a column means editing the parameter list and this call
            ' together. Otherwise a value can shift into a neighbouring slot of the same type
            ' without any compile error. For example, two adjacent String flags such as IsSent and
            ' IsStkQty could swap silently. Nullable values go through unchanged; whatever
            ' treatment Nothing gets is left to the called overload.
            Return Me.Update(Original_DocumentNo, Original_ItemNo, StockID, BarCode, Cost, Price, Discount, UomQty, Notes, CreateBy, CreateDate, EditBy, EditDate, UOM, StkPointMethod, IsWeight, IsPwp, MixID, IsSent, IsStkQty, IsFreeOne, FOC, MinPriceLogin, ItemAmount, ItemTotal, NegativeQtyLogin, DiscPercent, DiscountLogin, StkPoint4, StkPoints, StkPointAmt, IsWeightItem, StkDiscQty, StkDiscount, DiscountPromo, DiscountQtyDisc, DiscountMixMatch, DiscountPWP, MixNoOfItem, MixDiscount, DiscountUser, FreeOneQty, PwpPrice, PwpAmount, StkGroupPoints, StkGroupPointAmount, MinimumPrice, PromoPrice, IsPrint, Type, OrderTerminal, RecNo, PositionNo, fGSTAmt, TaxPerc, DiscQtyIsValue, Printer, TableNo, IsCookDone, RefHoldSales, RefundQty, SmCode, ModifierGroup, IsDiscPrice, ItemDiscValue, CardGroupDiscount, FreeDiffItemQty, IsStkGiveFreeDiffItem, IsFreeDiffItem, IsRangeDisc, RangeDiscAmt, IsRangeDiscPercent, RangeDiscValue, RangeDiscNo, sIsGSTCom, GSTComAmt, AcDiscountCode, NotAllowDiscount, Reason, VoidReason, Original_DocumentNo, Original_ItemNo, Original_StockID, Original_BarCode, Original_Cost, Original_Price, Original_Discount, Original_UomQty, Original_CreateBy, Original_CreateDate, Original_EditBy, Original_EditDate, Original_UOM, Original_StkPointMethod, Original_IsWeight, Original_IsPwp, Original_MixID, Original_IsSent, Original_IsStkQty, Original_IsFreeOne, Original_FOC, Original_MinPriceLogin, Original_ItemAmount, Original_ItemTotal, Original_NegativeQtyLogin, Original_DiscPercent, Original_DiscountLogin, Original_StkPoint4, Original_StkPoints, Original_StkPointAmt, Original_IsWeightItem, Original_StkDiscQty, Original_StkDiscount, Original_DiscountPromo, Original_DiscountQtyDisc, Original_DiscountMixMatch, Original_DiscountPWP, Original_MixNoOfItem, Original_MixDiscount, Original_DiscountUser, Original_FreeOneQty, Original_PwpPrice, Original_PwpAmount, Original_StkGroupPoints, Original_StkGroupPointAmount, Original_MinimumPrice, Original_PromoPrice, Original_IsPrint, Original_Type, Original_OrderTerminal, Original_RecNo, Original_PositionNo, Original_fGSTAmt, Original_TaxPerc, Original_DiscQtyIsValue, Original_Printer, Original_TableNo, Original_IsCookDone, Original_RefHoldSales, Original_RefundQty, Original_SmCode, Original_ModifierGroup, Original_IsDiscPrice, Original_ItemDiscValue, Original_CardGroupDiscount, Original_FreeDiffItemQty, Original_IsStkGiveFreeDiffItem, Original_IsFreeDiffItem, Original_IsRangeDisc, Original_RangeDiscAmt, Original_IsRangeDiscPercent, Original_RangeDiscValue, Original_RangeDiscNo, Original_sIsGSTCom, Original_GSTComAmt, Original_AcDiscountCode, Original_NotAllowDiscount, Original_Reason, Original_VoidReason)
        End Function
        
        ''' <summary>
        ''' Exposes the timeout of Adapter's insert command in seconds, as defined by ADO.NET's
        ''' DbCommand.CommandTimeout. No separate value is stored here, so the getter always reports
        ''' the command's live setting.
        ''' </summary>
        Public Property InsertCommandTimeout() As Integer
            Get
                ' Reads through Adapter.InsertCommand. If that command is Nothing, the getter
                ' throws a NullReferenceException instead of returning a default.
                Return Me.Adapter.InsertCommand.CommandTimeout
            End Get
            Set
                ' Only the insert command changes; the update and delete timeouts keep their own
                ' values. Per ADO.NET, 0 means wait without limit, and a negative value is
                ' rejected by the command itself. For example, setting 60 lets a slow insert run
                ' up to one minute before failing, while setting 0 lets it block indefinitely.
                Me.Adapter.InsertCommand.CommandTimeout = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the update command's timeout in seconds. This is the command the row-matching
        ''' Update overloads above run through, so raising it gives their long Original_ comparisons
        ''' more time against a large table.
        ''' </summary>
        Public Property UpdateCommandTimeout() As Integer
            Get
                ' Reads Adapter.UpdateCommand directly, so this fails with a
                ' NullReferenceException when that command has not been created.
                Return Me.Adapter.UpdateCommand.CommandTimeout
            End Get
            Set
                ' The new timeout lasts for as long as this adapter instance keeps the same
                ' UpdateCommand object. Every later Update through this adapter, including the
                ' overload above, runs under it.
                Me.Adapter.UpdateCommand.CommandTimeout = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the delete command's timeout in seconds, following the same pattern as the
        ''' insert and update properties. Each of the three properties is independent of the other
        ''' two.
        ''' </summary>
        Public Property DeleteCommandTimeout() As Integer
            Get
                ' Reads Adapter.DeleteCommand with no fallback, so a missing delete command
                ' surfaces here as an exception.
                Return Me.Adapter.DeleteCommand.CommandTimeout
            End Get
            Set
                ' Only the delete command changes. Inserts and updates keep their own timeouts, so
                ' a bulk removal can be given a longer limit without slowing the detection of a
                ' stuck insert or update.
                Me.Adapter.DeleteCommand.CommandTimeout = value
            End Set
        End Property
    End Class
    
End Namespace
