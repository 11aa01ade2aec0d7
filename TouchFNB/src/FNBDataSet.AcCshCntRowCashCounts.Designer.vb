Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCshCntRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCshCnt As AcCshCntDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Qty02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Qty02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty02' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Qty02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Qty01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Qty01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty01' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Qty01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Qty005() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Qty005Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty005' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Qty005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Qty001() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Qty001Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty001' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Qty001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt100' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt50' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt10' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt5' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt2' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt1' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt05' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt02' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt01' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt005() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt005Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt005' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt005Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt001() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt001Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt001' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CountTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CountTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountTotal' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CountTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OpeningAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.OpeningAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeningAmt' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.OpeningAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CashIn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CashInColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashIn' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CashInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CashOut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CashOutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashOut' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CashOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TotalSales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.TotalSalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalSales' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.TotalSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Amt20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Amt20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amt20' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Amt20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Qty20() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.Qty20Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty20' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.Qty20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CashDeposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CashDepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashDeposit' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CashDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardDeposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CardDepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardDeposit' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CardDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardReceived() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CardReceivedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardReceived' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CardReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OtherDeposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.OtherDepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDeposit' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.OtherDepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OtherReceived() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.OtherReceivedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherReceived' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.OtherReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.SumCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumCash' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.SumCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SumOther() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.SumOtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumOther' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.SumOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CashReceived() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CashReceivedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashReceived' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CashReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property StartDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.StartDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDateTime' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.StartDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EndDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.EndDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDateTime' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.EndDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BankChargesCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.BankChargesCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankChargesCash' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.BankChargesCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Counter() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.CounterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Counter' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.CounterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsSync() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.IsSyncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSync' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.IsSyncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AmtVoucher() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.AmtVoucherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtVoucher' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.AmtVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AmtCoupon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCshCnt.AmtCouponColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AmtCoupon' in table 'AcCshCnt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCshCnt.AmtCouponColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
