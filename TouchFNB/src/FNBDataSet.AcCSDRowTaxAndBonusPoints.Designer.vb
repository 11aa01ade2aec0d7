Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sIsGSTCom() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.sIsGSTComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sIsGSTCom' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.sIsGSTComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GSTComAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.GSTComAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTComAmt' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.GSTComAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcDiscountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcDiscountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountCode' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcDiscountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NotAllowDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.NotAllowDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NotAllowDiscount' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.NotAllowDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VoidReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.VoidReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoidReason' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.VoidReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsTradeIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.IsTradeInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTradeIn' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.IsTradeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PriceWGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PriceWGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceWGST' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PriceWGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PriceWOGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PriceWOGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceWOGST' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PriceWOGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountWGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.DiscountWGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountWGST' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.DiscountWGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountWOGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.DiscountWOGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountWOGST' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.DiscountWOGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemTotalWGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.ItemTotalWGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemTotalWGST' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.ItemTotalWGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsGstTaxExc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.IsGstTaxExcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGstTaxExc' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.IsGstTaxExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcGstTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcGstTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcGstTaxCode' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcGstTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumItemTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SumItemTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumItemTotal' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SumItemTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumUomQty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SumUomQtyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumUomQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SumUomQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumfGSTAmt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SumfGSTAmtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumfGSTAmt' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SumfGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PriceInput() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PriceInputColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriceInput' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PriceInputColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGstRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.fGstRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGstRate' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.fGstRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockGroup' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PicturePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.PicturePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicturePath' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.PicturePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MaxItemNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.MaxItemNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxItemNo' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.MaxItemNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockDescription1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockDescription1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDescription1' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockDescription1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockIsSerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockIsSerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockIsSerialNumber' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockIsSerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StockBrand() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.StockBrandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockBrand' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.StockBrandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountPercent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.DiscountPercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPercent' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.DiscountPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsManualChangedPromo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.IsManualChangedPromoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsManualChangedPromo' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.IsManualChangedPromoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixNoOfItem() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.MixNoOfItemColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoOfItem' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.MixNoOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPriceExclusive() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.IsPriceExclusiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPriceExclusive' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.IsPriceExclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemBasePoint() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.ItemBasePointColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemBasePoint' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.ItemBasePointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemBonusPoint() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.ItemBonusPointColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemBonusPoint' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.ItemBonusPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumItemBasePoint() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SumItemBasePointColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumItemBasePoint' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SumItemBasePointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumItemBonusPoint() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.SumItemBonusPointColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumItemBonusPoint' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.SumItemBonusPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcINCardBonusPointPlanMID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.AcINCardBonusPointPlanMIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcINCardBonusPointPlanMID' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.AcINCardBonusPointPlanMIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemBonusPointMultiplier() As Decimal
            Get
                Return CType(Me(Me.tableAcCSD.ItemBonusPointMultiplierColumn),Decimal)
            End Get
            Set
                Me(Me.tableAcCSD.ItemBonusPointMultiplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z001() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z001' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Z001DiscPerQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSD.Z001DiscPerQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Z001DiscPerQty' in table 'AcCSD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSD.Z001DiscPerQtyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
