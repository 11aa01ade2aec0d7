Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CompulsoryCancelItemReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.CompulsoryCancelItemReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompulsoryCancelItemReason' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.CompulsoryCancelItemReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsDivertPrinter() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsDivertPrinterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDivertPrinter' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsDivertPrinterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cardNumChar() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.cardNumCharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardNumChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.cardNumCharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cardNameChar() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.cardNameCharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardNameChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.cardNameCharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cardStartchar() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.cardStartcharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardStartchar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.cardStartcharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property cardEndChar() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.cardEndCharColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cardEndChar' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.cardEndCharColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sManualReadFr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sManualReadFrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sManualReadFr' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sManualReadFrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sManualReadTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sManualReadToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sManualReadTo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sManualReadToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMManualReadFr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMManualReadFrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMManualReadFr' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMManualReadFrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sMManualReadTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sMManualReadToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sMManualReadTo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sMManualReadToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsEnableCCTV() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsEnableCCTVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableCCTV' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsEnableCCTVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CCTVIntegrationMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.CCTVIntegrationMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCTVIntegrationMethod' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.CCTVIntegrationMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CCTVMonitorFileName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.CCTVMonitorFileNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCTVMonitorFileName' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.CCTVMonitorFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CCTVPrinterName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.CCTVPrinterNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCTVPrinterName' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.CCTVPrinterNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LoginBackgroundPicPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.LoginBackgroundPicPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoginBackgroundPicPath' in table 'SysSetting' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.LoginBackgroundPicPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardMechantId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardMechantIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardMechantId' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardMechantIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsBillDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsBillDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBillDisc' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsBillDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardTransactionUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardTransactionUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrl' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardTransactionUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IncardRegistrationUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IncardRegistrationUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncardRegistrationUrl' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IncardRegistrationUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardTransactionUrlTest() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardTransactionUrlTestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrlTest' in table 'SysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardTransactionUrlTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IncardRegistrationUrlTest() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IncardRegistrationUrlTestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncardRegistrationUrlTest' in table 'SysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IncardRegistrationUrlTestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardMode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardModeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardMode' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardModeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BillDiscExclItemDisc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.BillDiscExclItemDiscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillDiscExclItemDisc' in table 'SysSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.BillDiscExclItemDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsAllowTradeIn() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsAllowTradeInColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsAllowTradeIn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsAllowTradeInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardTransactionUrlOther() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardTransactionUrlOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardTransactionUrlOther' in table 'SysSetting' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardTransactionUrlOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsGSTEnable() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsGSTEnableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsGSTEnable' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsGSTEnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GSTEffectiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.GSTEffectiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTEffectiveDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.GSTEffectiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsTax1CompoundTax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsTax1CompoundTaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsTax1CompoundTax' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsTax1CompoundTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsKeepIncompleteSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsKeepIncompleteSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsKeepIncompleteSales' in table 'SysSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsKeepIncompleteSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardPointExcRedeem() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardPointExcRedeemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardPointExcRedeem' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardPointExcRedeemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property sBlockMemDateIsDue() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.sBlockMemDateIsDueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sBlockMemDateIsDue' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.sBlockMemDateIsDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DefaultTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.DefaultTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultTaxCode' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.DefaultTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsUseDefaultTaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsUseDefaultTaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUseDefaultTaxCode' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsUseDefaultTaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsEnableCreditSales() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsEnableCreditSalesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableCreditSales' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsEnableCreditSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MifareSiteCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.MifareSiteCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MifareSiteCode' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.MifareSiteCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsNotAllowDecimalQty() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsNotAllowDecimalQtyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsNotAllowDecimalQty' in table 'SysSetting' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsNotAllowDecimalQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexHostName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexHostNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexHostName' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexHostNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
