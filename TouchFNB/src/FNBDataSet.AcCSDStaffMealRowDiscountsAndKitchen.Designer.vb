Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSDStaffMealRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCSDStaffMeal As AcCSDStaffMealDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountMixMatch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.DiscountMixMatchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountMixMatch' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.DiscountMixMatchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountPWP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.DiscountPWPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPWP' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.DiscountPWPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixNoOfItem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.MixNoOfItemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixNoOfItem' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.MixNoOfItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MixDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.MixDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MixDiscount' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.MixDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountUser() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.DiscountUserColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountUser' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.DiscountUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeOneQty() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.FreeOneQtyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeOneQty' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.FreeOneQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkGroupPoints() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.StkGroupPointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPoints' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.StkGroupPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StkGroupPointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.StkGroupPointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkGroupPointAmount' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.StkGroupPointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TaxPerc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.TaxPercColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxPerc' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.TaxPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcDiscountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.AcDiscountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountCode' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.AcDiscountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPrint() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsPrintColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPrint' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsPrintColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrderTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.OrderTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderTerminal' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.OrderTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RecNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RecNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecNo' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RecNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PositionNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.PositionNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionNo' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.PositionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmt' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscQtyIsValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.DiscQtyIsValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscQtyIsValue' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.DiscQtyIsValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Printer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.PrinterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printer' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.PrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.TableNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableNo' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.TableNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsCookDone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsCookDoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCookDone' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsCookDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefHoldSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RefHoldSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefHoldSales' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RefHoldSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RefundQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RefundQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefundQty' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RefundQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SmCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.SmCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmCode' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.SmCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifierGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.ModifierGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifierGroup' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.ModifierGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDiscPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsDiscPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDiscPrice' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsDiscPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemDiscValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.ItemDiscValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscValue' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.ItemDiscValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardGroupDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.CardGroupDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardGroupDiscount' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.CardGroupDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FreeDiffItemQty() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.FreeDiffItemQtyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreeDiffItemQty' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.FreeDiffItemQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsStkGiveFreeDiffItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsStkGiveFreeDiffItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsStkGiveFreeDiffItem' in table 'AcCSDStaffMeal' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsStkGiveFreeDiffItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsFreeDiffItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsFreeDiffItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsFreeDiffItem' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsFreeDiffItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsRangeDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsRangeDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRangeDisc' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsRangeDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RangeDiscAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RangeDiscAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeDiscAmt' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RangeDiscAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsRangeDiscPercent() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.IsRangeDiscPercentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsRangeDiscPercent' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.IsRangeDiscPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RangeDiscValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RangeDiscValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeDiscValue' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RangeDiscValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property RangeDiscNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSDStaffMeal.RangeDiscNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RangeDiscNo' in table 'AcCSDStaffMeal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSDStaffMeal.RangeDiscNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
