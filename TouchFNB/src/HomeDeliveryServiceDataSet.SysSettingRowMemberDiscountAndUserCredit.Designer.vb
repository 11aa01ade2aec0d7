Option Strict Off
Option Explicit On

Partial Public Class HomeDeliveryServiceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DisplayLogo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.DisplayLogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisplayLogo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.DisplayLogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ScrollText() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.ScrollTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScrollText' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.ScrollTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsCrCardDualReceipt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsCrCardDualReceiptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCrCardDualReceipt' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsCrCardDualReceiptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ChgLastQtyControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.ChgLastQtyControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgLastQtyControl' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.ChgLastQtyControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsCtrlReserveTblBef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsCtrlReserveTblBefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCtrlReserveTblBef' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsCtrlReserveTblBefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsCtrlReserveTblAft() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsCtrlReserveTblAftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCtrlReserveTblAft' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsCtrlReserveTblAftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TimeReserveBef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.TimeReserveBefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReserveBef' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.TimeReserveBefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TimeReserveAft() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.TimeReserveAftColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReserveAft' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.TimeReserveAftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KitchenSendItemAfterPay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.KitchenSendItemAfterPayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitchenSendItemAfterPay' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.KitchenSendItemAfterPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MemPurQtyPerDay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.MemPurQtyPerDayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MemPurQtyPerDay' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.MemPurQtyPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsMemPurQtyPerDay() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsMemPurQtyPerDayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsMemPurQtyPerDay' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsMemPurQtyPerDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsAllowMemConTrx() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowMemConTrxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowMemConTrx' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowMemConTrxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsAllowAuditTrack() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowAuditTrackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowAuditTrack' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowAuditTrackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StockDisAllowZero() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.StockDisAllowZeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDisAllowZero' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.StockDisAllowZeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iMemDiscNStkPromoType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.iMemDiscNStkPromoTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iMemDiscNStkPromoType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.iMemDiscNStkPromoTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iMemDiscNPWPType() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.iMemDiscNPWPTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iMemDiscNPWPType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.iMemDiscNPWPTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sMemDiscNQtyDiscType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMemDiscNQtyDiscTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMemDiscNQtyDiscType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMemDiscNQtyDiscTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sMemDiscNMixNMatchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMemDiscNMixNMatchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMemDiscNMixNMatchType' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMemDiscNMixNMatchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property sMemDiscNBuy1Free1Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMemDiscNBuy1Free1TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMemDiscNBuy1Free1Type' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMemDiscNBuy1Free1TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property iTnPVersion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.iTnPVersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iTnPVersion' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.iTnPVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsKioskDisplayNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsKioskDisplayNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsKioskDisplayNotes' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsKioskDisplayNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KioskRefreshTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.KioskRefreshTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KioskRefreshTime' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.KioskRefreshTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsNewInstall() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsNewInstallColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNewInstall' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsNewInstallColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IsVisibleButton() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsVisibleButtonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsVisibleButton' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsVisibleButtonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
    End Class
    
End Class
