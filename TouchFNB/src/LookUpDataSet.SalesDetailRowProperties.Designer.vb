Partial Public Class LookUpDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.FOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FOC' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.FOCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinPriceLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MinPriceLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinPriceLogin' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MinPriceLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.ItemAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemAmount' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.ItemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ItemTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.ItemTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTotal' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.ItemTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NegativeQtyLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.NegativeQtyLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NegativeQtyLogin' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.NegativeQtyLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscPercent' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountLogin' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkPoint4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkPoint4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkPoint4' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkPoint4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkPoints' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkPointAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkPointAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkPointAmt' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkPointAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsWeightItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.IsWeightItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsWeightItem' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.IsWeightItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkDiscQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkDiscQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkDiscQty' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkDiscQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkDiscount' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountPromo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountPromoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPromo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountQtyDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountQtyDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountQtyDisc' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountQtyDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountMixMatch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountMixMatchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountMixMatch' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountMixMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountPWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountPWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPWP' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountPWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixNoOfItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MixNoOfItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoOfItem' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MixNoOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DiscountUser() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.DiscountUserColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountUser' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.DiscountUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreeOneQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.FreeOneQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeOneQty' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.FreeOneQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.PwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpPrice' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.PwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.PwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpAmount' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.PwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkGroupPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkGroupPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPoints' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkGroupPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StkGroupPointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.StkGroupPointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPointAmount' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.StkGroupPointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MinimumPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MinimumPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinimumPrice' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MinimumPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IsPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.IsPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPrint' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.IsPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.OrderTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderTerminal' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.OrderTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RecNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.RecNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecNo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.RecNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PositionNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.PositionNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionNo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.PositionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmt' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TaxPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.TaxPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPerc' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.TaxPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MasterTableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MasterTableNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterTableNo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MasterTableNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Choose() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.ChooseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Choose' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.ChooseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.TableNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableNo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.TableNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxItemNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesDetail.MaxItemNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxItemNo' in table 'SalesDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesDetail.MaxItemNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
