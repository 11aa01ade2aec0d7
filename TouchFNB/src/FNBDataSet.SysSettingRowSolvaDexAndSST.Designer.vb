Option Strict Off
Option Explicit On

Partial Public Class FNBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SysSettingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexLicenseID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexLicenseIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexLicenseID' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexLicenseIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexIdentity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexIdentityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexIdentity' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexIdentityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexUserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexUserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexUserID' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexUserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexIsAutoRefresh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexIsAutoRefreshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexIsAutoRefresh' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexIsAutoRefreshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexPassword' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexAutoRefreshTimeFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexAutoRefreshTimeFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexAutoRefreshTimeFormat' in table 'SysSetting' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexAutoRefreshTimeFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexAutoRefreshIn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexAutoRefreshInColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexAutoRefreshIn' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexAutoRefreshInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexTerminal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexTerminalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexTerminal' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexTerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SolvaDexApiURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SolvaDexApiURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SolvaDexApiURL' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SolvaDexApiURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DrawerCashInOutOnNew() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.DrawerCashInOutOnNewColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrawerCashInOutOnNew' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.DrawerCashInOutOnNewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsEnableSVT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsEnableSVTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableSVT' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsEnableSVTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SVTEffectiveFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SVTEffectiveFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SVTEffectiveFromDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SVTEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SVTEffectiveToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SVTEffectiveToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SVTEffectiveToDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SVTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsEnableSLT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsEnableSLTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsEnableSLT' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsEnableSLTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SLTEffectiveFromDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SLTEffectiveFromDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLTEffectiveFromDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SLTEffectiveFromDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SLTEffectiveToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SLTEffectiveToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLTEffectiveToDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SLTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property GSTEffectiveToDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.GSTEffectiveToDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSTEffectiveToDate' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.GSTEffectiveToDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SSTManualActivation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.SSTManualActivationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSTManualActivation' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.SSTManualActivationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsUseOfflineStockBalance() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsUseOfflineStockBalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsUseOfflineStockBalance' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsUseOfflineStockBalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPriceSSTExclusive() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsPriceSSTExclusiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPriceSSTExclusive' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsPriceSSTExclusiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MenuFontSize() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.MenuFontSizeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MenuFontSize' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.MenuFontSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeighingIsLinked() As String
            Get
                Return CType(Me(Me.tableSysSetting.WeighingIsLinkedColumn),String)
            End Get
            Set
                Me(Me.tableSysSetting.WeighingIsLinkedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeighingComPortName() As String
            Get
                Return CType(Me(Me.tableSysSetting.WeighingComPortNameColumn),String)
            End Get
            Set
                Me(Me.tableSysSetting.WeighingComPortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeighingDigitPositionFrom() As Integer
            Get
                Return CType(Me(Me.tableSysSetting.WeighingDigitPositionFromColumn),Integer)
            End Get
            Set
                Me(Me.tableSysSetting.WeighingDigitPositionFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeighingDigitPositionTo() As Integer
            Get
                Return CType(Me(Me.tableSysSetting.WeighingDigitPositionToColumn),Integer)
            End Get
            Set
                Me(Me.tableSysSetting.WeighingDigitPositionToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsPOSServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsPOSServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsPOSServer' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsPOSServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardServer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardServerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardServer' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardServerTLS() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardServerTLSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardServerTLS' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardServerTLSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InCardAPIEndPointUrl() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.InCardAPIEndPointUrlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InCardAPIEndPointUrl' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.InCardAPIEndPointUrlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcStockIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.AcStockIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockIDShipping' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.AcStockIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AcStockUOMIDShipping() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.AcStockUOMIDShippingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcStockUOMIDShipping' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.AcStockUOMIDShippingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsEnableSolvaDexDeliveryApp() As String
            Get
                Return CType(Me(Me.tableSysSetting.IsEnableSolvaDexDeliveryAppColumn),String)
            End Get
            Set
                Me(Me.tableSysSetting.IsEnableSolvaDexDeliveryAppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsWeighingMethod2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.IsWeighingMethod2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsWeighingMethod2' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.IsWeighingMethod2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeightM2PrefixFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.WeightM2PrefixFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightM2PrefixFrom' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.WeightM2PrefixFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeightM2PrefixTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.WeightM2PrefixToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightM2PrefixTo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.WeightM2PrefixToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeightM2BarcodeFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.WeightM2BarcodeFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightM2BarcodeFrom' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.WeightM2BarcodeFromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeightM2BarcodeTo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.WeightM2BarcodeToColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightM2BarcodeTo' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.WeightM2BarcodeToColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WeightM2AmtFrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSysSetting.WeightM2AmtFromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightM2AmtFrom' in table 'SysSetting' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSysSetting.WeightM2AmtFromColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
