Partial Public Class HomeDeliveryServiceDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class SysSettingRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsSalesPerson() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsSalesPersonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSalesPerson' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsSalesPersonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsGoSalesAfterSelectTable() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsGoSalesAfterSelectTableColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGoSalesAfterSelectTable' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsGoSalesAfterSelectTableColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sOnGST() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sOnGSTColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sOnGST' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sOnGSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property dGSTPercent() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.dGSTPercentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dGSTPercent' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As Decimal)
                Me(Me.tableSysSetting.dGSTPercentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCheckHoldSale() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCheckHoldSaleColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckHoldSale' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCheckHoldSaleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCheckClockOut() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCheckClockOutColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCheckClockOut' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCheckClockOutColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sTrackNum() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sTrackNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sTrackNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sTrackStart() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sTrackStartColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackStart' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sTrackStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sTrackEnd() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sTrackEndColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackEnd' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sTrackEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sTrackColumn() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sTrackColumnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sTrackColumn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sTrackColumnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sFieldSeparator() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sFieldSeparatorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sFieldSeparator' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sFieldSeparatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sOnlyAllowSwipe() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sOnlyAllowSwipeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sOnlyAllowSwipe' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sOnlyAllowSwipeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsAllowRefundBill() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsAllowRefundBillColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowRefundBill' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsAllowRefundBillColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsAllowZeroPayment() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsAllowZeroPaymentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowZeroPayment' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsAllowZeroPaymentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsAllowOutOfStockOrder() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsAllowOutOfStockOrderColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowOutOfStockOrder' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsAllowOutOfStockOrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCreditCardStart() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCreditCardStartColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCreditCardStart' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCreditCardStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCreditCardEnd() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCreditCardEndColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCreditCardEnd' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCreditCardEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsMaskCardNum() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsMaskCardNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMaskCardNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsMaskCardNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sMTrackNum() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sMTrackNumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackNum' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sMTrackNumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sMTrackStart() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sMTrackStartColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackStart' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sMTrackStartColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sMTrackEnd() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sMTrackEndColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackEnd' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sMTrackEndColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sMTrackColumn() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sMTrackColumnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMTrackColumn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sMTrackColumnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sMFieldSeparator() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sMFieldSeparatorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMFieldSeparator' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sMFieldSeparatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCreditCardColumn() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCreditCardColumnColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCreditCardColumn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCreditCardColumnColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sCreditCardSeparator() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sCreditCardSeparatorColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sCreditCardSeparator' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sCreditCardSeparatorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sUseDefaultDiscount() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sUseDefaultDiscountColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sUseDefaultDiscount' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.sUseDefaultDiscountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsForceDiscountReason() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsForceDiscountReasonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsForceDiscountReason' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsForceDiscountReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property BusinessCutOffTime() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.BusinessCutOffTimeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCutOffTime' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.BusinessCutOffTimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property BusinessCutOffDate() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.BusinessCutOffDateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessCutOffDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.BusinessCutOffDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property IsDivertPrinter() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.IsDivertPrinterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDivertPrinter' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.IsDivertPrinterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property CompulsoryCancelItemReason() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.CompulsoryCancelItemReasonColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompulsoryCancelItemReason' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.CompulsoryCancelItemReasonColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property cardStartchar() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.cardStartcharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardStartchar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.cardStartcharColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property cardEndChar() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.cardEndCharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardEndChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.cardEndCharColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property cardNumChar() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.cardNumCharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardNumChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.cardNumCharColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property cardNameChar() As String
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.cardNameCharColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardNameChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As String)
                Me(Me.tableSysSetting.cardNameCharColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sManualReadFr() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sManualReadFrColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sManualReadFr' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableSysSetting.sManualReadFrColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property sManualReadTo() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSysSetting.sManualReadToColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sManualReadTo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set(value As Integer)
                Me(Me.tableSysSetting.sManualReadToColumn) = value
            End Set
        End Property

    End Class

End Class
