Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property iRefreshRetrieve() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.iRefreshRetrieveColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iRefreshRetrieve' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.iRefreshRetrieveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMsgMemDiscExMinPrice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMsgMemDiscExMinPriceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMsgMemDiscExMinPrice' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMsgMemDiscExMinPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sUseMinPriceForMemDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sUseMinPriceForMemDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sUseMinPriceForMemDisc' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sUseMinPriceForMemDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sCheckUserCredit() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sCheckUserCreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckUserCredit' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sCheckUserCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property iTypeCheckUserCredit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.iTypeCheckUserCreditColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTypeCheckUserCredit' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.iTypeCheckUserCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sCheckUserCreditOnHold() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sCheckUserCreditOnHoldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckUserCreditOnHold' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sCheckUserCreditOnHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DepositType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.DepositTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepositType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.DepositTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sSMItemPrompt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sSMItemPromptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sSMItemPrompt' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sSMItemPromptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sSMTrxType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sSMTrxTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sSMTrxType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sSMTrxTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sEnableMultiVoucher() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sEnableMultiVoucherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sEnableMultiVoucher' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sEnableMultiVoucherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sAlertMemDateIsDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sAlertMemDateIsDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sAlertMemDateIsDue' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sAlertMemDateIsDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsPaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPax' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsPaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsSalesPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsSalesPersonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSalesPerson' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsSalesPersonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsGoSalesAfterSelectTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsGoSalesAfterSelectTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGoSalesAfterSelectTable' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsGoSalesAfterSelectTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sOnGST() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sOnGSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sOnGST' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sOnGSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property dGSTPercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.dGSTPercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dGSTPercent' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.dGSTPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sCheckHoldSale() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sCheckHoldSaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckHoldSale' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sCheckHoldSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sCheckClockOut() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sCheckClockOutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckClockOut' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sCheckClockOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sTrackNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sTrackNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sTrackNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sTrackStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sTrackStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackStart' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sTrackStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sTrackEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sTrackEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackEnd' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sTrackEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sTrackColumn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sTrackColumnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackColumn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sTrackColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sFieldSeparator() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sFieldSeparatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sFieldSeparator' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sFieldSeparatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sOnlyAllowSwipe() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sOnlyAllowSwipeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sOnlyAllowSwipe' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sOnlyAllowSwipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsAllowRefundBill() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowRefundBillColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowRefundBill' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowRefundBillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsAllowZeroPayment() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowZeroPaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowZeroPayment' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowZeroPaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsAllowOutOfStockOrder() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowOutOfStockOrderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowOutOfStockOrder' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowOutOfStockOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsMaskCardNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsMaskCardNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMaskCardNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsMaskCardNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMTrackNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMTrackNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMTrackNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMTrackStart() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMTrackStartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackStart' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMTrackStartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMTrackEnd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMTrackEndColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackEnd' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMTrackEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMTrackColumn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMTrackColumnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackColumn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMTrackColumnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMFieldSeparator() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMFieldSeparatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMFieldSeparator' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMFieldSeparatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sUseDefaultDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sUseDefaultDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sUseDefaultDiscount' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sUseDefaultDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsForceDiscountReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsForceDiscountReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForceDiscountReason' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsForceDiscountReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusinessCutOffDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.BusinessCutOffDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCutOffDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.BusinessCutOffDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BusinessCutOffTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.BusinessCutOffTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCutOffTime' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.BusinessCutOffTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
