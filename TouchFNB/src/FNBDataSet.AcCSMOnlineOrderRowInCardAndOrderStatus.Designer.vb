Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMOnlineOrderRow
        Inherits Global.System.Data.DataRow
        
        Private tableAcCSMOnlineOrder As AcCSMOnlineOrderDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FBTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.FBTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FBTotal' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.FBTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property KTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.KTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KTotal' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.KTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDepositTransaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsDepositTransactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositTransaction' in table 'AcCSMOnlineOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsDepositTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DepositCollectionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.DepositCollectionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositCollectionDate' in table 'AcCSMOnlineOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.DepositCollectionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDepositVoid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsDepositVoidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositVoid' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsDepositVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DepositRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.DepositRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositRemark' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.DepositRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDepositRefund() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsDepositRefundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositRefund' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsDepositRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardNo' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardName' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardOpenPointBalance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardOpenPointBalanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardOpenPointBalance' in table 'AcCSMOnlineOrder' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardOpenPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardPointCollect() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardPointCollectColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointCollect' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardPointCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardPointBalance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardPointBalanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointBalance' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardAmountAvailable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardAmountAvailableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardAmountAvailable' in table 'AcCSMOnlineOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardAmountAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardSaleApprovalNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardSaleApprovalNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardSaleApprovalNo' in table 'AcCSMOnlineOrder' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardSaleApprovalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardRedeemApprovalNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardRedeemApprovalNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardRedeemApprovalNo' in table 'AcCSMOnlineOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardRedeemApprovalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardRedeemAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardRedeemAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardRedeemAmount' in table 'AcCSMOnlineOrder' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardRedeemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardPointRedeem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardPointRedeemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointRedeem' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardPointRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsGSTReg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsGSTRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGSTReg' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsGSTRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmt' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGSTAmtExc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.fGSTAmtExcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmtExc' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.fGSTAmtExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.Tax1fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1fGSTAmt' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.Tax1fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1WGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.Tax1WGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1WGST' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.Tax1WGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1WOGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.Tax1WOGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1WOGST' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.Tax1WOGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGSTAmtDep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.fGSTAmtDepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmtDep' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.fGSTAmtDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsTax1CompoundTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsTax1CompoundTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTax1CompoundTax' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsTax1CompoundTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1AcGstTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.Tax1AcGstTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1AcGstTaxCode' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.Tax1AcGstTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property fGstRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.fGstRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGstRate' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.fGstRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsGSTFullTaxInv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.IsGSTFullTaxInvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGSTFullTaxInv' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.IsGSTFullTaxInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardOpenCreditBalance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.InCardOpenCreditBalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardOpenCreditBalance' in table 'AcCSMOnlineOrder' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.InCardOpenCreditBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CustomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.CustomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerName' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.CustomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OrderStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.OrderStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderStatus' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.OrderStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexOrderID() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.SolvaDexOrderIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexOrderID' in table 'AcCSMOnlineOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.SolvaDexOrderIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexPaymentStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSMOnlineOrder.SolvaDexPaymentStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexPaymentStatus' in table 'AcCSMOnlineOrder' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.SolvaDexPaymentStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PaymentMethod() As String
            Get
                Return CType(Me(Me.tableAcCSMOnlineOrder.PaymentMethodColumn),String)
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.PaymentMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DeliveryType() As String
            Get
                Return CType(Me(Me.tableAcCSMOnlineOrder.DeliveryTypeColumn),String)
            End Get
            Set
                Me(Me.tableAcCSMOnlineOrder.DeliveryTypeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
