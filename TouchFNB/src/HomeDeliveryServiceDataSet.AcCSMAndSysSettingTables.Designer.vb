Partial Public Class HomeDeliveryServiceDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AcCSMDataTable
        Inherits Global.System.Data.TypedTableBase(Of AcCSMRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcCSMRowChanging As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcCSMRowChanged As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcCSMRowDeleting As AcCSMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AcCSMRowDeleted As AcCSMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AcCSMRowChangedEvent) Is Nothing) Then
                RaiseEvent AcCSMRowChanged(Me, New AcCSMRowChangeEvent(CType(e.Row,AcCSMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AcCSMRowChangingEvent) Is Nothing) Then
                RaiseEvent AcCSMRowChanging(Me, New AcCSMRowChangeEvent(CType(e.Row,AcCSMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AcCSMRowDeletedEvent) Is Nothing) Then
                RaiseEvent AcCSMRowDeleted(Me, New AcCSMRowChangeEvent(CType(e.Row,AcCSMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AcCSMRowDeletingEvent) Is Nothing) Then
                RaiseEvent AcCSMRowDeleting(Me, New AcCSMRowChangeEvent(CType(e.Row,AcCSMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAcCSMRow(ByVal row As AcCSMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As HomeDeliveryServiceDataSet = New HomeDeliveryServiceDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AcCSMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SysSettingDataTable
        Inherits Global.System.Data.TypedTableBase(Of SysSettingRow)
        
        Private columnDownCounter As Global.System.Data.DataColumn
        
        Private columnDownHost As Global.System.Data.DataColumn
        
        Private columnDownport As Global.System.Data.DataColumn
        
        Private columnDownDbName As Global.System.Data.DataColumn
        
        Private columnDownUserName As Global.System.Data.DataColumn
        
        Private columnDownPassword As Global.System.Data.DataColumn
        
        Private columnUpCounter As Global.System.Data.DataColumn
        
        Private columnUpHost As Global.System.Data.DataColumn
        
        Private columnUpPort As Global.System.Data.DataColumn
        
        Private columnUpDbName As Global.System.Data.DataColumn
        
        Private columnUpUserName As Global.System.Data.DataColumn
        
        Private columnUpPassword As Global.System.Data.DataColumn
        
        Private columnKioskPassMain As Global.System.Data.DataColumn
        
        Private columnKioskPassExit As Global.System.Data.DataColumn
        
        Private columnIsRoundCent As Global.System.Data.DataColumn
        
        Private columnIsPayPrintMulti As Global.System.Data.DataColumn
        
        Private columnIsTable As Global.System.Data.DataColumn
        
        Private columnIsWeighing As Global.System.Data.DataColumn
        
        Private columnWeightPrefixAmt As Global.System.Data.DataColumn
        
        Private columnWeightPrefixQty As Global.System.Data.DataColumn
        
        Private columnWeightAmtDec As Global.System.Data.DataColumn
        
        Private columnWeightPrefixFrom As Global.System.Data.DataColumn
        
        Private columnWeightPrefixTo As Global.System.Data.DataColumn
        
        Private columnWeightBarcodeFrom As Global.System.Data.DataColumn
        
        Private columnWeightBarcodeTo As Global.System.Data.DataColumn
        
        Private columnWeightQtyAmtTo As Global.System.Data.DataColumn
        
        Private columnWeightQtyAmtFrom As Global.System.Data.DataColumn
        
        Private columnWeightQtyDec As Global.System.Data.DataColumn
        
        Private columnPwpIsAllowDiff As Global.System.Data.DataColumn
        
        Private columnPwpDiffQty As Global.System.Data.DataColumn
        
        Private columnPwpIsAllowSame As Global.System.Data.DataColumn
        
        Private columnTax1 As Global.System.Data.DataColumn
        
        Private columnHoldPrintMulti As Global.System.Data.DataColumn
        
        Private columnHoldPrint As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnTaxType As Global.System.Data.DataColumn
        
        Private columnIsPromptHold As Global.System.Data.DataColumn
        
        Private columnTax1TakeAway As Global.System.Data.DataColumn
        
        Private columnUserTime As Global.System.Data.DataColumn
        
        Private columnMemberTime As Global.System.Data.DataColumn
        
        Private columnTranTable As Global.System.Data.DataColumn
        
        Private columnItemIncludeTax As Global.System.Data.DataColumn
        
        Private columnDrawerCreditCard As Global.System.Data.DataColumn
        
        Private columnDrawerCashInOut As Global.System.Data.DataColumn
        
        Private columnDrawerCashCount As Global.System.Data.DataColumn
        
        Private columnDelHoldControl As Global.System.Data.DataColumn
        
        Private columnAlertPrice As Global.System.Data.DataColumn
        
        Private columnValidateTable As Global.System.Data.DataColumn
        
        Private columnKitchenWaitTime As Global.System.Data.DataColumn
        
        Private columnKitchenProgressTime As Global.System.Data.DataColumn
        
        Private columnKitchenWaitLstPrint As Global.System.Data.DataColumn
        
        Private columnKitchenPrgLstPrint As Global.System.Data.DataColumn
        
        Private columnKitchenWaitLstOrder As Global.System.Data.DataColumn
        
        Private columnAddUserToSM As Global.System.Data.DataColumn
        
        Private columnUserToSm As Global.System.Data.DataColumn
        
        Private columnQtyHoldControl As Global.System.Data.DataColumn
        
        Private columnDisplayLogo As Global.System.Data.DataColumn
        
        Private columnScrollText As Global.System.Data.DataColumn
        
        Private columnIsCrCardDualReceipt As Global.System.Data.DataColumn
        
        Private columnChgLastQtyControl As Global.System.Data.DataColumn
        
        Private columnIsCtrlReserveTblBef As Global.System.Data.DataColumn
        
        Private columnIsCtrlReserveTblAft As Global.System.Data.DataColumn
        
        Private columnTimeReserveBef As Global.System.Data.DataColumn
        
        Private columnTimeReserveAft As Global.System.Data.DataColumn
        
        Private columnKitchenSendItemAfterPay As Global.System.Data.DataColumn
        
        Private columnMemPurQtyPerDay As Global.System.Data.DataColumn
        
        Private columnIsMemPurQtyPerDay As Global.System.Data.DataColumn
        
        Private columnIsAllowMemConTrx As Global.System.Data.DataColumn
        
        Private columnIsAllowAuditTrack As Global.System.Data.DataColumn
        
        Private columnStockDisAllowZero As Global.System.Data.DataColumn
        
        Private columniMemDiscNStkPromoType As Global.System.Data.DataColumn
        
        Private columniMemDiscNPWPType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNQtyDiscType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNMixNMatchType As Global.System.Data.DataColumn
        
        Private columnsMemDiscNBuy1Free1Type As Global.System.Data.DataColumn
        
        Private columniTnPVersion As Global.System.Data.DataColumn
        
        Private columnIsKioskDisplayNotes As Global.System.Data.DataColumn
        
        Private columnKioskRefreshTime As Global.System.Data.DataColumn
        
        Private columnIsNewInstall As Global.System.Data.DataColumn
        
        Private columnIsVisibleButton As Global.System.Data.DataColumn
        
        Private columniRefreshRetrieve As Global.System.Data.DataColumn
        
        Private columnsMsgMemDiscExMinPrice As Global.System.Data.DataColumn
        
        Private columnsUseMinPriceForMemDisc As Global.System.Data.DataColumn
        
        Private columnsCheckUserCreditOnHold As Global.System.Data.DataColumn
        
        Private columnsCheckUserCredit As Global.System.Data.DataColumn
        
        Private columniTypeCheckUserCredit As Global.System.Data.DataColumn
        
        Private columnDepositType As Global.System.Data.DataColumn
        
        Private columnsSMTrxType As Global.System.Data.DataColumn
        
        Private columnsSMItemPrompt As Global.System.Data.DataColumn
        
        Private columnsEnableMultiVoucher As Global.System.Data.DataColumn
        
        Private columnsAlertMemDateIsDue As Global.System.Data.DataColumn
        
        Private columnIsPax As Global.System.Data.DataColumn
        
        Private columnIsSalesPerson As Global.System.Data.DataColumn
        
        Private columnIsGoSalesAfterSelectTable As Global.System.Data.DataColumn
        
        Private columnsOnGST As Global.System.Data.DataColumn
        
        Private columndGSTPercent As Global.System.Data.DataColumn
        
        Private columnsCheckHoldSale As Global.System.Data.DataColumn
        
        Private columnsCheckClockOut As Global.System.Data.DataColumn
        
        Private columnsTrackNum As Global.System.Data.DataColumn
        
        Private columnsTrackStart As Global.System.Data.DataColumn
        
        Private columnsTrackEnd As Global.System.Data.DataColumn
        
        Private columnsTrackColumn As Global.System.Data.DataColumn
        
        Private columnsFieldSeparator As Global.System.Data.DataColumn
        
        Private columnsOnlyAllowSwipe As Global.System.Data.DataColumn
        
        Private columnIsAllowRefundBill As Global.System.Data.DataColumn
        
        Private columnIsAllowZeroPayment As Global.System.Data.DataColumn
        
        Private columnIsAllowOutOfStockOrder As Global.System.Data.DataColumn
        
        Private columnsCreditCardStart As Global.System.Data.DataColumn
        
        Private columnsCreditCardEnd As Global.System.Data.DataColumn
        
        Private columnIsMaskCardNum As Global.System.Data.DataColumn
        
        Private columnsMTrackNum As Global.System.Data.DataColumn
        
        Private columnsMTrackStart As Global.System.Data.DataColumn
        
        Private columnsMTrackEnd As Global.System.Data.DataColumn
        
        Private columnsMTrackColumn As Global.System.Data.DataColumn
        
        Private columnsMFieldSeparator As Global.System.Data.DataColumn
        
        Private columnsCreditCardColumn As Global.System.Data.DataColumn
        
        Private columnsCreditCardSeparator As Global.System.Data.DataColumn
        
        Private columnsUseDefaultDiscount As Global.System.Data.DataColumn
        
        Private columnIsForceDiscountReason As Global.System.Data.DataColumn
        
        Private columnBusinessCutOffTime As Global.System.Data.DataColumn
        
        Private columnBusinessCutOffDate As Global.System.Data.DataColumn
        
        Private columnIsDivertPrinter As Global.System.Data.DataColumn
        
        Private columnCompulsoryCancelItemReason As Global.System.Data.DataColumn
        
        Private columncardStartchar As Global.System.Data.DataColumn
        
        Private columncardEndChar As Global.System.Data.DataColumn
        
        Private columncardNumChar As Global.System.Data.DataColumn
        
        Private columncardNameChar As Global.System.Data.DataColumn
        
        Private columnsManualReadFr As Global.System.Data.DataColumn
        
        Private columnsManualReadTo As Global.System.Data.DataColumn
        
        Private columnsMManualReadFr As Global.System.Data.DataColumn
        
        Private columnsMManualReadTo As Global.System.Data.DataColumn
        
        Private columnLoginBackgroundPicPath As Global.System.Data.DataColumn
        
        Private columnIsEnableCCTV As Global.System.Data.DataColumn
        
        Private columnCCTVIntegrationMethod As Global.System.Data.DataColumn
        
        Private columnCCTVMonitorFileName As Global.System.Data.DataColumn
        
        Private columnCCTVPrinterName As Global.System.Data.DataColumn
        
        Private columnPrintByQty As Global.System.Data.DataColumn
        
        Private columnInCardMechantId As Global.System.Data.DataColumn
        
        Private columnIsBillDisc As Global.System.Data.DataColumn
        
        Private columnBillDiscExclItemDisc As Global.System.Data.DataColumn
        
        Private columnInCardMode As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrl As Global.System.Data.DataColumn
        
        Private columnIncardRegistrationUrl As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrlTest As Global.System.Data.DataColumn
        
        Private columnIncardRegistrationUrlTest As Global.System.Data.DataColumn
        
        Private columnIsAllowTradeIn As Global.System.Data.DataColumn
        
        Private columnInCardTransactionUrlOther As Global.System.Data.DataColumn
        
        Private columnIsKeepIncompleteSales As Global.System.Data.DataColumn
        
        Private columnIsGSTEnable As Global.System.Data.DataColumn
        
        Private columnGSTEffectiveDate As Global.System.Data.DataColumn
        
        Private columnIsTax1CompoundTax As Global.System.Data.DataColumn
        
        Private columnIsEnableGst As Global.System.Data.DataColumn
        
        Private columnInCardPointExcRedeem As Global.System.Data.DataColumn
        
        Private columnsBlockMemDateIsDue As Global.System.Data.DataColumn
        
        Private columnBackendIntegrationType As Global.System.Data.DataColumn
        
        Private columnDefaultTaxCode As Global.System.Data.DataColumn
        
        Private columnIsUseDefaultTaxCode As Global.System.Data.DataColumn
        
        Private columnIsEnableCreditSales As Global.System.Data.DataColumn
        
        Private columnMifareSiteCode As Global.System.Data.DataColumn
        
        Private columnIsNotAllowDecimalQty As Global.System.Data.DataColumn
        
        Private columnPOSServerPort As Global.System.Data.DataColumn
        
        Private columnSolvaDexHostName As Global.System.Data.DataColumn
        
        Private columnSolvaDexLicenseID As Global.System.Data.DataColumn
        
        Private columnSolvaDexIdentity As Global.System.Data.DataColumn
        
        Private columnSolvaDexUserID As Global.System.Data.DataColumn
        
        Private columnSolvaDexPassword As Global.System.Data.DataColumn
        
        Private columnSolvaDexIsAutoRefresh As Global.System.Data.DataColumn
        
        Private columnSolvaDexAutoRefreshIn As Global.System.Data.DataColumn
        
        Private columnSolvaDexAutoRefreshTimeFormat As Global.System.Data.DataColumn
        
        Private columnSolvaDexTerminal As Global.System.Data.DataColumn
        
        Private columnSolvaDexApiURL As Global.System.Data.DataColumn
        
        Private columnDrawerCashInOutOnNew As Global.System.Data.DataColumn
        
        Private columnSSTManualActivation As Global.System.Data.DataColumn
        
        Private columnIsEnableSVT As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSVTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnIsEnableSLT As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveFromDate As Global.System.Data.DataColumn
        
        Private columnSLTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnGSTEffectiveToDate As Global.System.Data.DataColumn
        
        Private columnIsUseOfflineStockBalance As Global.System.Data.DataColumn
        
        Private columnIsPriceSSTExclusive As Global.System.Data.DataColumn
        
        Private columnMenuFontSize As Global.System.Data.DataColumn
        
        Private columnWeighingIsLinked As Global.System.Data.DataColumn
        
        Private columnWeighingComPortName As Global.System.Data.DataColumn
        
        Private columnWeighingDigitPositionFrom As Global.System.Data.DataColumn
        
        Private columnWeighingDigitPositionTo As Global.System.Data.DataColumn
        
        Private columnAcClientSocketID As Global.System.Data.DataColumn
        
        Private columnIsPOSServer As Global.System.Data.DataColumn
        
        Private columnInCardServer As Global.System.Data.DataColumn
        
        Private columnInCardServerTLS As Global.System.Data.DataColumn
        
        Private columnInCardAPIEndPointUrl As Global.System.Data.DataColumn
        
        Private columnSolvadexNewOrder As Global.System.Data.DataColumn
        
        Private columnAcStockIDShipping As Global.System.Data.DataColumn
        
        Private columnAcStockUOMIDShipping As Global.System.Data.DataColumn
        
        Private columnIsEnableSolvaDexDeliveryApp As Global.System.Data.DataColumn
        
        Private columnIsWeighingMethod2 As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixTo As Global.System.Data.DataColumn
        
        Private columnWeightM2BarcodeFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2BarcodeTo As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtTo As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyFrom As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyTo As Global.System.Data.DataColumn
        
        Private columnWeightM2AmtDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2QtyDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixQtyWithDecimal As Global.System.Data.DataColumn
        
        Private columnWeightM2PrefixQtyWithoutDecimal As Global.System.Data.DataColumn
        
        Private columnLogoPicPath As Global.System.Data.DataColumn
        
        Private columnIsEnableQuantityAlertLevelOnSellForPOS As Global.System.Data.DataColumn
        
        Private columnQuantityAlertLevelOnSellMethodForPOS As Global.System.Data.DataColumn
        
        Private columnIncardRequestTime As Global.System.Data.DataColumn
        
        Private columnSolvaDexVendor As Global.System.Data.DataColumn
        
        Private columnO2OEcomAPIURL As Global.System.Data.DataColumn
        
        Private columnO2OEcomAPIKey As Global.System.Data.DataColumn
        
        Private columnIsEnforcePasswordComplexityForPOSUser As Global.System.Data.DataColumn
        
        Private columnSolvaDexOrderIsEnableSoundNotification As Global.System.Data.DataColumn
        
        Private columnSolvaDexOrderSoundNotificationFilePath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SysSetting"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownDbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownDbName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DownPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDownPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpCounterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpCounter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpHostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpHost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpDbNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpDbName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpUserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UpPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KioskPassMainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKioskPassMain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KioskPassExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKioskPassExit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsRoundCentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsRoundCent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsPayPrintMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsPayPrintMulti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsTable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IsWeighingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsWeighing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightPrefixAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightPrefixAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightPrefixQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightPrefixQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightAmtDecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightAmtDec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightPrefixFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightPrefixFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightPrefixToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightPrefixTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightBarcodeFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightBarcodeFrom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightBarcodeToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightBarcodeTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightQtyAmtToColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightQtyAmtTo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property WeightQtyAmtFromColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeightQtyAmtFrom
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SysSettingRowChanging As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SysSettingRowChanged As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SysSettingRowDeleting As SysSettingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event SysSettingRowDeleted As SysSettingRowChangeEventHandler
        
    End Class
    
End Class
