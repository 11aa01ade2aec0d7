Option Strict Off
Option Explicit On

Partial Public Class HomeDeliveryServiceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.depositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposit' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.depositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TerminalHold() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.TerminalHoldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalHold' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.TerminalHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrderSeq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.OrderSeqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderSeq' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.OrderSeqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsExportCSV() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsExportCSVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsExportCSV' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsExportCSVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositCash() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositCashColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositCash' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositCard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositCardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositCard' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositOther() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositOtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositOther' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositNo' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReSync() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.ReSyncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReSync' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.ReSyncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsPDASync() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsPDASyncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPDASync' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsPDASyncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AcDiscountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.AcDiscountCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcDiscountCode' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.AcDiscountCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Reason() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.ReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reason' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.ReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsDepositTransaction() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsDepositTransactionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositTransaction' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositTransactionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositCollectionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositCollectionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositCollectionDate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositCollectionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsDepositVoid() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsDepositVoidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositVoid' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositVoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DepositRemark() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.DepositRemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositRemark' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.DepositRemarkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsDepositRefund() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsDepositRefundColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDepositRefund' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsDepositRefundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardNo' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardName' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardOpenPointBalance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardOpenPointBalanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardOpenPointBalance' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardOpenPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardPointCollect() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardPointCollectColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointCollect' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardPointCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardPointBalance() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardPointBalanceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointBalance' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardPointBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardAmountAvailable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardAmountAvailableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardAmountAvailable' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardAmountAvailableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardSaleApprovalNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardSaleApprovalNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardSaleApprovalNo' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardSaleApprovalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardRedeemApprovalNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardRedeemApprovalNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardRedeemApprovalNo' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardRedeemApprovalNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardRedeemAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardRedeemAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardRedeemAmount' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardRedeemAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property InCardPointRedeem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.InCardPointRedeemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointRedeem' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.InCardPointRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsGSTReg() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsGSTRegColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGSTReg' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsGSTRegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmt' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fGSTAmtExc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.fGSTAmtExcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmtExc' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.fGSTAmtExcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax1fGSTAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.Tax1fGSTAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1fGSTAmt' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.Tax1fGSTAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax1WGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.Tax1WGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1WGST' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.Tax1WGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax1WOGST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.Tax1WOGSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1WOGST' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.Tax1WOGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fGSTAmtDep() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.fGSTAmtDepColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGSTAmtDep' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.fGSTAmtDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsTax1CompoundTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.IsTax1CompoundTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTax1CompoundTax' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.IsTax1CompoundTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tax1AcGstTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.Tax1AcGstTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1AcGstTaxCode' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.Tax1AcGstTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property fGstRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAcCSM.fGstRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fGstRate' in table 'AcCSM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAcCSM.fGstRateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
