Partial Public Class Report
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pfRpPOSRePrintReceiptRow
        Inherits Global.System.Data.DataRow
        
        Private tablepfRpPOSRePrintReceipt As pfRpPOSRePrintReceiptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BankCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.BankChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharges' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.BankChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ApprovalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.ApprovalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovalCode' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.ApprovalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.CardTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardType' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.CardTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardAccount() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.CardAccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardAccount' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.CardAccountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TableNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.TableNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TableNo' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.TableNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Tax1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.Tax1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.Tax1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BankChargesType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.BankChargesTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankChargesType' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.BankChargesTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ReceiptType() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.ReceiptTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptType' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.ReceiptTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CollectionDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.CollectionDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionDate' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.CollectionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Point1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.Point1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Point1' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.Point1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Point2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.Point2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Point2' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.Point2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Point3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.Point3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Point3' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.Point3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PointMethod() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PointMethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointMethod' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PointMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Points() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PointsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PointAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PointAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointAmount' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PointAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AllowPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.AllowPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowPoint' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.AllowPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Currency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.CurrencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Currency' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.CurrencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ExchangeRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.ExchangeRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExchangeRate' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.ExchangeRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property UploadDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.UploadDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UploadDate' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.UploadDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PointExcludeDiscount() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PointExcludeDiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointExcludeDiscount' in table 'pfRpPOSRePrintReceipt' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PointExcludeDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SupervisorLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.SupervisorLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupervisorLogin' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.SupervisorLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property [Void]() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.VoidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Void' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.VoidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsVoidSync() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.IsVoidSyncColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsVoidSync' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.IsVoidSyncColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsINV() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.IsINVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsINV' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.IsINVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property TermID() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.TermIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermID' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.TermIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property JobNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.JobNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNo' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.JobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DeleteLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.DeleteLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeleteLogin' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.DeleteLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Point4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.Point4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Point4' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.Point4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property VoidLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.VoidLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VoidLogin' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.VoidLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DiscountLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.DiscountLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountLogin' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.DiscountLoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ItemDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.ItemDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ItemDiscount' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.ItemDiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property IsSyncBucc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.IsSyncBuccColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsSyncBucc' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.IsSyncBuccColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property NetAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.NetAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetAmount' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.NetAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property PointCollect() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PointCollectColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PointCollect' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PointCollectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Pax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepfRpPOSRePrintReceipt.PaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pax' in table 'pfRpPOSRePrintReceipt' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepfRpPOSRePrintReceipt.PaxColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
