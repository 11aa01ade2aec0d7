Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCIDRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCID As AcCIDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MinimumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.MinimumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPrice' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.MinimumPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkDiscQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.StkDiscQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkDiscQty' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.StkDiscQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.StkDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkDiscount' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.StkDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpPrice' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpAmount' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountPromo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscountPromoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPromo' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscountPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountQtyDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscountQtyDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountQtyDisc' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscountQtyDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountMixMatch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscountMixMatchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountMixMatch' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscountMixMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountPWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscountPWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPWP' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscountPWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountUser() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscountUserColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountUser' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscountUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeOneQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.FreeOneQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeOneQty' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.FreeOneQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkGroupPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.StkGroupPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPoints' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.StkGroupPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkGroupPointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.StkGroupPointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPointAmount' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.StkGroupPointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.IsPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPrint' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.IsPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrderTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.OrderTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderTerminal' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.OrderTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PositionNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PositionNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionNo' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PositionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmt' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TaxPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.TaxPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPerc' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.TaxPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscQtyIsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.DiscQtyIsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQtyIsValue' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.DiscQtyIsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Printer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PrinterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KitchenItemPrintCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.KitchenItemPrintCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenItemPrintCount' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.KitchenItemPrintCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.TableNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableNo' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.TableNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsCookDone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.IsCookDoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCookDone' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.IsCookDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsCookProgress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.IsCookProgressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCookProgress' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.IsCookProgressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KitchenWaitTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.KitchenWaitTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenWaitTime' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.KitchenWaitTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KitchenProgressTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.KitchenProgressTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenProgressTime' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.KitchenProgressTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefHoldSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.RefHoldSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefHoldSales' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.RefHoldSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefundQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.RefundQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefundQty' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.RefundQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SmCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.SmCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmCode' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.SmCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.ModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroup' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.ModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDiscPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.IsDiscPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDiscPrice' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.IsDiscPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemDiscValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.ItemDiscValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscValue' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.ItemDiscValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PrintLineNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.PrintLineNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintLineNo' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.PrintLineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemProgressBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.ItemProgressByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemProgressBy' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.ItemProgressByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemProgressDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCID.ItemProgressDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemProgressDate' in table 'AcCID' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCID.ItemProgressDateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
