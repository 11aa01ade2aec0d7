Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z001PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z001PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z001PromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z001PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z002() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z002' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z002DiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z002DiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z002DiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z002DiscPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z002PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z002PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z002PromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z002PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003BuyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003BuyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003BuyID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003BuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003GetID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003GetIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003GetID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003GetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003DiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003DiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003DiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003DiscPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003PromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z003PromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z003PromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z003PromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z003PromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004FixDiscAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004FixDiscAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004FixDiscAmt' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004FixDiscAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004HighestPromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004HighestPromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004HighestPromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004HighestPromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004PromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004PromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004PromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004PromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004Tier() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004TierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004Tier' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004TierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004TierDiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004TierDiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004TierDiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004TierDiscPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004TierPromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004TierPromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004TierPromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004TierPromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z004TierPromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z004TierPromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z004TierPromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z004TierPromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005BuyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005BuyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005BuyID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005BuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005GetID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005GetIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005GetID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005GetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005DiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005DiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005DiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005DiscPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005PromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z005PromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z005PromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z005PromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z005PromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z006() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z006Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z006' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z006Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z006BuyID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z006BuyIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z006BuyID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z006BuyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z006GetID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z006GetIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z006GetID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z006GetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z006PromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z006PromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z006PromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z006PromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemPromoQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.ItemPromoQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemPromoQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.ItemPromoQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockPriceGlobal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.StockPriceGlobalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.StockPriceGlobalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockPriceGlobalTotal() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.StockPriceGlobalTotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.StockPriceGlobalTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PromotionType() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PromotionTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromotionType' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PromotionTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PosCost() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.PosCostColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.PosCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z007() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z007Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z007' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z007Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z007FixDiscAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z007FixDiscAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z007FixDiscAmt' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z007FixDiscAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z008() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z008Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z008' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z008Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z008GetID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z008GetIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z008GetID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z008GetIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z008DiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z008DiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z008DiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z008DiscPerQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z008PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z008PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z008PromoPrice' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z008PromoPriceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
