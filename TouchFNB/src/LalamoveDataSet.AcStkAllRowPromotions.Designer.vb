Option Strict Off
Option Explicit On

Partial Public Class LalamoveDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcStkAllRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcStkAll As AcStkAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UomRedeemPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomRedeemPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomRedeemPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomRedeemPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSRedeemPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSRedeemPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSRedeemPoints' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSRedeemPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Pwp() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pwp' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PwpDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UomPwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPwpAmount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UomPwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomPwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomPwpPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomPwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSPwpAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPwpAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPwpAmount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPwpAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSPwpPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSPwpPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSPwpPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSPwpPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixID' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQty' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DownloadBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DownloadBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DownloadBal' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DownloadBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CalcBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CalcBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcBal' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CalcBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UomIsFreeOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.UomIsFreeOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UomIsFreeOne' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.UomIsFreeOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property POSIsFreeOne() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.POSIsFreeOneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POSIsFreeOne' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.POSIsFreeOneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PromoPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoPrice' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PromoStaTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoStaTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoStaTime' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoStaTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PromoEndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PromoEndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PromoEndTime' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PromoEndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsSerial() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsSerialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSerial' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsSerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsWeightItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.IsWeightItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsWeightItem' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.IsWeightItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.StkStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.StkStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PwpEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PwpEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PwpEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PwpEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.FreeStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.FreeStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.FreeEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.FreeEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ChPriceExc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ChPriceExcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChPriceExc' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ChPriceExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EditDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.EditDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.EditDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixStaDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixStaDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixStaDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixStaDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixEndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixEndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixEndDate' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixEndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixNoOfItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixNoOfItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoOfItem' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixNoOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PicturePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.PicturePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PicturePath' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.PicturePathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ArticleNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ArticleNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArticleNo' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ArticleNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscQtyIsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.DiscQtyIsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQtyIsValue' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.DiscQtyIsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Active() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcStkAll.ActiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'AcStkAll' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcStkAll.ActiveColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
