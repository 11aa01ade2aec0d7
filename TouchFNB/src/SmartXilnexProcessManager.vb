Imports SmartIMSConnectionLib
Imports Newtonsoft.Json

''' <summary>
''' Builds the request bodies for the back-office service from the store database and sends them. It
''' records each result in the Ac…Submit tracking tables, with one …Hist row per attempt. Every
''' submit first needs an active AcXilnexStore row and a linked outlet location; without them the
''' method returns without doing anything.
''' </summary>
Public Class SmartXilnexProcessManager
    ''' <summary>
    ''' Queues a sales document for submission by creating its AcXilnexSalesSubmit tracking row,
    ''' stamped with the current time. XilnexSalesSubmit, XilnexSalesAddPayment, XilnexSalesReturn
    ''' and XilnexSalesOrdertoSalesInvoice only update that row by DocumentNo and never insert it,
    ''' so this call must come first. Without it their updates match no row, and the returned sale
    ''' ID is not stored on any tracking row. XilnexVoucherSubmit also reads XilnexDocumentNo from
    ''' this row.
    ''' </summary>
    Sub CreateXilnexSalesSubmition(Documentno As String)
        ' Nothing is queued unless at least one store row is active. The submit methods all use
        ' only the first active store row.
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            ' Inserts the tracking row only once per document. A repeated call for the same
            ' DocumentNo adds nothing, so later submits always find exactly one row to update.
            If OpenSql($"Select 1 from AcXilnexSalesSubmit where DocumentNo = {stQuotedStr(Documentno)}").Rows.Count = 0 Then
                Dim UserMessage As New SmartAccErrMsgList
                ' Only DocumentNo and the timestamp are written. XilnexDocumentNo, ResponseStatus
                ' and IsCreditSalesPaymentSubmitted keep whatever the table supplies until a later
                ' submit sets them. XilnexSalesAddPayment treats only the exact value 'Y' as
                ' already submitted, so any other starting value lets it go ahead.
                Dim SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmit (DocumentNo,LastSubmitedTime) Values (@DocumentNo#s, @LastSubmitedTime#t)")
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Deposit counterpart of CreateXilnexSalesSubmition. One tracking row per document, and a
    ''' repeated call does nothing.
    ''' </summary>
    Sub CreateXilnexDepositSalesSubmition(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            If OpenSql($"Select 1 from AcXilnexDepositSalesSubmit where DocumentNo = {stQuotedStr(Documentno)}").Rows.Count = 0 Then
                Dim UserMessage As New SmartAccErrMsgList
                ' This table names its timestamp LastSubmittedDate, while AcXilnexSalesSubmit uses
                ' LastSubmitedTime, so a statement copied between the two tables must keep each
                ' table's own column name. The methods that later change this table all find their
                ' row by DocumentNo.
                Dim SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmit (DocumentNo,LastSubmittedDate) Values (@DocumentNo#s, @LastSubmittedDate#t)")
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)

                SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the refund flag without calling the service or checking for an active store. If no
    ''' deposit row exists for the document, no row is changed.
    ''' </summary>
    Sub TriggerDepositRefundFlag(Documentno As String)
        ' This sets the same IsToRefundDeposit flag that XilnexSalesOrderCancel writes on both of
        ' its outcomes. Unlike that method, it sends nothing and leaves RefundReceiptNo untouched,
        ' so a row flagged here has no refund receipt recorded until a cancellation is accepted.
        Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
        SQLCmd.SetParameter("IsToRefundDeposit", "Y", True)
        SQLCmd.SetParameter("LastSubmittedDate", Now)

        SQLCmd.SetParameter("DocumentNo", Documentno, True)
        SQLCmd.ExecuteNonQueryCommand()
    End Sub
    ''' <summary>
    ''' Submits one cash sale. It loads the sale through pfGetXilnexCashSalesByDocNo and hands any
    ''' document paid partly from a deposit to XilnexSalesOrderUpdate; otherwise it builds and sends
    ''' a create-invoice request. After an accepted call it records the returned sale ID and maps
    ''' the returned lines. It then queues and redeems vouchers, and queues and sends a shipment
    ''' where the payments call for them. The order matters because both follow-up calls read data
    ''' the earlier steps stored. The AcXilnexSalesSubmit row from CreateXilnexSalesSubmition must
    ''' already exist for the updates to land.
    ''' </summary>
    Sub XilnexSalesSubmit(Documentno As String)

        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            ' Only the first location row of the first active store is used for every outlet
            ' field.
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                ' The same name goes into the body as confirmOutlet, is passed to
                ' DoSalesAPI_CreateSalesInvoice and is used to build the history URL, so a blank
                ' Xilnex_LocationName column reaches all three unchecked.
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                ' The adapter opens and closes the connection itself. Only the adapter is disposed
                ' here.
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                ' When the procedure returns several result sets, Fill names the tables "Xilnex
                ' Cash Sales", "Xilnex Cash Sales1" and "Xilnex Cash Sales2". Everything below
                ' reads them by index, so the procedure must keep returning header, lines and
                ' payments in that order.
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                ' Tables 0, 1 and 2 of the procedure result are read as header, item lines and
                ' payment lines. Rows(0) throws if the document has no header row, and nothing is
                ' recorded for that attempt.
                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                ' Each API method in this class builds its own SmartXilnexStore and
                ' SmartXilnexManager from the first active store row on every call. Nothing is
                ' kept between calls, so a change to the store row is picked up by the next
                ' submit.
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Params
                ' SmartAPIData starts as Nothing and is read only after the Do call returns True,
                ' so the call is relied on to fill it in that case. APIResponseJSONString and
                ' APIErrorMessage start empty and go into the history row whatever the outcome.
                Dim SmartAPIData As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                ' Payment code P00018 selects a different flow in this method. When present, the
                ' sale is sent as Confirmed with no collections, and a shipment is queued after
                ' success. When absent, it is sent as Completed with every payment as a
                ' collection.
                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                ' The local named DataRow is the header row, and every header field below comes
                ' from it. In As clauses the same name still resolves to the System.Data type.
                Dim DataRow As DataRow = ds.Tables(0).Rows(0)


                'Check Payment whether have Deposit
                Dim salesPayList As DataRow() = ds.Tables(2).Select("DepositNo <> ''")
                ' Any payment row with a DepositNo sends the whole document down the sales-order
                ' path, keyed by the ReceiptNo column. No invoice is created here, and no history
                ' row is written by this method.
                If salesPayList Is Nothing Or salesPayList.Length = 0 Then
                Else
                    ' For example, ReceiptNo "R1" on document "D2" becomes
                    ' XilnexSalesOrderUpdate("R1", "D2"). The hold order is found by R1, and the
                    ' sale ID from its conversion is later written to D2's AcXilnexSalesSubmit
                    ' row, where it is used to queue D2's vouchers and shipment.
                    XilnexSalesOrderUpdate(CType(DataRow("ReceiptNo"), String), Documentno)
                    Exit Sub
                End If

                Dim SmartAPIJSONData As New SmartXilnexStore_SalesAPI_CreateSalesInvoice()
                ' The "T" and "Z" in the format string are literal characters. The local
                ' DocumentTime is written as-is with a Z suffix and is not converted to UTC. Every
                ' timestamp in this file uses the same pattern.
                SmartAPIJSONData.sale.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.sale.cashier = DataRow("Cashier").ToString
                If PaymentRow Is Nothing Or PaymentRow.Length = 0 Then
                    SmartAPIJSONData.sale.status = "Completed"
                Else
                    SmartAPIJSONData.sale.status = "Confirmed"
                End If

                SmartAPIJSONData.sale.confirmOutlet = Xilnex_LocationName
                ' customFieldValueThree receives the DocumentNo field object itself rather than
                ' its ToString, unlike the fields around it. The deposit order requests do the
                ' same with customField3.
                SmartAPIJSONData.sale.customFieldValueThree = DataRow("DocumentNo")
                ' dateTime comes from DocumentTime and businessDateTime from DocumentDate, so the
                ' two differ whenever those columns hold different values. For example, a
                ' DocumentDate at midnight gives a businessDateTime ending in T00:00:00.000Z.
                SmartAPIJSONData.sale.businessDateTime = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.sale.salesPerson = DataRow("SalesManCodeName").ToString
                SmartAPIJSONData.sale.clientId = Clientid
                Dim SmartAPIDataClient As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
                ' The same ClientID is sent twice: as sale.clientId and as the id of the nested
                ' client object.
                SmartAPIDataClient.id = Clientid
                SmartAPIJSONData.sale.client = SmartAPIDataClient

                ' One item is sent for each row of the lines table, in the order the procedure
                ' returns them, with StockID as the remote item ID and UOMQty as the quantity. An
                ' empty lines table still sends the sale, with no items.
                For Each Row As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Item
                    SmartAPIDataItem.itemId = Row("StockID").ToString
                    SmartAPIDataItem.quantity = Row("UOMQty").ToString
                    ' Percentage is Discount over the absolute ItemAmount, times 100. Discount 5
                    ' on an ItemAmount of -50 gives 10. Taking the absolute value means a negative
                    ' amount does not flip the sign. A zero ItemAmount sends 0 instead of dividing
                    ' by zero.
                    SmartAPIDataItem.discountPercentage = If(Row("ItemAmount") = 0, 0, Row("Discount") / If(Row("ItemAmount") < 0, Row("ItemAmount") * -1, Row("ItemAmount")) * 100)
                    SmartAPIDataItem.enterPrice = Row("Price").ToString
                    ' CreateDate is turned into text first and then parsed back with the current
                    ' culture. When the column holds a DateTime, that text has whole seconds only,
                    ' so 10:15:30.456 is sent as 10:15:30.000Z. The header timestamps, converted
                    ' from the field directly, keep their milliseconds.
                    SmartAPIDataItem.salesDate = Convert.ToDateTime(Row("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    SmartAPIDataItem.businessDateTime = Convert.ToDateTime(Row("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    ' The remark "DocumentNo,ItemNo" is echoed back in the response and split
                    ' after a successful call to link each returned item ID to its local line.
                    ' This only works while DocumentNo contains no comma.
                    SmartAPIDataItem.remark = Row("DocumentNo").ToString & "," & Row("ItemNo").ToString
                    SmartAPIJSONData.sale.items.Add(SmartAPIDataItem)
                Next

                If PaymentRow Is Nothing Or PaymentRow.Length = 0 Then
                    ' Every payment row becomes a collection, zero-amount rows included.
                    ' XilnexSalesOrderUpdate is the only request in this class that skips rows
                    ' whose Amount is 0.
                    For Each Row2 As DataRow In ds.Tables(2).Rows
                        Dim smartdataCollection As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections
                        smartdataCollection.clientId = Clientid
                        ' Amount goes into both amount and tenderAmount with its sign intact, so a
                        ' -30.00 line is sent as -30.00. XilnexSalesAddPayment, by contrast,
                        ' removes the sign.
                        smartdataCollection.amount = Row2("Amount").ToString
                        smartdataCollection.method = Row2("acXilnexPaymentMethodID").ToString
                        ' Change is sent only on Cash payment lines and is taken from the header.
                        If Row2("PaymentType").ToString = "Cash" Then
                            ' Change is a single header value. If a document has two Cash payment
                            ' rows, both collections carry the same figure; for example, a header
                            ' Change of 5.00 appears on each.
                            smartdataCollection.change = DataRow("Change").ToString
                        End If

                        ' A card block is attached to every payment line. Non-card payments send
                        ' whatever CardNo and ApprovalCode hold, which is often blank.
                        Dim smartdataCollection_xcard As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
                        smartdataCollection_xcard.cardNumber = Row2("CardNo").ToString
                        smartdataCollection_xcard.cardPin = Row2("ApprovalCode").ToString
                        smartdataCollection.xCard = smartdataCollection_xcard

                        ' paymentDate comes from the payment row's DepositTime and businessDate
                        ' from the header's DocumentDate. Convert.ToDateTime throws on a DBNull
                        ' DepositTime, which stops the method before any request or history row is
                        ' written.
                        smartdataCollection.paymentDate = Convert.ToDateTime(Row2("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.tenderAmount = Row2("Amount").ToString
                        If Row2("DepositNo").ToString <> "" Then
                            smartdataCollection.isDeposit = "true"
                        End If
                        smartdataCollection.businessDate = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.receivedByCashierName = DataRow("Cashier").ToString
                        smartdataCollection.reference = Row2("AcPaymentDesc").ToString
                        SmartAPIJSONData.sale.collections.Add(smartdataCollection)
                    Next
                End If

                ' Newtonsoft's default settings are used, so members never assigned above, such as
                ' change on non-cash rows, are still written out with their default value instead
                ' of being left out.
                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesStatus As String = String.Empty
                ' SmartAPIData is read only inside this success branch. On failure it is still
                ' Nothing, and XilnexSalesStatus stays empty for the history row.
                If SmartXilnexManager.DoSalesAPI_CreateSalesInvoice(Xilnex_LocationName, JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesStatus = SmartAPIData.status
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    ' The returned sale ID becomes XilnexDocumentNo on the tracking row.
                    ' XilnexVoucherSubmit reads it straight from this table as each voucher's
                    ' salesId.
                    SQLCmd.SetParameter("XilnexDocumentNo", SmartAPIData.data.sale.id, True)
                    SQLCmd.SetParameter("ResponseStatus", XilnexSalesStatus, True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    ' These mappings link the returned item IDs to local DocumentNo and ItemNo.
                    ' Shipment and return submissions check this table first and exit when no
                    ' mapping can be found or rebuilt.
                    For Each Item In SmartAPIData.data.sale.items
                        ' No existence check comes before this insert, so a second accepted submit
                        ' of the same document adds a second set of mapping rows beside the first.
                        Dim Stocklist_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmitStockList (XilnexOrderID,XilnexOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexOrderID#s,@XilnexOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        Stocklist_SQLCmd.SetParameter("XilnexOrderID", SmartAPIData.data.sale.id, True)
                        ' Item.id is the remote line ID and Item.itemId the remote item code; both
                        ' are taken from the response, not from the request lines.
                        Stocklist_SQLCmd.SetParameter("XilnexOrderItemID", Item.id, True)
                        Stocklist_SQLCmd.SetParameter("AcXilnexItemID", Item.itemId, True)
                        ' str(0) and str(1) assume the returned remark still holds exactly one
                        ' comma. A remark without one makes str(1) throw, after the header row
                        ' above has already been updated.
                        Dim str() = Item.remark.Split(",")
                        Stocklist_SQLCmd.SetParameter("Documentno", str(0), True)
                        Stocklist_SQLCmd.SetParameter("ItemNo", str(1), True)
                        Stocklist_SQLCmd.ExecuteNonQueryCommand()
                    Next

                    ' Each voucher payment line is queued with a blank SubmitStatus before one
                    ' redemption call covers the whole document. The redemption reads the
                    ' XilnexDocumentNo stored just above, so it must run after that update.
                    Dim hasVoucherSale As Boolean = False
                    For Each Row2 As DataRow In ds.Tables(2).Rows
                        ' The literal "INCARDVC" is the same one XilnexVoucherSubmit filters on
                        ' when it rebuilds the request. Changing one without the other would queue
                        ' rows for vouchers that are never sent, or send vouchers that have no
                        ' queued row.
                        If Row2("PaymentType").ToString = "INCARDVC" Then
                            Dim Voucher_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexVoucherSubmit (DocumentNo,AccsmPaymentItemNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@AccsmPaymentItemNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                            Voucher_SQLCmd.SetParameter("DocumentNo", Row2("DocumentNo").ToString, True)
                            Voucher_SQLCmd.SetParameter("AccsmPaymentItemNo", Row2("ItemNo").ToString, True)
                            ' A blank SubmitStatus marks the row as queued. Only an accepted
                            ' redemption overwrites it with the returned status; a failed one
                            ' leaves it blank.
                            Voucher_SQLCmd.SetParameter("SubmitStatus", "", True)
                            Voucher_SQLCmd.SetParameter("LastSubmittedDate", Now)
                            Voucher_SQLCmd.ExecuteNonQueryCommand()
                            hasVoucherSale = True
                        End If
                    Next

                    If hasVoucherSale = True Then
                        ' XilnexVoucherSubmit receives the header's DocumentNo and reloads the
                        ' whole document through pfGetXilnexCashSalesByDocNo rather than reusing
                        ' the data set loaded here.
                        XilnexVoucherSubmit(DataRow("DocumentNo").ToString)
                    End If

                    ' A shipment is queued and sent only for P00018 sales, which were created as
                    ' Confirmed rather than Completed.
                    If Not (PaymentRow Is Nothing Or PaymentRow.Length = 0) Then
                        ' As with the voucher rows, each accepted submit inserts a new shipment
                        ' row. XilnexShipmentSubmit then updates every row of the document
                        ' together by DocumentNo.
                        Dim Shipping_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexShipmentSubmit (DocumentNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                        Shipping_SQLCmd.SetParameter("DocumentNo", DataRow("DocumentNo").ToString, True)
                        Shipping_SQLCmd.SetParameter("SubmitStatus", "", True)
                        Shipping_SQLCmd.SetParameter("LastSubmittedDate", Now)
                        Shipping_SQLCmd.ExecuteNonQueryCommand()

                        ' XilnexShipmentSubmit runs after the stock-list rows above exist, so its
                        ' mapping check finds them as long as the returned remarks carry this
                        ' DocumentNo. In that case it skips the deposit rebuild.
                        XilnexShipmentSubmit(DataRow("DocumentNo").ToString)
                    End If
                Else
                    ' On failure only the timestamp moves. XilnexDocumentNo and ResponseStatus
                    ' keep their earlier values, and no stock, voucher or shipment rows are
                    ' written.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' A history row is written for every attempt, successful or not. It keeps the
                ' request JSON, the raw response and the error text for later inspection.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                ' This is the only history URL built with the location name. The other calls pass
                ' an empty string.
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, Xilnex_LocationName), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Redeems the vouchers of one sale document. It reloads the document through
    ''' pfGetXilnexCashSalesByDocNo, adds one voucher per INCARDVC payment line and takes each
    ''' voucher's salesId from the AcXilnexSalesSubmit row, so it must run after the sale ID has
    ''' been stored there. Both callers, XilnexSalesSubmit and XilnexSalesOrdertoSalesInvoice, store
    ''' that ID and queue the AcXilnexVoucherSubmit rows first. The outcome is written to those
    ''' queued rows and to AcXilnexVoucherSubmitHist.
    ''' </summary>
    Sub XilnexVoucherSubmit(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                ' A document with no header row throws here, before any request or history row
                ' exists for this attempt.
                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_VoucherAPI_Redeem_Params
                Dim SmartAPIData As SmartXilnexStore_VoucherAPI_Redeem_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                Dim SmartAPIJSONData As New SmartXilnexStore_VoucherAPI_Redeem()

                For Each Row2 As DataRow In ds.Tables(2).Rows
                    If Row2("PaymentType").ToString = "INCARDVC" Then
                        Dim smartdataVoucher As New SmartXilnexStore_VoucherAPI_Redeem_Data
                        ' The voucher's id is taken from the payment row's CardNo and its
                        ' voucherNumber from CardName, with clientId set to the document's
                        ' ClientID.
                        smartdataVoucher.id = Row2("CardNo").ToString
                        smartdataVoucher.clientId = Clientid
                        ' salesId comes from the tracking row of the same DocumentNo. A sale that
                        ' was never submitted has no row here, and Rows(0) throws before the
                        ' redemption is sent.
                        smartdataVoucher.salesId = OpenSql("Select XilnexDocumentNo from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(Row2("DocumentNo"))).Rows(0)("XilnexDocumentNo").ToString
                        ' externalSalesID carries the local DocumentNo next to the remote salesId.
                        ' isRedeemed is always the string "true", so this request only ever
                        ' redeems.
                        smartdataVoucher.externalSalesID = Row2("DocumentNo").ToString
                        smartdataVoucher.redemptionOutlet = Xilnex_LocationName
                        smartdataVoucher.isRedeemed = "true"
                        smartdataVoucher.voucherNumber = Row2("CardName").ToString
                        SmartAPIJSONData.vouchers.Add(smartdataVoucher)
                    End If
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexVoucherStatus As String = String.Empty
                ' One request carries all INCARDVC payment lines of the document. If the document
                ' has none, the request still goes out with an empty vouchers list.
                If SmartXilnexManager.DoVoucherAPI_Redeem(JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexVoucherStatus = SmartAPIData.status
                    ' The status is applied to every voucher row of the document at once.
                    ' Individual payment lines are not tracked separately.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexVoucherSubmit Set SubmitStatus = @SubmitStatus#s, LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("SubmitStatus", XilnexVoucherStatus, True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                Else
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexVoucherSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexVoucherSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexVoucherStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sends the shipment for one sale document. It reloads the document and makes sure line
    ''' mappings exist in AcXilnexSalesSubmitStockList, rebuilding them through
    ''' XilnexUpdateDepositStockList when they are missing. It then ships every line in full against
    ''' CurrentXilnexDocumentNo and updates the queued AcXilnexShipmentSubmit rows. Callers insert
    ''' the queued row first; this method never inserts one.
    ''' </summary>
    Sub XilnexShipmentSubmit(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_ShipmentAPI_Shipment_Params
                Dim SmartAPIData As SmartXilnexStore_ShipmentAPI_Shipment_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)


                'Check Stocklist
                Dim StockListDataTable As DataTable = OpenSql("Select * from AcXilnexSalesSubmitStockList where documentno =" & stQuotedStr(Documentno))
                ' With no sales stock-list mapping, the method tries to rebuild it from the
                ' deposit order. It looks up the ReceiptNo on the AcCSM row and calls
                ' XilnexUpdateDepositStockList.
                If StockListDataTable.Rows.Count = 0 Then
                    ' This rebuild runs only when the document has no mapping row at all. A single
                    ' existing row, for any line, is enough to skip it.
                    Dim SubmitDataTable As DataTable = OpenSql("Select * from AcCSM m left join AcXilnexSalesSubmit axss on m.documentno = axss.documentno where m.documentno =" & stQuotedStr(Documentno))
                    If SubmitDataTable.Rows.Count > 0 Then
                        ' ReceiptNo from the joined row is passed on as the receipt key.
                        ' XilnexUpdateDepositStockList loads it with
                        ' pfGetXilnexDepositSalesByReceiptNo, fetches the sale made from that
                        ' deposit order and inserts the sales stock-list rows this method was
                        ' missing.
                        Dim IsSuccess As Boolean = XilnexUpdateDepositStockList(SubmitDataTable.Rows(0)("ReceiptNo").ToString)
                        If IsSuccess Then
                            ' The rebuilt item ids are read again, so the lines carry them.
                            sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                            ds.Clear()
                            sqladp.Fill(ds, "Xilnex Cash Sales")
                            sqladp.Dispose()
                            ' The earlier header row belonged to the data that Clear removed, so
                            ' DataRow is pointed at the reloaded header. Clientid was read before
                            ' the reload and is not refreshed.
                            DataRow = ds.Tables(0).Rows(0)
                        Else
                            ' Leaving here keeps the shipment row at its blank SubmitStatus and
                            ' writes no history row, so nothing shows that an attempt was made.
                            Exit Sub
                        End If
                    Else
                        ' No AcCSM row exists for the document, so there is no receipt to rebuild
                        ' from. The shipment is not sent.
                        Exit Sub
                    End If
                End If

                Dim SmartAPIJSONData As New SmartXilnexStore_ShipmentAPI_Shipment()
                ' The shipment time is the header's DocumentTime, in the same local-time-with-Z
                ' format used for the sale.
                SmartAPIJSONData.shipment.shippingDateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                ' The shipment references the sale by CurrentXilnexDocumentNo and each line by
                ' CurrentXilnexOrderItemID, both taken from the procedure result.
                SmartAPIJSONData.shipment.documentId = DataRow("CurrentXilnexDocumentNo").ToString
                ' The type is fixed to "sales". Shipments are sent only against sales, never
                ' against sales orders.
                SmartAPIJSONData.shipment.documentType = "sales"
                SmartAPIJSONData.shipment.shippingOutlet = Xilnex_LocationName

                ' Each line ships its whole UOMQty in a single shipment; no partial shipment is
                ' built here.
                For Each Row As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_ShipmentAPI_Shipment_Data_Item
                    ' A blank CurrentXilnexOrderItemID is sent as an empty documentItemId.
                    SmartAPIDataItem.documentItemId = Row("CurrentXilnexOrderItemID").ToString
                    SmartAPIDataItem.shippingQuantity = Row("UOMQty").ToString
                    SmartAPIJSONData.shipment.shipmentItems.Add(SmartAPIDataItem)
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexShipmentStatus As String = String.Empty
                If SmartXilnexManager.DoShipmentAPI_Shipment(JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexShipmentStatus = SmartAPIData.status
                    ' The update is keyed by DocumentNo alone, so every AcXilnexShipmentSubmit row
                    ' of the document receives the same status, including rows queued by earlier
                    ' attempts.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexShipmentSubmit Set SubmitStatus = @SubmitStatus#s, LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("SubmitStatus", XilnexShipmentStatus, True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                Else
                    ' A failure moves only LastSubmittedDate. SubmitStatus keeps whatever it held,
                    ' which is blank for a freshly queued row.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexShipmentSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' Every shipment request that is actually sent is recorded in its own history
                ' table, one row per attempt, keyed by the Documentno parameter.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexShipmentSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexShipmentStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Posts every payment line of a document as extra collections on an existing remote sale and
    ''' returns whether the call was accepted. XilnexSalesReturn calls it with the refund document
    ''' when the refunded sale had a P00018 payment, and sends the return only if this returns True.
    ''' The IsCreditSalesPaymentSubmitted flag on the AcXilnexSalesSubmit row makes later calls
    ''' return early once a call has been accepted.
    ''' </summary>
    Function XilnexSalesAddPayment(Documentno As String) As Boolean
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                ' Returns True at once if the credit payment was already accepted. Repeated calls
                ' never post the same payment twice.
                If OpenSql("Select 1 from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(Documentno) & " and IsCreditSalesPaymentSubmitted = 'Y'").Rows.Count > 0 Then
                    Return True
                End If

                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString()
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesAPI_AddPayment_Params
                Dim SmartAPIData As SmartXilnexStore_SalesAPI_AddPayment_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                Dim SmartAPIJSONData As New SmartXilnexStore_SalesAPI_AddPayment()
                ' The payment is attached to the remote sale recorded in the header's
                ' XilnexDocumentNo. If that ID is blank, the request has no target.
                APIParameterPassed.id = DataRow("XilnexDocumentNo").ToString

                ' No filter applies here: deposit, voucher and zero-amount rows all become
                ' collections. For example, lines of -30.00 and 0.00 produce two collections, of
                ' 30.00 and 0.00.
                For Each Row2 As DataRow In ds.Tables(2).Rows
                    Dim smartdataCollection As New SmartXilnexStore_SalesAPI_AddPayment_Collections()
                    smartdataCollection.clientId = Clientid
                    ' Amounts are sent without sign, so a line of -30.00 is posted as 30.00 for
                    ' both amount and tenderAmount.
                    smartdataCollection.amount = Math.Abs(Row2("Amount"))
                    smartdataCollection.method = Row2("acXilnexPaymentMethodID").ToString
                    smartdataCollection.reference = Row2("AcPaymentDesc").ToString
                    ' Each collection names the outlet itself, which the create-invoice
                    ' collections built in XilnexSalesSubmit do not set.
                    smartdataCollection.outlet = Xilnex_LocationName
                    smartdataCollection.paymentDate = Convert.ToDateTime(Row2("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    smartdataCollection.tenderAmount = Math.Abs(Row2("Amount"))
                    smartdataCollection.businessDate = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    smartdataCollection.receivedByCashierName = DataRow("Cashier").ToString
                    SmartAPIJSONData.collections.Add(smartdataCollection)
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)
                Dim UserMessage As New SmartAccErrMsgList

                Dim XilnexPaymentStatus As String = String.Empty
                Dim IssuccessAddPayment As Boolean = False
                ' Unlike the create-invoice call, this one takes no location argument. The target
                ' sale comes only from APIParameterPassed.id, set above.
                If SmartXilnexManager.DoSalesAPI_SalesAddPayment(JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexPaymentStatus = SmartAPIData.status
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set IsCreditSalesPaymentSubmitted = @IsCreditSalesPaymentSubmitted#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("IsCreditSalesPaymentSubmitted", "Y", True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)

                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                    IssuccessAddPayment = True
                Else
                    ' Failure writes "N" explicitly, so the next call will try again rather than
                    ' return early.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set IsCreditSalesPaymentSubmitted = @IsCreditSalesPaymentSubmitted#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("IsCreditSalesPaymentSubmitted", "N", True)

                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                    IssuccessAddPayment = False
                End If

                ' Payment attempts share AcXilnexSalesSubmitHist with sale and return attempts for
                ' the same DocumentNo; the SubmitURL column is what tells them apart.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexPaymentStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
                ' The result reflects only the API call. The history insert above runs in both
                ' cases.
                Return IssuccessAddPayment
            Else
                ' No location is configured for the active store, so nothing is sent and the
                ' caller is told it failed.
                Return False
            End If
        End If
        ' Reached only when no store is active.
        Return False
    End Function
    ''' <summary>
    ''' Sends a sales return for a refund document against the remote sale it refunds. The refund's
    ''' header gives RefundReceiptNo, and that document's line mappings are checked and rebuilt if
    ''' needed. Its payments decide whether XilnexSalesAddPayment must succeed first. The return
    ''' then goes to the remote sale named by the header's XilnexDocumentNo. The refund's own
    ''' AcXilnexSalesSubmit row and AcXilnexSalesSubmitHist record the outcome.
    ''' </summary>
    Sub XilnexSalesReturn(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString()
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesAPI_SalesReturn_Params
                Dim SmartAPIData As SmartXilnexStore_SalesAPI_SalesReturn_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                'Check Stocklist
                Dim StockListDataTable As DataTable = OpenSql("Select * from AcXilnexSalesSubmitStockList where documentno =" & stQuotedStr(DataRow("RefundreceiptNo").ToString))
                ' The mapping is looked up under the refunded document, not under the refund
                ' itself. DataRow column names are matched without regard to case when there is no
                ' exact match, so RefundreceiptNo here and RefundReceiptNo below read the same
                ' column.
                If StockListDataTable.Rows.Count = 0 Then
                    Dim SubmitDataTable As DataTable = OpenSql("Select * from AcCSM m left join AcXilnexSalesSubmit axss on m.documentno = axss.documentno where m.documentno =" & stQuotedStr(DataRow("RefundreceiptNo").ToString))
                    If SubmitDataTable.Rows.Count > 0 Then
                        ' The ReceiptNo on the AcCSM row of the refunded document drives the
                        ' rebuild, in the same way as in XilnexShipmentSubmit.
                        Dim IsSuccess As Boolean = XilnexUpdateDepositStockList(SubmitDataTable.Rows(0)("ReceiptNo").ToString)
                        If IsSuccess Then
                            ' The rebuilt item ids are read again, so the lines carry them.
                            sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                            ds.Clear()
                            sqladp.Fill(ds, "Xilnex Cash Sales")
                            sqladp.Dispose()
                            ' DataRow is pointed at the reloaded header because Clear removed the
                            ' one read earlier. Clientid keeps the value read before the reload.
                            DataRow = ds.Tables(0).Rows(0)
                        Else
                            ' When the lookup call itself fails, XilnexUpdateDepositStockList has
                            ' already written its own row to AcXilnexDepositSalesSubmitHist; only
                            ' this method's return history is missing.
                            Exit Sub
                        End If
                    Else
                        ' Without an AcCSM row for the refunded document there is no ReceiptNo to
                        ' rebuild from, so the return is not sent.
                        Exit Sub
                    End If
                End If

                'Check Payment Type
                Dim PaymentRow() As DataRow = OpenSql("Select * from accsmpayment where documentno =" & stQuotedStr(DataRow("RefundReceiptNo").ToString)).Select("AcPaymentcode = 'P00018'")

                ' The P00018 check reads the refunded document's own payments from accsmpayment,
                ' not the refund's payment table in ds, and filters them in memory with
                ' DataTable.Select. Without such a payment, the return is sent straight away.
                If PaymentRow Is Nothing Or PaymentRow.Length = 0 Then

                Else
                    ' Documentno is the refund document here. XilnexSalesAddPayment returns True
                    ' at once when IsCreditSalesPaymentSubmitted is already Y, so a retried return
                    ' that follows an accepted payment goes straight on to the return request.
                    Dim IsSuccess As Boolean = XilnexSalesAddPayment(Documentno)
                    If IsSuccess Then

                    Else
                        ' If adding the payment fails, the return is not sent and no history row
                        ' is written for it.
                        Exit Sub
                    End If
                End If

                Dim SmartAPIJSONData As New SmartXilnexStore_SalesAPI_SalesReturn()
                ' The return targets the existing remote sale through the header's
                ' XilnexDocumentNo. It does not create a new document.
                SmartAPIJSONData.sale.id = DataRow("XilnexDocumentNo").ToString
                SmartAPIJSONData.sale.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.sale.cashier = DataRow("Cashier").ToString
                ' The status is fixed at Confirmed, the same value XilnexSalesSubmit uses when a
                ' sale carries a P00018 payment.
                SmartAPIJSONData.sale.status = "Confirmed"
                SmartAPIJSONData.sale.outlet = Xilnex_LocationName
                SmartAPIJSONData.sale.customFieldValueThree = DataRow("DocumentNo").ToString
                ' The term is always sent as "0".
                SmartAPIJSONData.sale.term = "0"
                SmartAPIJSONData.sale.salesPerson = DataRow("SalesManCodeName").ToString
                Dim SmartAPIDataClient As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
                SmartAPIDataClient.id = Clientid
                SmartAPIJSONData.sale.client = SmartAPIDataClient

                For Each Row As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Items
                    ' XilnexOrderItemID must already be known for each line. This is why the stock
                    ' list is checked and rebuilt above.
                    SmartAPIDataItem.id = Row("XilnexOrderItemID").ToString
                    SmartAPIDataItem.unitPrice = Row("Price").ToString
                    SmartAPIDataItem.quantity = Row("UOMQty").ToString
                    ' Same percentage as in XilnexSalesSubmit: 5 on -50 gives 10, and 0 when
                    ' ItemAmount is zero.
                    SmartAPIDataItem.discountPercentage = If(Row("ItemAmount") = 0, 0, Row("Discount") / If(Row("ItemAmount") < 0, Row("ItemAmount") * -1, Row("ItemAmount")) * 100)
                    SmartAPIDataItem.enterPrice = Row("Price").ToString
                    ' salesPerson is set on every line from the header, in addition to the
                    ' sale-level salesPerson.
                    SmartAPIDataItem.salesPerson = DataRow("SalesManCodeName").ToString
                    SmartAPIJSONData.sale.items.Add(SmartAPIDataItem)
                Next

                ' Every refund payment row becomes a collection with the sign of Amount kept. When
                ' XilnexSalesAddPayment ran first, it posted the same rows with the sign removed,
                ' so a -30.00 line went out as 30.00 there and goes out as -30.00 here.
                For Each Row2 As DataRow In ds.Tables(2).Rows
                    Dim smartdataCollection As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Collections
                    smartdataCollection.clientId = Clientid
                    smartdataCollection.amount = Row2("Amount").ToString
                    smartdataCollection.method = Row2("acXilnexPaymentMethodID").ToString
                    smartdataCollection.reference = Row2("AcPaymentDesc").ToString
                    If Row2("PaymentType").ToString = "Cash" Then
                        smartdataCollection.change = DataRow("Change").ToString
                    End If

                    ' The card block reuses the create-invoice Xcard type and, as in
                    ' XilnexSalesSubmit, is attached to every payment line.
                    Dim smartdataCollection_xcard As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
                    smartdataCollection_xcard.cardNumber = Row2("CardNo").ToString
                    smartdataCollection_xcard.cardPin = Row2("ApprovalCode").ToString
                    smartdataCollection.xCard = smartdataCollection_xcard

                    smartdataCollection.paymentDate = Convert.ToDateTime(Row2("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    smartdataCollection.tenderAmount = Row2("Amount").ToString
                    smartdataCollection.businessDate = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    smartdataCollection.receivedByCashierName = DataRow("Cashier").ToString
                    SmartAPIJSONData.sale.collections.Add(smartdataCollection)
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)
                Dim UserMessage As New SmartAccErrMsgList

                Dim XilnexSalesStatus As String = String.Empty
                If SmartXilnexManager.DoSalesAPI_SalesReturn(JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesStatus = SmartAPIData.status
                    ' On success the refund's own tracking row receives the sale ID from the
                    ' response.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("XilnexDocumentNo", SmartAPIData.data.sale.id, True)
                    SQLCmd.SetParameter("ResponseStatus", XilnexSalesStatus, True)
                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                Else
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexSalesSubmit Set LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")

                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Creates the remote sales order for a deposit document. It loads the document by document
    ''' number, falling back to receipt number, and sends every line but only the deposit payments.
    ''' On an accepted call it stores the order ID on the AcXilnexDepositSalesSubmit row and maps
    ''' the returned lines and payments. XilnexSalesOrderUpdate, XilnexSalesOrdertoSalesInvoice and
    ''' XilnexSalesOrderCancel later act on this order. XilnexUpdateDepositStockList matches sale
    ''' lines against the line mappings in AcXilnexDepositSalesSubmitStockList.
    ''' </summary>
    Sub XilnexSalesOrderSubmit(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                SQLString = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                ' Documentno may be either a document number or a receipt number. The first
                ' procedure is tried, and the receipt-number procedure is used only when no header
                ' row came back.
                If ds.Tables(0).Rows.Count = 0 Then
                    SQLString = "Exec pfGetXilnexCashSalesByReceiptNo " & stQuotedStr(Documentno.ToString)
                    sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                    ' Fill with the same table name would append to the rows already loaded. Clear
                    ' empties the set first so only the second result remains.
                    ds.Clear()
                    sqladp.Fill(ds, "Xilnex Cash Sales")
                    sqladp.Dispose()
                End If

                ' If neither procedure returns a header row, Rows(0) throws here, and nothing is
                ' sent or recorded.
                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Params
                Dim SmartAPIData As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)


                Dim SmartAPIJSONData As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder()

                SmartAPIJSONData.salesOrder.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.salesOrder.cashier = DataRow("Cashier").ToString
                ' New deposit orders start as Open. XilnexSalesOrderUpdate later moves them to
                ' Confirmed, and the conversion request sends COMPLETED.
                SmartAPIJSONData.salesOrder.status = "Open"
                SmartAPIJSONData.salesOrder.outlet = Xilnex_LocationName
                ' outlet and confirmOutlet carry the same location name, as they do in the update,
                ' conversion and cancel requests.
                SmartAPIJSONData.salesOrder.confirmOutlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.customField3 = DataRow("DocumentNo")
                SmartAPIJSONData.salesOrder.salesOrderPerson = DataRow("SalesManCodeName").ToString
                SmartAPIJSONData.salesOrder.clientId = Clientid


                For Each Row As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Item
                    SmartAPIDataItem.itemId = Row("StockID").ToString
                    ' prioritizedByItemId repeats StockID, so both fields of the order line point
                    ' at the same item.
                    SmartAPIDataItem.prioritizedByItemId = Row("StockID").ToString
                    SmartAPIDataItem.quantity = Row("UOMQty").ToString
                    SmartAPIDataItem.discountPercentage = If(Row("ItemAmount") = 0, 0, Row("Discount") / If(Row("ItemAmount") < 0, Row("ItemAmount") * -1, Row("ItemAmount")) * 100)
                    SmartAPIDataItem.enterPrice = Row("Price").ToString
                    SmartAPIDataItem.date = Convert.ToDateTime(Row("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    ' The remark "DocumentNo,ItemNo" lets the response lines be mapped back after
                    ' the call, as in XilnexSalesSubmit.
                    SmartAPIDataItem.remark = Row("DocumentNo").ToString & "," & Row("ItemNo").ToString
                    SmartAPIJSONData.salesOrder.salesOrderItems.Add(SmartAPIDataItem)
                Next

                ' For example, a deposit of 50.00 that carries a DepositNo and a card payment of
                ' 70.00 without one give the new order a single collection of 50.00.
                For Each Row2 As DataRow In ds.Tables(2).Rows
                    ' Only deposit payments (DepositNo set) go on the new order. Other payments
                    ' are added later by XilnexSalesOrderUpdate.
                    If Row2("DepositNo").ToString <> "" Then
                        Dim smartdataCollection As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collections
                        smartdataCollection.clientId = Clientid
                        smartdataCollection.amount = Row2("Amount").ToString
                        smartdataCollection.method = Row2("acXilnexPaymentMethodID").ToString
                        If Row2("PaymentType").ToString = "Cash" Then
                            smartdataCollection.change = DataRow("Change").ToString
                        End If

                        Dim smartdataCollection_xcard As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
                        smartdataCollection_xcard.cardNumber = Row2("CardNo").ToString
                        smartdataCollection_xcard.cardPin = Row2("ApprovalCode").ToString
                        smartdataCollection.xCard = smartdataCollection_xcard

                        ' The remark "DocumentNo,ItemNo" is split after a successful call to store
                        ' the returned payment ID against the local payment line.
                        smartdataCollection.remark = Row2("DocumentNo").ToString & "," & Row2("ItemNo").ToString
                        smartdataCollection.paymentDate = Convert.ToDateTime(Row2("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.tenderAmount = Row2("Amount").ToString
                        If Row2("DepositNo").ToString <> "" Then
                            smartdataCollection.isDeposit = "true"
                        End If
                        smartdataCollection.businessDate = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.receivedByCashierName = DataRow("Cashier").ToString
                        smartdataCollection.reference = Row2("AcPaymentDesc").ToString
                        SmartAPIJSONData.salesOrder.collections.Add(smartdataCollection)
                    End If
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesOrderStatus As String = String.Empty
                If SmartXilnexManager.DoSalesOrderAPI_CreateSalesOrder(Xilnex_LocationName, JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesOrderStatus = SmartAPIData.status
                    ' The order ID is stored as XilnexDepositDocumentno on the deposit row. The
                    ' update, convert and cancel calls later read it back through the procedures.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set XilnexDepositDocumentno = @XilnexDepositDocumentno#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("XilnexDepositDocumentno", SmartAPIData.data.salesOrder.id, True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    ' Each order line is mapped to its local item through the remark. A returned
                    ' remark without a comma throws on str(1).
                    For Each Item In SmartAPIData.data.salesOrder.salesOrderItems
                        Dim Stocklist_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitStockList (XilnexDepositOrderID,XilnexDepositOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexDepositOrderID#s,@XilnexDepositOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        Stocklist_SQLCmd.SetParameter("XilnexDepositOrderID", SmartAPIData.data.salesOrder.id, True)
                        Stocklist_SQLCmd.SetParameter("XilnexDepositOrderItemID", Item.id, True)
                        Stocklist_SQLCmd.SetParameter("AcXilnexItemID", Item.itemId, True)
                        ' str(0) and str(1) come from the returned remark, so the mapping rows are
                        ' filed under the document and line numbers the request sent.
                        Dim str() = Item.remark.Split(",")
                        Stocklist_SQLCmd.SetParameter("Documentno", str(0), True)
                        Stocklist_SQLCmd.SetParameter("ItemNo", str(1), True)
                        Stocklist_SQLCmd.ExecuteNonQueryCommand()
                    Next

                    ' Each returned collection is mapped back to its local payment line through
                    ' its remark, and its remote payment ID is stored as XilnexPaymentID. A remark
                    ' without a comma throws on str(1), after the order ID and line mappings are
                    ' already stored.
                    For Each Item In SmartAPIData.data.salesOrder.collections
                        Dim Payment_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesPaymentList (Documentno,ItemNo,XilnexPaymentID) Values ( @Documentno#s,@ItemNo#s,@XilnexPaymentID#s )")
                        Dim str() = Item.remark.Split(",")
                        Payment_SQLCmd.SetParameter("Documentno", str(0), True)
                        Payment_SQLCmd.SetParameter("ItemNo", str(1), True)
                        Payment_SQLCmd.SetParameter("XilnexPaymentID", Item.id, True)
                        Payment_SQLCmd.ExecuteNonQueryCommand()
                    Next
                Else
                    ' On failure only the timestamp moves, and no stock or payment mappings are
                    ' written.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' Every attempt is written to AcXilnexDepositSalesSubmitHist under the Documentno
                ' parameter, whichever of the two procedures loaded the data.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Completes a deposit order once the balance is paid. It first updates the order to Confirmed
    ''' with the non-deposit payments and refreshes the line mappings, then calls
    ''' XilnexSalesOrdertoSalesInvoice to turn the order into a sale. HoldSalesDocumentno is the
    ''' receipt number that the deposit procedures load and that this method's
    ''' AcXilnexDepositSalesSubmit updates match. CurrentDocumentno is the sale whose tracking,
    ''' voucher and shipment rows receive the result.
    ''' </summary>
    Sub XilnexSalesOrderUpdate(HoldSalesDocumentno As String, CurrentDocumentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then

                ' Once the update has been accepted (IsSubmitUpdate = 'Y'), a later call skips it
                ' and retries only the conversion to an invoice.
                Dim Submitted As DataTable = OpenSql("Select * from AcXilnexDepositSalesSubmit where documentno = " & stQuotedStr(HoldSalesDocumentno) & " and IsSubmitUpdate = 'Y'")
                If Submitted.Rows.Count > 0 Then

                    ' When the update was already accepted, only the conversion is retried, and
                    ' this call writes no update history row.
                    XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno, CurrentDocumentno)

                    Exit Sub
                End If

                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                ' The hold document is loaded by receipt number. This is the same value
                ' XilnexSalesSubmit passes from the ReceiptNo column.
                SQLString = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(HoldSalesDocumentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Params
                Dim SmartAPIData As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                ' The update is addressed by CurrentXilnexDepositDocumentNo from the procedure
                ' result.
                APIParameterPassed.id = DataRow("CurrentXilnexDepositDocumentNo").ToString


                Dim SmartAPIJSONData As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID()
                SmartAPIJSONData.salesOrder.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.salesOrder.cashier = DataRow("Cashier").ToString
                SmartAPIJSONData.salesOrder.status = "Confirmed"
                SmartAPIJSONData.salesOrder.outlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.confirmOutlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.customField3 = DataRow("DocumentNo")
                SmartAPIJSONData.salesOrder.salesOrderPerson = DataRow("SalesManCodeName").ToString
                SmartAPIJSONData.salesOrder.clientId = Clientid


                ' The full line list of the hold document is sent again, so the request describes
                ' the whole current order, not just what changed. The response's line IDs are what
                ' the stock list is rebuilt from below.
                For Each Row As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Item
                    SmartAPIDataItem.itemId = Row("StockID").ToString
                    SmartAPIDataItem.prioritizedByItemId = Row("StockID").ToString
                    SmartAPIDataItem.quantity = Row("UOMQty").ToString
                    SmartAPIDataItem.discountPercentage = If(Row("ItemAmount") = 0, 0, Row("Discount") / If(Row("ItemAmount") < 0, Row("ItemAmount") * -1, Row("ItemAmount")) * 100)
                    SmartAPIDataItem.enterPrice = Row("Price").ToString
                    SmartAPIDataItem.date = Convert.ToDateTime(Row("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    SmartAPIDataItem.remark = Row("DocumentNo").ToString & "," & Row("ItemNo").ToString
                    SmartAPIJSONData.salesOrder.salesOrderItems.Add(SmartAPIDataItem)
                Next

                ' For example, with a 50.00 deposit line that has a DepositNo, a 70.00 cash line
                ' and a 0.00 line, only the 70.00 line is added to the request.
                For Each Row2 As DataRow In ds.Tables(2).Rows
                    ' Only non-zero payments without a DepositNo are added. Deposit payments are
                    ' already on the order from XilnexSalesOrderSubmit.
                    If Not (Row2("Amount") = 0) And Row2("DepositNo").ToString = "" Then
                        Dim smartdataCollection As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collections
                        smartdataCollection.clientId = Clientid
                        smartdataCollection.amount = Row2("Amount").ToString
                        smartdataCollection.method = Row2("acXilnexPaymentMethodID").ToString
                        If Row2("PaymentType").ToString = "Cash" Then
                            smartdataCollection.change = DataRow("Change").ToString
                        End If

                        Dim smartdataCollection_xcard As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection_Xcard
                        smartdataCollection_xcard.cardNumber = Row2("CardNo").ToString
                        smartdataCollection_xcard.cardPin = Row2("ApprovalCode").ToString
                        smartdataCollection.xCard = smartdataCollection_xcard

                        smartdataCollection.paymentDate = Convert.ToDateTime(Row2("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.tenderAmount = Row2("Amount").ToString
                        If Row2("DepositNo").ToString <> "" Then
                            smartdataCollection.isDeposit = "true"
                            ' A blank XilnexPaymentID is sent as 0.
                            smartdataCollection.id = If(Row2("XilnexPaymentID").ToString = "", 0, Row2("XilnexPaymentID"))
                        End If
                        smartdataCollection.businessDate = Convert.ToDateTime(DataRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                        smartdataCollection.receivedByCashierName = DataRow("Cashier").ToString
                        smartdataCollection.reference = Row2("AcPaymentDesc").ToString
                        SmartAPIJSONData.salesOrder.collections.Add(smartdataCollection)
                    End If

                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesOrderStatus As String = String.Empty
                If SmartXilnexManager.DoSalesOrderAPI_UpdateSalesOrder(Xilnex_LocationName, JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesOrderStatus = SmartAPIData.status
                    ' The flag is set before the stock list is rebuilt. A failure after this point
                    ' leads the next call straight to the conversion.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsSubmitUpdate = @IsSubmitUpdate#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("IsSubmitUpdate", "Y", True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    ' The line list is taken from the update response. Its IDs replace the ones
                    ' stored when the order was created.
                    Dim SmartAPIData_CreateSalesOrder = SmartAPIData.data.salesOrder.salesOrderItems

                    'Delete Stock List
                    SQLCmd = New SmartPOSCommand(" Delete From AcXilnexDepositSalesSubmitStockList where Documentno = @Documentno#s")
                    SQLCmd.SetParameter("Documentno", HoldSalesDocumentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    ' The mappings for the hold document were deleted just above, so after this
                    ' loop only the line IDs returned by this update remain for it.
                    For Each Item In SmartAPIData_CreateSalesOrder
                        Dim Stocklist_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitStockList (XilnexDepositOrderID,XilnexDepositOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexDepositOrderID#s,@XilnexDepositOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        Stocklist_SQLCmd.SetParameter("XilnexDepositOrderID", SmartAPIData.data.salesOrder.id, True)
                        Stocklist_SQLCmd.SetParameter("XilnexDepositOrderItemID", Item.id, True)
                        Stocklist_SQLCmd.SetParameter("AcXilnexItemID", Item.itemId, True)
                        Dim str() = Item.remark.Split(",")
                        ' Documentno is always the hold document here. Only ItemNo is taken from
                        ' the returned remark.
                        Stocklist_SQLCmd.SetParameter("Documentno", HoldSalesDocumentno, True)
                        ' ItemNo is the part after the comma in the returned remark, so the remark
                        ' must still contain a comma.
                        Stocklist_SQLCmd.SetParameter("ItemNo", str(1), True)
                        Stocklist_SQLCmd.ExecuteNonQueryCommand()
                    Next

                    Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    History_SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                    History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                    History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                    History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                    History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                    History_SQLCmd.SetParameter("AttemptDate", Now)
                    History_SQLCmd.ExecuteNonQueryCommand()

                    ' The conversion follows straight after the update is accepted. Exit Sub stops
                    ' the shared history insert below from recording this attempt a second time.
                    XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno, CurrentDocumentno)


                    Exit Sub
                Else
                    ' A failed update leaves IsSubmitUpdate as it was, so the next call sends the
                    ' update again before it tries the conversion.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' Reached only when the update failed. A successful update writes its own history
                ' row above.
                Dim History_SQLCmd2 = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd2.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                History_SQLCmd2.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd2.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd2.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd2.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                History_SQLCmd2.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd2.SetParameter("AttemptDate", Now)
                History_SQLCmd2.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns the confirmed deposit order into a sale. It records the new sale ID against both the
    ''' deposit row of the hold document and the sales row of the current document.
    ''' </summary>
    Sub XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno As String, CurrentDocumentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                ' The hold document is loaded by receipt number through the same procedure as in
                ' XilnexSalesOrderUpdate, so the conversion is built from the same procedure
                ' result.
                SQLString = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(HoldSalesDocumentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Params
                Dim SmartAPIData As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                ' The order to convert is chosen by CurrentXilnexDepositDocumentNo. The outlet is
                ' passed as a call parameter as well as in the body.
                APIParameterPassed.id = DataRow("CurrentXilnexDepositDocumentNo").ToString
                APIParameterPassed.outlet = Xilnex_LocationName


                Dim SmartAPIJSONData As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice()
                SmartAPIJSONData.salesOrder.id = DataRow("CurrentXilnexDepositDocumentNo").ToString
                SmartAPIJSONData.salesOrder.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.salesOrder.cashier = DataRow("Cashier").ToString
                ' The conversion and cancel requests send COMPLETED in upper case, while the other
                ' requests use mixed-case statuses; the literals are sent exactly as written.
                SmartAPIJSONData.salesOrder.status = "COMPLETED"
                SmartAPIJSONData.salesOrder.outlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.confirmOutlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.customField3 = DataRow("DocumentNo")
                SmartAPIJSONData.salesOrder.salesOrderPerson = DataRow("SalesManCodeName").ToString
                SmartAPIJSONData.salesOrder.clientId = Clientid


                ' Only lines are sent. The body has no collections, because the payments were
                ' added earlier by the order creation and the update.
                For Each Row2 As DataRow In ds.Tables(1).Rows
                    Dim SmartAPIDataItem As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Item
                    ' Each line references the order line by CurrentXilnexDepositOrderItemID, so
                    ' the stock list for the hold document must hold current IDs.
                    SmartAPIDataItem.itemId = Row2("CurrentXilnexDepositOrderItemID").ToString
                    SmartAPIDataItem.quantity = Row2("UOMQty").ToString
                    SmartAPIDataItem.discountPercentage = If(Row2("ItemAmount") = 0, 0, Row2("Discount") / If(Row2("ItemAmount") < 0, Row2("ItemAmount") * -1, Row2("ItemAmount")) * 100)
                    SmartAPIDataItem.enterPrice = Row2("Price").ToString
                    SmartAPIDataItem.date = Convert.ToDateTime(Row2("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                    SmartAPIDataItem.remark = Row2("DocumentNo").ToString & "," & Row2("ItemNo").ToString
                    SmartAPIJSONData.salesOrder.salesItems.Add(SmartAPIDataItem)
                Next

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesOrderStatus As String = String.Empty
                If SmartXilnexManager.DoSalesOrderAPI_PostSalesOrdertoInvoice(Xilnex_LocationName, JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesOrderStatus = SmartAPIData.status
                    ' Both flags are set to Y together, and XilnexDocumentNo on the deposit row
                    ' receives the new sale ID.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsCompletedSales = @IsCompletedSales#s,IsPostToSalesInvoice = @IsPostToSalesInvoice#s,XilnexDocumentNo = @XilnexDocumentNo#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("IsCompletedSales", "Y", True)
                    SQLCmd.SetParameter("IsPostToSalesInvoice", "Y", True)
                    ' The response carries the new sale ID as data.salesId, not as an order ID.
                    SQLCmd.SetParameter("XilnexDocumentNo", SmartAPIData.data.salesId, True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    Dim SQLCmd2 = New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    SQLCmd2.SetParameter("XilnexDocumentNo", SmartAPIData.data.salesId, True)
                    SQLCmd2.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                    SQLCmd2.SetParameter("LastSubmitedTime", Now)
                    ' This row belongs to CurrentDocumentno, so the voucher lookup by DocumentNo
                    ' can find the sale ID.
                    SQLCmd2.SetParameter("DocumentNo", CurrentDocumentno, True)
                    SQLCmd2.ExecuteNonQueryCommand()

                    ' Fetches the new sale and fills both stock lists. Its result is not checked,
                    ' and the vouchers and shipment go ahead either way.
                    XilnexUpdateDepositStockList(HoldSalesDocumentno)

                    Dim hasVoucherSale As Boolean = False
                    ' The INCARDVC check runs over the hold document's payment rows from the
                    ' deposit procedure. XilnexVoucherSubmit later builds its request from
                    ' CurrentDocumentno's own payment lines.
                    For Each Row2 As DataRow In ds.Tables(2).Rows
                        If Row2("PaymentType").ToString = "INCARDVC" Then
                            Dim Voucher_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexVoucherSubmit (DocumentNo,AccsmPaymentItemNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@AccsmPaymentItemNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                            ' Vouchers are queued under the current document, so
                            ' XilnexVoucherSubmit reads that document's payments and tracking row.
                            Voucher_SQLCmd.SetParameter("DocumentNo", CurrentDocumentno, True)
                            Voucher_SQLCmd.SetParameter("AccsmPaymentItemNo", Row2("ItemNo").ToString, True)
                            Voucher_SQLCmd.SetParameter("SubmitStatus", "", True)
                            Voucher_SQLCmd.SetParameter("LastSubmittedDate", Now)
                            Voucher_SQLCmd.ExecuteNonQueryCommand()
                            hasVoucherSale = True
                        End If
                    Next

                    If hasVoucherSale = True Then
                        ' XilnexVoucherSubmit runs only after SQLCmd2 has stored the sale ID on
                        ' CurrentDocumentno's row, which its salesId lookup needs.
                        XilnexVoucherSubmit(CurrentDocumentno)
                    End If

                    ' A shipment is always queued after a successful conversion, unlike a cash
                    ' sale where it depends on P00018. The insert has no existence check, so each
                    ' successful call adds another row.
                    Dim Shipping_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexShipmentSubmit (DocumentNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                    Shipping_SQLCmd.SetParameter("DocumentNo", CurrentDocumentno, True)
                    Shipping_SQLCmd.SetParameter("SubmitStatus", "", True)
                    Shipping_SQLCmd.SetParameter("LastSubmittedDate", Now)
                    Shipping_SQLCmd.ExecuteNonQueryCommand()

                    ' XilnexShipmentSubmit looks for line mappings under CurrentDocumentno. The
                    ' rows XilnexUpdateDepositStockList inserted above are filed under the
                    ' document numbers in the returned remarks. When none of them match, the
                    ' shipment falls back to its own rebuild through AcCSM.
                    XilnexShipmentSubmit(CurrentDocumentno)

                Else
                    ' On failure both flags are set to N. XilnexDocumentNo is left
                    ' unchanged, and the history row carries the error.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsCompletedSales = @IsCompletedSales#s,IsPostToSalesInvoice = @IsPostToSalesInvoice#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("IsCompletedSales", "N", True)
                    SQLCmd.SetParameter("IsPostToSalesInvoice", "N", True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' One history row covers the conversion attempt and is filed under the hold
                ' document. The voucher and shipment calls above have already written their own
                ' rows in their own tables.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", HoldSalesDocumentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Cancels the remote deposit order when a deposit is refunded. It loads the deposit document
    ''' by document number and sends the order ID with a cancellation block naming the cashier, the
    ''' outlet and the document. No item or payment lists are sent. The AcXilnexDepositSalesSubmit
    ''' row is flagged for refund whether or not the call is accepted.
    ''' </summary>
    Sub XilnexSalesOrderCancel(Documentno As String)
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                ' Unlike the other deposit calls, the cancel request loads the document by
                ' document number.
                SQLString = "Exec pfGetXilnexDepositSalesByDocNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Params
                Dim SmartAPIData As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim PaymentRow() As DataRow = ds.Tables(2).Select("AcPaymentcode = 'P00018'")

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                ' The order ID comes from CurrentXilnexDepositDocumentNo and is sent both as the
                ' call parameter and as salesOrder.id in the body.
                APIParameterPassed.id = DataRow("CurrentXilnexDepositDocumentNo").ToString

                Dim SmartAPIJSONData As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder()
                SmartAPIJSONData.salesOrder.id = DataRow("CurrentXilnexDepositDocumentNo").ToString
                SmartAPIJSONData.salesOrder.dateTime = Convert.ToDateTime(DataRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ", Globalization.CultureInfo.InvariantCulture)
                SmartAPIJSONData.salesOrder.cashier = DataRow("Cashier").ToString
                ' The body carries status COMPLETED together with the cancellationInfo block; the
                ' status literal matches the one in the conversion request.
                SmartAPIJSONData.salesOrder.status = "COMPLETED"
                SmartAPIJSONData.salesOrder.outlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.confirmOutlet = Xilnex_LocationName
                SmartAPIJSONData.salesOrder.customField3 = DataRow("DocumentNo")
                SmartAPIJSONData.salesOrder.salesOrderPerson = DataRow("SalesManCodeName").ToString
                SmartAPIJSONData.salesOrder.clientId = Clientid

                Dim SmartAPICancellationInfo As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_CancellationInfo
                SmartAPICancellationInfo.cancelBy = DataRow("Cashier").ToString
                SmartAPICancellationInfo.cancelOutlet = Xilnex_LocationName
                ' The remark names the local document so the cancellation can be traced back from
                ' the remote side.
                SmartAPICancellationInfo.cancelRemark = "Refund - " & DataRow("DocumentNo").ToString
                SmartAPIJSONData.salesOrder.cancellationInfo = SmartAPICancellationInfo

                Dim JSONString As String = JsonConvert.SerializeObject(SmartAPIJSONData)

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesOrderStatus As String = String.Empty
                If SmartXilnexManager.DoSalesOrderAPI_CancelSalesOrder(Xilnex_LocationName, JSONString, APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesOrderStatus = SmartAPIData.status
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s,RefundReceiptNo = @RefundReceiptNo#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("IsToRefundDeposit", "Y", True)
                    ' RefundReceiptNo is stored only when the cancellation succeeds.
                    SQLCmd.SetParameter("RefundReceiptNo", DataRow("DocumentNo").ToString, True)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.ExecuteNonQueryCommand()

                Else
                    ' On failure the refund flag is still set to Y, but RefundReceiptNo is not
                    ' recorded.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("IsToRefundDeposit", "Y", True)
                    SQLCmd.SetParameter("LastSubmittedDate", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()
                End If

                ' The cancel attempt is recorded in the same history table as the other
                ' deposit-order attempts, keyed by the Documentno parameter.
                Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                History_SQLCmd.SetParameter("SubmitJSONString", JSONString, True)
                History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                History_SQLCmd.SetParameter("AttemptDate", Now)
                History_SQLCmd.ExecuteNonQueryCommand()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reads back the sale made from a deposit order. It links its lines to the deposit stock list
    ''' and writes the sales stock list the shipment and return calls depend on. Returns True only
    ''' when the read succeeded.
    ''' </summary>
    Function XilnexUpdateDepositStockList(Documentno As String) As Boolean
        Dim StoreData As DataTable = OpenSql($"Select * from AcXilnexStore where IsActive = 'Y'")
        If StoreData.Rows.Count > 0 Then
            Dim StoreLocation As DataTable = OpenSql($" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = {stQuotedStr(StoreData.Rows(0)("AcXilnexStoreID").ToString)}")
            If StoreLocation.Rows.Count > 0 Then
                Dim Xilnex_LocationName As String = StoreLocation.Rows(0)("Xilnex_LocationName").ToString
                Dim ds As System.Data.DataSet
                Dim sqladp As System.Data.SqlClient.SqlDataAdapter
                Dim SQLString As String

                ds = New System.Data.DataSet
                ' Documentno is used as a receipt number here. XilnexShipmentSubmit and
                ' XilnexSalesReturn pass the ReceiptNo from an AcCSM row, and
                ' XilnexSalesOrdertoSalesInvoice passes its hold receipt number.
                SQLString = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(Documentno.ToString)
                sqladp = New System.Data.SqlClient.SqlDataAdapter(SQLString, frmLogin.ConnectionString)
                ds.Clear()
                sqladp.Fill(ds, "Xilnex Cash Sales")
                sqladp.Dispose()

                ' An empty procedure result throws here, before any call or history row, so
                ' callers get an exception rather than False.
                Dim Clientid As String = ds.Tables(0).Rows(0)("ClientID").ToString
                Dim X_StoreData As New SmartXilnexStore(StoreData.Rows(0))
                Dim SmartXilnexManager As New SmartXilnexManager(X_StoreData)

                Dim APIParameterPassed As New SmartXilnexStore_SalesAPI_GetSalesByID_Params
                Dim SmartAPIData As SmartXilnexStore_SalesAPI_GetSalesByID_Response = Nothing

                Dim APIResponseJSONString As String = String.Empty
                Dim APIErrorMessage As String = String.Empty

                Dim DataRow As DataRow = ds.Tables(0).Rows(0)

                ' The sale is fetched by CurrentXilnexDocumentNo from the procedure result. If
                ' that is blank, the request has no ID to look up.
                APIParameterPassed.id = DataRow("CurrentXilnexDocumentNo").ToString

                Dim CheckData() As DataRow = ds.Tables(1).Select("IsNull(CurrentXilnexOrderItemID ,'') = '' and isnull(CurrentXilnexOrderID ,'') = ''")

                Dim UserMessage As New SmartAccErrMsgList
                Dim XilnexSalesOrderStatus As String = String.Empty
                ' The lookup takes only the ID in APIParameterPassed, with no request body and no
                ' location argument.
                If SmartXilnexManager.DoSalesAPI_GetSalesByID(APIParameterPassed, SmartAPIData, APIResponseJSONString, APIErrorMessage) Then
                    XilnexSalesOrderStatus = SmartAPIData.status

                    ' Each sale line names its source order and line through salesOrderId and
                    ' salesOrderItemId. This update writes the sale IDs onto the matching deposit
                    ' stock-list rows.
                    For Each Item In SmartAPIData.data.sale.items
                        Dim SQLCmd2 = New SmartPOSCommand("Update AcXilnexDepositSalesSubmitStockList  set XilnexOrderID = @XilnexOrderID#s ,XilnexOrderItemID = @XilnexOrderItemID#s  Where XilnexDepositOrderID = @XilnexDepositOrderID#s and XilnexDepositOrderItemID = @XilnexDepositOrderItemID#s ")
                        SQLCmd2.SetParameter("XilnexOrderID", SmartAPIData.data.sale.id, True)
                        SQLCmd2.SetParameter("XilnexOrderItemID", Item.id, True)
                        ' For example, a sale line whose salesOrderId is SO-1 and whose
                        ' salesOrderItemId is 7 updates the deposit mapping row with
                        ' XilnexDepositOrderID SO-1 and XilnexDepositOrderItemID 7, writing the
                        ' sale ID and that sale line's ID onto it. A sale line with no matching
                        ' deposit row changes nothing.
                        SQLCmd2.SetParameter("XilnexDepositOrderID", Item.salesOrderId, True)
                        SQLCmd2.SetParameter("XilnexDepositOrderItemID", Item.salesOrderItemId, True)
                        SQLCmd2.ExecuteNonQueryCommand()
                    Next

                    ' These inserts have no existence check, so each successful call adds the
                    ' mappings again.
                    For Each Item In SmartAPIData.data.sale.items
                        Dim Stocklist_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexSalesSubmitStockList (XilnexOrderID,XilnexOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexOrderID#s,@XilnexOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        Stocklist_SQLCmd.SetParameter("XilnexOrderID", SmartAPIData.data.sale.id, True)
                        Stocklist_SQLCmd.SetParameter("XilnexOrderItemID", Item.id, True)
                        Stocklist_SQLCmd.SetParameter("AcXilnexItemID", Item.itemId, True)
                        ' The document number here comes from the returned remark, not from the
                        ' Documentno parameter.
                        Dim str() = Item.remark.Split(",")
                        Stocklist_SQLCmd.SetParameter("Documentno", str(0), True)
                        Stocklist_SQLCmd.SetParameter("ItemNo", str(1), True)
                        Stocklist_SQLCmd.ExecuteNonQueryCommand()
                    Next

                    Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    ' The lookup sends no body, so the history row stores an empty request string.
                    History_SQLCmd.SetParameter("SubmitJSONString", "", True)
                    History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                    History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                    History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                    History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                    History_SQLCmd.SetParameter("AttemptDate", Now)
                    History_SQLCmd.ExecuteNonQueryCommand()
                    ' True is returned only after both loops and the history insert have run, so a
                    ' caller that reloads its data after True sees the new mappings.
                    Return True
                Else
                    ' On failure the deposit row's timestamp is still updated and a history row is
                    ' written before returning False.
                    Dim SQLCmd = New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    SQLCmd.SetParameter("LastSubmitedTime", Now)
                    SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    SQLCmd.ExecuteNonQueryCommand()

                    Dim History_SQLCmd = New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    History_SQLCmd.SetParameter("DocumentNo", Documentno, True)
                    History_SQLCmd.SetParameter("SubmitJSONString", "", True)
                    History_SQLCmd.SetParameter("ResponseJSONString", APIResponseJSONString, True)
                    History_SQLCmd.SetParameter("SubmitURL", SmartXilnexManager.Urls(APIParameterPassed.APIEndPoint, ""), True)
                    History_SQLCmd.SetParameter("ResponseStatus", XilnexSalesOrderStatus, True)
                    History_SQLCmd.SetParameter("ErrorMessage", APIErrorMessage.ToString, True)
                    History_SQLCmd.SetParameter("AttemptDate", Now)
                    History_SQLCmd.ExecuteNonQueryCommand()
                End If
            End If
        End If
        ' Reached when no store is active, no location is configured, or the lookup failed.
        Return False
    End Function
End Class
