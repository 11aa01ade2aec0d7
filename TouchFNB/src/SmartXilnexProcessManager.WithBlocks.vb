''' <summary>
''' Sends point-of-sale documents to a remote sales API and records each step in local tracking
''' tables. Each public method reads the first active store row and its outlet mapping. It then
''' loads the document through a stored procedure into a DataSet of header, item-line and
''' payment-line tables, serializes a request object with Newtonsoft.Json and calls one
''' SmartXilnexManager method. Afterwards it writes the returned ids or status back to the tracking
''' row and appends a history row. The Create...Submition methods only queue a document;
''' XilnexSalesSubmit and XilnexSalesOrderSubmit send it and start the follow-up methods. Later
''' steps read ids saved by earlier ones: voucher redemption needs the stored remote sale id, and
''' shipments and returns need the remote item ids in the stock-list tables, so the calls must run
''' in that order.
''' </summary>
Public Class SmartXilnexProcessManager

    ''' <summary>
    ''' Queues a document for sales submission by inserting one AcXilnexSalesSubmit row stamped with
    ''' the current time. Nothing happens when no store has IsActive = 'Y' or when a row for the
    ''' document already exists, so repeated calls leave a single row. XilnexSalesSubmit and
    ''' XilnexSalesOrdertoSalesInvoice later update this row by DocumentNo, so it must exist before
    ''' they run, or their results have nowhere to be stored.
    ''' </summary>
    Public Sub CreateXilnexSalesSubmition(Documentno As String)
        ' Only the presence of an active store matters in this method; none of the row's columns
        ' are read.
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")
        Dim CheckDocSubmitted As DataTable

        If paramTable.Rows.Count > 0 Then
            ' The existence check makes the insert happen once per document number; the number is
            ' placed into the inline SQL text through stQuotedStr.
            CheckDocSubmitted = OpenSql("Select 1 from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(Documentno))
            If CheckDocSubmitted.Rows.Count = 0 Then
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                ' Placeholders carry a #s or #t suffix while SetParameter is called with the bare
                ' name, the same pattern used by every command in this class; when adding a
                ' column, keep the placeholder and the SetParameter name in step.
                Dim SalesRefund As New SmartPOSCommand("Insert Into AcXilnexSalesSubmit (DocumentNo,LastSubmitedTime) Values (@DocumentNo#s, @LastSubmitedTime#t)")
                With SalesRefund
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("LastSubmitedTime", Date.Now)
                End With
                SalesRefund.ExecuteNonQueryCommand()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Queues a deposit document the same way, inserting one AcXilnexDepositSalesSubmit row unless
    ''' one exists or no store is active. The sales order methods below update this row by
    ''' DocumentNo. The date column in this table is LastSubmittedDate, while the sales table uses
    ''' LastSubmitedTime, and every method in this class keeps each table's own spelling.
    ''' </summary>
    Public Sub CreateXilnexDepositSalesSubmition(Documentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")
        Dim CheckDocSubmitted As DataTable

        If paramTable.Rows.Count > 0 Then
            CheckDocSubmitted = OpenSql("Select 1 from AcXilnexDepositSalesSubmit where DocumentNo = " & stQuotedStr(Documentno))
            If CheckDocSubmitted.Rows.Count = 0 Then
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim SalesRefund As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmit (DocumentNo,LastSubmittedDate) Values (@DocumentNo#s, @LastSubmittedDate#t)")
                With SalesRefund
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("LastSubmittedDate", Date.Now)
                End With
                SalesRefund.ExecuteNonQueryCommand()
            End If
        End If


    End Sub
    ''' <summary>
    ''' Marks a deposit document for refund by setting IsToRefundDeposit to 'Y' and refreshing
    ''' LastSubmittedDate. Unlike the other methods it does not check for an active store, and when
    ''' no row matches DocumentNo the update affects nothing. XilnexSalesOrderCancel sets the same
    ''' flag itself on both its success and failure paths.
    ''' </summary>
    Public Sub TriggerDepositRefundFlag(Documentno As String)
        Dim DepositFlags As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
        With DepositFlags
            .SetParameter("IsToRefundDeposit", "Y", True)
            .SetParameter("LastSubmittedDate", Date.Now)
            .SetParameter("DocumentNo", Documentno, True)
        End With
        DepositFlags.ExecuteNonQueryCommand()
    End Sub
    ''' <summary>
    ''' Sends one sale as a sales invoice. A sale with any payment row that has a DepositNo is
    ''' handed to XilnexSalesOrderUpdate with its ReceiptNo instead, and this method returns. On
    ''' success the remote sale id and status go to AcXilnexSalesSubmit, the remote item ids go to
    ''' AcXilnexSalesSubmitStockList, and the voucher and shipment follow-ups run. On failure only
    ''' the timestamp changes. A history row is written in both cases, so CreateXilnexSalesSubmition
    ''' should have queued the document first.
    ''' </summary>
    Public Sub XilnexSalesSubmit(Documentno As String)
        ' Only the first active store row is used, here and in every method below; if several
        ' stores are active, the others are ignored.
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            ' Looks up the outlet mapped to that store; without a mapping the method ends with no
            ' request and no log. OutletID below is the first mapping row's Xilnex_LocationName,
            ' which is the outlet value every payload and manager call in this method receives.
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))


            If LocationID.Rows.Count > 0 Then
                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter
                Dim ClientID As String
                ' SmartXilnexStore is built from the whole store row and handed to
                ' SmartXilnexManager, which the API call and the Manager.URL used for logging both
                ' go through.
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                'GetData
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                ' pfGetXilnexCashSalesByDocNo returns several result sets, which Fill stores as
                ' tables 0, 1 and 2 of the DataSet. This method reads table 0 as the single header
                ' row, table 1 as item lines and table 2 as payment lines.
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                ' The adapter is disposed right after Fill, and the DataSet keeps the rows. The
                ' next statement reads Rows(0) of the header table without a count check, so a
                ' document the procedure does not return throws IndexOutOfRangeException there.
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString


                '#Region "API - Sales"
                Dim Api_CreateSalesParams As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Params
                ' The response object, its raw JSON and the error message start empty and are
                ' filled through the manager call. They are logged afterwards even when the call
                ' fails, and in that case the response stays Nothing and is not read.
                Dim Api_CreateSalesResponse As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Response = Nothing

                Dim Api_CreateSalesErrorMessage As String = ""
                Dim Api_CreateSalesResponse_JsonString As String = ""

                ' DataTable.Select returns an empty array, not Nothing, when no payment row has
                ' AcPaymentcode 'P00018', so the Length test decides. A non-empty result does
                ' three things: it sets the invoice status to Confirmed, leaves the collections
                ' out, and queues a shipment after success. An empty result sends the invoice as
                ' Completed with every payment attached.
                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")
                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)

                ' Any payment row with a non-empty DepositNo sends the whole document to the order
                ' flow. A DepositNo that is DBNull does not match the filter, so rows with a null
                ' DepositNo do not trigger this.
                Dim DepositFound As DataRow() = DS.Tables(2).Select("DepositNo <> ''")

                If DepositFound Is Nothing Or DepositFound.Length = 0 Then
                Else
                    ' The header's ReceiptNo is passed as the held document number and this
                    ' document as the current one. XilnexSalesOrderUpdate writes its own history
                    ' to the deposit history table, so no AcXilnexSalesSubmitHist row is written
                    ' here for this path.
                    XilnexSalesOrderUpdate(CSMRow("ReceiptNo"), Documentno)
                    Exit Sub
                End If


                ' From here the invoice request is filled in from the header row, the item table
                ' and, when allowed, the payment table.
                Dim SubmitSales As New SmartXilnexStore_SalesAPI_CreateSalesInvoice
                ' Timestamps use the custom format yyyy-MM-ddTHH:mm:ss.fffZ. The T and Z are
                ' copied as literal text and no time-zone conversion is applied before formatting.
                ' Every date sent by this class uses this format.
                SubmitSales.sale.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitSales.sale.cashier = CSMRow("Cashier").ToString
                If PaymentSelection Is Nothing Or PaymentSelection.Length = 0 Then
                    SubmitSales.sale.status = "Completed"

                Else
                    SubmitSales.sale.status = "Confirmed"

                End If

                ' The outlet name goes into confirmOutlet, and the local document number into
                ' customFieldValueThree, so the remote sale carries the POS document number.
                SubmitSales.sale.confirmOutlet = OutletID
                SubmitSales.sale.customFieldValueThree = CSMRow("DocumentNo")
                ' businessDateTime comes from the header's DocumentDate, while dateTime above
                ' comes from DocumentTime.
                SubmitSales.sale.businessDateTime = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitSales.sale.salesPerson = CSMRow("SalesManCodeName").ToString
                ' The client id is set twice, once as the flat clientId and once inside the nested
                ' client object; both values come from the header's ClientID column.
                SubmitSales.sale.clientId = ClientID
                Dim clientData As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
                clientData.id = ClientID
                SubmitSales.sale.client = clientData
                ' One invoice item is added per row of the item table, in table order; an empty
                ' item table sends an invoice with no items.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Item
                    item.itemId = StockRow("StockID").ToString
                    item.quantity = StockRow("UOMQty").ToString
                    ' Discount becomes a percentage of the absolute line amount, so lines with a
                    ' negative amount get the same percentage as positive ones. For example,
                    ' Discount 5 with ItemAmount 50 gives 5 / 50 * 100 = 10, and with ItemAmount
                    ' -50 the divisor is again 50 and the result is 10. A zero ItemAmount yields 0
                    ' instead of dividing by zero.
                    item.discountPercentage = If(StockRow("ItemAmount") = 0, 0, StockRow("Discount") / If(StockRow("ItemAmount") < 0, StockRow("ItemAmount") * -1, StockRow("ItemAmount")) * 100)
                    item.enterPrice = StockRow("Price").ToString
                    ' salesDate and businessDateTime for the item both come from the line's
                    ' CreateDate, converted from its string form.
                    item.salesDate = Convert.ToDateTime(StockRow("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    item.businessDateTime = Convert.ToDateTime(StockRow("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    ' The remark packs the local document and item numbers as 'DocumentNo,ItemNo',
                    ' for example 'CS1,3'. The response echoes it back, and after success it is
                    ' split on the comma to tie each remote item id to its local line. A document
                    ' number that contains a comma would therefore shift the fields.
                    item.remark = StockRow("DocumentNo").ToString & "," & StockRow("ItemNo").ToString

                    SubmitSales.sale.items.Add(item)

                Next

                ' Every payment row becomes a collection line, including any with a zero amount;
                ' the loop is skipped entirely when a 'P00018' row was found above.
                If PaymentSelection Is Nothing Or PaymentSelection.Length = 0 Then
                    For Each PymtRow As DataRow In DS.Tables(2).Rows
                        Dim PaymentLine As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections
                        PaymentLine.clientId = ClientID
                        PaymentLine.amount = PymtRow("Amount").ToString

                        PaymentLine.method = PymtRow("acXilnexPaymentMethodID").ToString
                        ' Change is attached only to lines whose PaymentType is exactly 'Cash',
                        ' and it is the header's single Change value, so two cash lines would
                        ' carry the same change.
                        If PymtRow("PaymentType").ToString = "Cash" Then
                            PaymentLine.change = CSMRow("Change").ToString
                        End If
                        ' Each payment line gets an xCard object even for non-card payments. For
                        ' those lines CardNo and ApprovalCode hold whatever the procedure
                        ' returned, and ToString turns a DBNull into an empty string.
                        Dim xcard As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
                        xcard.cardNumber = PymtRow("CardNo").ToString
                        xcard.cardPin = PymtRow("ApprovalCode").ToString
                        PaymentLine.xCard = xcard
                        ' paymentDate comes from the payment row's DepositTime, while businessDate
                        ' below comes from the header's DocumentDate.
                        PaymentLine.paymentDate = Convert.ToDateTime(PymtRow("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.tenderAmount = PymtRow("Amount").ToString
                        If PymtRow("DepositNo").ToString <> "" Then
                            PaymentLine.isDeposit = "true"
                        End If

                        PaymentLine.businessDate = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.receivedByCashierName = CSMRow("Cashier").ToString
                        PaymentLine.reference = PymtRow("AcPaymentDesc").ToString
                        SubmitSales.sale.collections.Add(PaymentLine)
                    Next
                End If

                ' The request object is serialized once; the same string is sent and is also
                ' stored as SubmitJSONString in the history row.
                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitSales)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty


                ' The manager call returns True on success and fills the response, its raw JSON
                ' and any error message. Api_CreateSalesParams supplies the APIEndPoint read later
                ' for the logged URL.
                If Manager.DoSalesAPI_CreateSalesInvoice(OutletID, param_json, Api_CreateSalesParams, Api_CreateSalesResponse, Api_CreateSalesResponse_JsonString, Api_CreateSalesErrorMessage) Then
                    ' ResStatus is set only on this path, so failed attempts are logged with an
                    ' empty status.
                    ResStatus = Api_CreateSalesResponse.status
                    ' Stores the remote sale id and response status against the local document.
                    ' Later steps read this XilnexDocumentNo; XilnexVoucherSubmit, for example,
                    ' sends it as each voucher's salesId. If CreateXilnexSalesSubmition never
                    ' inserted the row, this update matches nothing and the id is not kept.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("XilnexDocumentNo", Api_CreateSalesResponse.data.sale.id, True)
                        .SetParameter("ResponseStatus", ResStatus, True) 'Success or Fail
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()

                    ' The response's item list gives each remote item id together with the remark
                    ' set in the request. One AcXilnexSalesSubmitStockList row is inserted per
                    ' returned item, and XilnexShipmentSubmit checks this table before building a
                    ' shipment.
                    Dim StockList As List(Of SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Item) = Api_CreateSalesResponse.data.sale.items

                    For Each Stock As SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Item In StockList

                        Dim InsertStockList As New SmartPOSCommand("Insert Into AcXilnexSalesSubmitStockList (XilnexOrderID,XilnexOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexOrderID#s,@XilnexOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        With InsertStockList
                            .SetParameter("XilnexOrderID", Api_CreateSalesResponse.data.sale.id, True)
                            .SetParameter("XilnexOrderItemID", Stock.id, True)
                            .SetParameter("AcXilnexItemID", Stock.itemId, True)
                            ' Split(",")(0) is the local document number and Split(",")(1) the
                            ' item number; a remark with no comma throws IndexOutOfRangeException
                            ' on index 1.
                            .SetParameter("Documentno", Stock.remark.Split(",")(0), True)
                            .SetParameter("ItemNo", Stock.remark.Split(",")(1), True)
                        End With
                        InsertStockList.ExecuteNonQueryCommand()

                    Next
                    ' Voucher payments are recorded only after the sale exists remotely, because
                    ' XilnexVoucherSubmit reads the stored remote sale id for each voucher.
                    Dim HaveVoucher As Boolean = False
                    For Each PymtRow As DataRow In DS.Tables(2).Rows
                        If PymtRow("PaymentType").ToString = "INCARDVC" Then 'Voucher
                            ' Inserts one AcXilnexVoucherSubmit row per voucher payment line,
                            ' keyed by DocumentNo and the payment's ItemNo. SubmitStatus starts
                            ' empty, and XilnexVoucherSubmit later overwrites it for the whole
                            ' document.
                            Dim InsertVoucher As New SmartPOSCommand("Insert Into AcXilnexVoucherSubmit (DocumentNo,AccsmPaymentItemNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@AccsmPaymentItemNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                            With InsertVoucher
                                .SetParameter("DocumentNo", PymtRow("DocumentNo").ToString, True)
                                .SetParameter("AccsmPaymentItemNo", PymtRow("ItemNo").ToString, True)
                                .SetParameter("SubmitStatus", "", True)
                                .SetParameter("LastSubmittedDate", Date.Now)
                            End With
                            InsertVoucher.ExecuteNonQueryCommand()
                            HaveVoucher = True
                        End If
                    Next


                    If HaveVoucher Then
                        ' Voucher redemption runs once for the document, after all its voucher
                        ' rows are inserted, and redeems every voucher line in one request.
                        XilnexVoucherSubmit(CSMRow("DocumentNo").ToString)
                    End If
                    ' A shipment is queued and sent only for documents with a 'P00018' payment;
                    ' the row is inserted before XilnexShipmentSubmit runs so that its status
                    ' update has a row to match.
                    If Not (PaymentSelection Is Nothing Or PaymentSelection.Length = 0) Then
                        Dim InsertShipment As New SmartPOSCommand("Insert Into AcXilnexShipmentSubmit (DocumentNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                        With InsertShipment
                            .SetParameter("DocumentNo", CSMRow("DocumentNo").ToString, True)
                            .SetParameter("SubmitStatus", "", True)
                            .SetParameter("LastSubmittedDate", Date.Now)
                        End With
                        InsertShipment.ExecuteNonQueryCommand()
                        XilnexShipmentSubmit(CSMRow("DocumentNo").ToString)


                    End If

                Else
                    ' On failure only the timestamp is refreshed; XilnexDocumentNo and
                    ' ResponseStatus keep whatever they held before.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                End If

                '#Region "SendLogging"
                Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                ' The attempt is logged whether or not the call succeeded. The URL is rebuilt from
                ' the endpoint and OutletID rather than captured from the request.
                With SubmitSalesHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_CreateSalesResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CreateSalesParams.APIEndPoint, OutletID), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CreateSalesErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitSalesHistory.ExecuteNonQueryCommand()
                '#End Region

            End If

        End If

    End Sub

    ''' <summary>
    ''' Redeems every voucher payment of a document in one request. It reloads the document and
    ''' turns each payment row with PaymentType 'INCARDVC' into a voucher entry. On success it
    ''' writes the response status to all AcXilnexVoucherSubmit rows of the document. It must run
    ''' after the sale has a remote id in AcXilnexSalesSubmit, since each voucher carries that id as
    ''' salesId; XilnexSalesSubmit and XilnexSalesOrdertoSalesInvoice call it in that order.
    ''' </summary>
    Public Sub XilnexVoucherSubmit(Documentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            ' Same store and outlet checks as the other methods; without an outlet mapping no
            ' request is sent and nothing is logged.
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))
            If LocationID.Rows.Count > 0 Then
                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter
                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_CreateVoucherParams As New SmartXilnexStore_VoucherAPI_Redeem_Params
                Dim Api_CreateVoucherResponse As SmartXilnexStore_VoucherAPI_Redeem_Response = Nothing

                Dim Api_CreateVoucherErrorMessage As String = ""
                Dim Api_CreateVoucherResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                ' The document is reloaded here rather than taken from the caller, so the payment
                ' rows reflect the database at the time of this call.
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString

                ' CSMRow is kept for the header, though the voucher entries below take their
                ' values from the payment rows, ClientID and OutletID.
                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)
                Dim SubmitVoucher As New SmartXilnexStore_VoucherAPI_Redeem
                ' Only rows whose PaymentType is 'INCARDVC' become voucher entries; if none
                ' qualify, the request is still sent with an empty voucher list.
                For Each PymtRow As DataRow In DS.Tables(2).Rows
                    If PymtRow("PaymentType").ToString = "INCARDVC" Then
                        Dim _VoucherData As New SmartXilnexStore_VoucherAPI_Redeem_Data

                        ' The voucher id comes from CardNo and the voucherNumber from CardName,
                        ' both from the payment row.
                        _VoucherData.id = PymtRow("CardNo").ToString
                        _VoucherData.clientId = ClientID
                        ' Looks up the remote sale id stored for the payment's own DocumentNo. A
                        ' missing AcXilnexSalesSubmit row throws on Rows(0), and a row whose id
                        ' was never saved sends an empty salesId.
                        _VoucherData.salesId = OpenSql("Select XilnexDocumentNo from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(PymtRow("DocumentNo"))).Rows(0)("XilnexDocumentNo").ToString
                        _VoucherData.externalSalesID = PymtRow("DocumentNo").ToString
                        _VoucherData.redemptionOutlet = OutletID
                        ' isRedeemed is sent as the string 'true', and externalSalesID above
                        ' carries the local document number next to the remote salesId.
                        _VoucherData.isRedeemed = "true"
                        _VoucherData.voucherNumber = PymtRow("CardName").ToString
                        SubmitVoucher.vouchers.Add(_VoucherData)
                    End If
                Next
                Dim ParamJson As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitVoucher)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' The redeem call takes no outlet argument; the outlet travels only as
                ' redemptionOutlet inside each voucher, and the logged URL is built with an empty
                ' outlet.
                If Manager.DoVoucherAPI_Redeem(ParamJson, Api_CreateVoucherParams, Api_CreateVoucherResponse, Api_CreateVoucherResponse_JsonString, Api_CreateVoucherErrorMessage) Then
                    ResStatus = Api_CreateVoucherResponse.status
                    ' The status is written to every AcXilnexVoucherSubmit row of the document at
                    ' once, not per payment line, so all vouchers of a document share one result.
                    Dim SubmitVoucherUpdate As New SmartPOSCommand("Update AcXilnexVoucherSubmit Set SubmitStatus = @SubmitStatus#s, LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitVoucherUpdate
                        .SetParameter("SubmitStatus", ResStatus, True)
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitVoucherUpdate.ExecuteNonQueryCommand()
                Else
                    ' On failure SubmitStatus keeps its previous value, which is empty for freshly
                    ' inserted rows, and only the date changes.
                    Dim SubmitVoucherUpdate As New SmartPOSCommand("Update AcXilnexVoucherSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitVoucherUpdate
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitVoucherUpdate.ExecuteNonQueryCommand()
                End If

                '#Region "SendLogging"
                Dim SubmitVoucherHistory As New SmartPOSCommand("Insert Into AcXilnexVoucherSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                ' History is appended for both outcomes with the request JSON, raw response, URL,
                ' status and error text.
                With SubmitVoucherHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", ParamJson, True)
                    .SetParameter("ResponseJSONString", Api_CreateVoucherResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CreateVoucherParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CreateVoucherErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitVoucherHistory.ExecuteNonQueryCommand()
                '#End Region

            End If

        End If

    End Sub
    ''' <summary>
    ''' Sends a shipment for a document's items against its remote sale, which needs the remote item
    ''' ids. If AcXilnexSalesSubmitStockList has no rows for the document, it asks
    ''' XilnexUpdateDepositStockList to fetch them for the document's ReceiptNo and reloads the
    ''' data. It stops silently when that fetch fails or the document is not in AcCSM. On success
    ''' the response status goes to the AcXilnexShipmentSubmit row, which the caller inserts
    ''' beforehand.
    ''' </summary>
    Public Sub XilnexShipmentSubmit(Documentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            ' Same outlet mapping lookup as the other methods; no mapping means no shipment and no
            ' history row.
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then
                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter
                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_CreateShipmentParams As New SmartXilnexStore_ShipmentAPI_Shipment_Params
                Dim Api_CreateShipmentResponse As SmartXilnexStore_ShipmentAPI_Shipment_Response = Nothing

                Dim Api_CreateShipmentErrorMessage As String = ""
                Dim Api_CreateShipmentResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString


                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")
                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)
                ' Any stock-list row for the document means the remote item ids were already
                ' recorded, so no refresh is needed.
                Dim CheckStockRecord As DataTable = OpenSql("Select * from AcXilnexSalesSubmitStockList where documentno =" & stQuotedStr(Documentno))
                If CheckStockRecord.Rows.Count = 0 Then
                    ' The left join returns the AcCSM row even when no AcXilnexSalesSubmit row
                    ' exists. ReceiptNo from the first joined row is handed to
                    ' XilnexUpdateDepositStockList, which loads deposit sales by receipt number.
                    Dim DepostDoc As DataTable = OpenSql("Select * from AcCSM m left join AcXilnexSalesSubmit axss on m.documentno = axss.documentno where m.documentno =" & stQuotedStr(Documentno))
                    If DepostDoc.Rows.Count > 0 Then
                        If XilnexUpdateDepositStockList(DepostDoc.Rows(0)("ReceiptNo").ToString) Then
                            ' Re-runs the same stored procedure with the saved sql, so the header
                            ' and item rows are read again after the stock-list update. CSMRow is
                            ' then re-bound to the new header row, since DS.Clear removed the row
                            ' it pointed to.
                            da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                            DS.Clear()
                            da.Fill(DS, "Xilnex Cash Sales")
                            da.Dispose()
                            CSMRow = DS.Tables(0).Rows(0)

                        Else
                            ' If the remote ids cannot be fetched, or the document is missing from
                            ' AcCSM, the method returns with no request, no status update and no
                            ' history row.
                            Exit Sub
                        End If
                    Else
                        Exit Sub
                    End If
                End If

                Dim SubmitShipment As New SmartXilnexStore_ShipmentAPI_Shipment

                ' documentId is the header's CurrentXilnexDocumentNo and documentType is fixed to
                ' 'sales', so the shipment names a sale document rather than a sales order.
                SubmitShipment.shipment.shippingDateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitShipment.shipment.documentId = CSMRow("CurrentXilnexDocumentNo").ToString
                SubmitShipment.shipment.documentType = "sales"
                SubmitShipment.shipment.shippingOutlet = OutletID

                ' Each item line contributes its CurrentXilnexOrderItemID and UOMQty; a line whose
                ' remote item id is empty is still sent, with an empty documentItemId.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_ShipmentAPI_Shipment_Data_Item
                    item.documentItemId = StockRow("CurrentXilnexOrderItemID").ToString
                    item.shippingQuantity = StockRow("UOMQty").ToString

                    SubmitShipment.shipment.shipmentItems.Add(item)
                Next


                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitShipment)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' Like the voucher call, the shipment call has no outlet argument; shippingOutlet
                ' inside the payload carries the outlet instead.
                If Manager.DoShipmentAPI_Shipment(param_json, Api_CreateShipmentParams, Api_CreateShipmentResponse, Api_CreateShipmentResponse_JsonString, Api_CreateShipmentErrorMessage) Then
                    ResStatus = Api_CreateShipmentResponse.status
                    ' Writes the response status to every AcXilnexShipmentSubmit row of the
                    ' document; if the caller did not insert one first, nothing is updated.
                    Dim SubmitShipmentUpdate As New SmartPOSCommand("Update AcXilnexShipmentSubmit Set SubmitStatus = @SubmitStatus#s, LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitShipmentUpdate
                        .SetParameter("SubmitStatus", ResStatus, True)
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitShipmentUpdate.ExecuteNonQueryCommand()
                Else
                    ' On failure only LastSubmittedDate changes, leaving SubmitStatus as it was.
                    Dim SubmitShipmentUpdate As New SmartPOSCommand("Update AcXilnexShipmentSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitShipmentUpdate
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitShipmentUpdate.ExecuteNonQueryCommand()
                End If

                '#Region "SendLogging"
                Dim SubmitShipmentHistory As New SmartPOSCommand("Insert Into AcXilnexShipmentSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                ' Logged for both outcomes, with the URL built from the endpoint and an empty
                ' outlet.
                With SubmitShipmentHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_CreateShipmentResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CreateShipmentParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CreateShipmentErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitShipmentHistory.ExecuteNonQueryCommand()
                '#End Region

            End If

        End If

    End Sub
    ''' <summary>
    ''' Adds a document's payment lines to an existing remote sale and reports whether that worked.
    ''' It returns True at once when AcXilnexSalesSubmit already has IsCreditSalesPaymentSubmitted =
    ''' 'Y', so a document is paid only once. Otherwise it sends all payment rows as absolute
    ''' amounts and records 'Y' or 'N'. With no active store it returns Nothing, which a Boolean
    ''' function turns into False; with no outlet mapping it reaches the end without a Return, which
    ''' also yields False.
    ''' </summary>
    Public Function XilnexSalesAddPayment(Documentno As String) As Boolean
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then
                ' The flag check comes before any data load or API call, so a retry after success
                ' costs only this query.
                Dim SubmitDoc As DataTable = OpenSql("Select 1 from AcXilnexSalesSubmit where DocumentNo = " & stQuotedStr(Documentno) & " and IsCreditSalesPaymentSubmitted = 'Y'")
                If SubmitDoc.Rows.Count > 0 Then
                    Return True
                End If
                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter
                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_AddPaymentParams As New SmartXilnexStore_SalesAPI_AddPayment_Params
                Dim Api_AddPaymentResponse As SmartXilnexStore_SalesAPI_AddPayment_Response = Nothing

                Dim Api_AddPaymentErrorMessage As String = ""
                Dim Api_AddPaymentResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                ' Loaded through the same cash-sales procedure as the invoice step, so table 2
                ' holds this document's own payment rows.
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString


                ' The target sale is the header's XilnexDocumentNo, passed through
                ' Api_AddPaymentParams.id rather than in the serialized body.
                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)
                Dim SubmitSales As New SmartXilnexStore_SalesAPI_AddPayment


                '#Region "API - Sales Add Payment"
                Api_AddPaymentParams.id = CSMRow("XilnexDocumentNo").ToString

                ' Every payment row is sent, with no filter on payment code or type, unlike the
                ' invoice and order builders.
                For Each PymtRow As DataRow In DS.Tables(2).Rows
                    Dim PaymentLine As New SmartXilnexStore_SalesAPI_AddPayment_Collections
                    PaymentLine.clientId = ClientID
                    ' Math.Abs makes refund amounts positive: a payment row of -30 is sent as
                    ' amount 30 and tenderAmount 30.
                    PaymentLine.amount = Math.Abs(PymtRow("Amount"))


                    PaymentLine.method = PymtRow("acXilnexPaymentMethodID").ToString
                    PaymentLine.reference = PymtRow("AcPaymentDesc").ToString
                    ' outlet is set on each collection here; the other collection builders in this
                    ' class do not set it.
                    PaymentLine.outlet = OutletID
                    PaymentLine.paymentDate = Convert.ToDateTime(PymtRow("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    PaymentLine.tenderAmount = Math.Abs(PymtRow("Amount"))


                    PaymentLine.businessDate = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")

                    PaymentLine.receivedByCashierName = CSMRow("Cashier").ToString

                    SubmitSales.collections.Add(PaymentLine)
                Next

                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitSales)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty
                Dim ReturnStatus As Boolean = False


                ' Success sets the flag to 'Y' so later calls return early; failure writes 'N', so
                ' the next call tries again.
                If Manager.DoSalesAPI_SalesAddPayment(param_json, Api_AddPaymentParams, Api_AddPaymentResponse, Api_AddPaymentResponse_JsonString, Api_AddPaymentErrorMessage) Then
                    ResStatus = Api_AddPaymentResponse.status


                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set IsCreditSalesPaymentSubmitted = @IsCreditSalesPaymentSubmitted#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsCreditSalesPaymentSubmitted", "Y", True)
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                    ReturnStatus = True
                Else
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set IsCreditSalesPaymentSubmitted = @IsCreditSalesPaymentSubmitted#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsCreditSalesPaymentSubmitted", "N", True)
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                    ReturnStatus = False
                End If

                ' History goes to AcXilnexSalesSubmitHist, the table the invoice and return steps
                ' also use; the request JSON and URL tell the entries apart.
                Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                With SubmitSalesHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_AddPaymentResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_AddPaymentParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_AddPaymentErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitSalesHistory.ExecuteNonQueryCommand()


                ' Returned after logging, so the history row is written even when the result is
                ' False.
                Return ReturnStatus
                '#End Region
            Else

            End If
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Sends a refund document as a sales return against an earlier remote sale. The earlier
    ''' document is the header's RefundreceiptNo; when it has no stock-list rows, its remote item
    ''' ids are fetched through XilnexUpdateDepositStockList and the data is reloaded. When that
    ''' document has a payment with code 'P00018', XilnexSalesAddPayment must succeed first or the
    ''' return is not sent. On success the returned id and status are written to this document's
    ''' AcXilnexSalesSubmit row, and history is logged for both outcomes.
    ''' </summary>
    Public Sub XilnexSalesReturn(Documentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            ' Same store and outlet checks as the other methods; without a mapping no return is
            ' sent.
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))


            If LocationID.Rows.Count > 0 Then
                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter
                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_CreateSalesReturnParams As New SmartXilnexStore_SalesAPI_SalesReturn_Params
                Dim Api_CreateSalesReturnResponse As SmartXilnexStore_SalesAPI_SalesReturn_Response = Nothing

                Dim Api_CreateSalesReturnErrorMessage As String = ""
                Dim Api_CreateSalesReturnResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString

                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)
                ' Checks the stock list of the document named in RefundreceiptNo, not this refund
                ' document, because the return items below carry that sale's remote item ids.
                Dim CheckStockRecord As DataTable = OpenSql("Select * from AcXilnexSalesSubmitStockList where documentno =" & stQuotedStr(CSMRow("RefundreceiptNo").ToString))
                If CheckStockRecord.Rows.Count = 0 Then
                    Dim DepostDoc As DataTable = OpenSql("Select * from AcCSM m left join AcXilnexSalesSubmit axss on m.documentno = axss.documentno where m.documentno =" & stQuotedStr(CSMRow("RefundreceiptNo").ToString))
                    If DepostDoc.Rows.Count > 0 Then
                        If XilnexUpdateDepositStockList(DepostDoc.Rows(0)("ReceiptNo").ToString) Then
                            ' Reloads this return's data after the ids are fetched and re-binds
                            ' CSMRow, as in XilnexShipmentSubmit.
                            da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                            DS.Clear()
                            da.Fill(DS, "Xilnex Cash Sales")
                            da.Dispose()
                            CSMRow = DS.Tables(0).Rows(0)

                        Else
                            ' Without the earlier sale's remote item ids the return is abandoned,
                            ' with no request and no history row.
                            Exit Sub
                        End If
                    Else
                        Exit Sub
                    End If
                End If

                ' Add payment if the original invoice found as DEPOSIT payment.

                Dim DepositPayment As DataRow() = OpenSql("Select * from accsmpayment where documentno =" & stQuotedStr(CSMRow("RefundReceiptNo").ToString)).Select("AcPaymentcode = 'P00018'")

                ' The filter runs on the client through DataTable.Select after all accsmpayment
                ' rows of the RefundReceiptNo document are loaded.
                If DepositPayment Is Nothing Or DepositPayment.Length = 0 Then

                Else
                    ' XilnexSalesAddPayment is called with this return's own document number, so
                    ' the payments it adds are this document's payment rows as absolute values. A
                    ' False result aborts the return before anything is sent.
                    If Not XilnexSalesAddPayment(Documentno) = True Then
                        Exit Sub
                    End If
                End If


                Dim SubmitSales As New SmartXilnexStore_SalesAPI_SalesReturn
                ' sale.id is the header's XilnexDocumentNo, naming the remote sale the return is
                ' posted against. Status is fixed to Confirmed and term to '0'.
                SubmitSales.sale.id = CSMRow("XilnexDocumentNo").ToString
                SubmitSales.sale.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitSales.sale.cashier = CSMRow("Cashier").ToString
                SubmitSales.sale.status = "Confirmed"
                SubmitSales.sale.outlet = OutletID
                SubmitSales.sale.customFieldValueThree = CSMRow("DocumentNo").ToString
                SubmitSales.sale.term = "0"
                SubmitSales.sale.salesPerson = CSMRow("SalesManCodeName").ToString
                Dim clientData As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Client
                clientData.id = ClientID
                SubmitSales.sale.client = clientData

                ' Return items carry the remote item id XilnexOrderItemID instead of a stock id,
                ' and quantity and price come straight from the return rows. The discount
                ' percentage uses the same absolute-amount formula as the invoice builder.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Items
                    item.id = StockRow("XilnexOrderItemID").ToString
                    item.unitPrice = StockRow("Price").ToString
                    item.quantity = StockRow("UOMQty").ToString
                    item.discountPercentage = If(StockRow("ItemAmount") = 0, 0, StockRow("Discount") / If(StockRow("ItemAmount") < 0, StockRow("ItemAmount") * -1, StockRow("ItemAmount")) * 100)
                    item.enterPrice = StockRow("Price").ToString
                    item.salesPerson = CSMRow("SalesManCodeName").ToString
                    SubmitSales.sale.items.Add(item)
                Next

                ' All payment rows are sent with their amounts as stored, without the Math.Abs
                ' used by XilnexSalesAddPayment.
                For Each PymtRow As DataRow In DS.Tables(2).Rows
                    Dim PaymentLine As New SmartXilnexStore_SalesAPI_SalesReturn_Data_Collections

                    PaymentLine.clientId = ClientID
                    PaymentLine.amount = PymtRow("Amount").ToString

                    PaymentLine.method = PymtRow("acXilnexPaymentMethodID").ToString
                    PaymentLine.reference = PymtRow("AcPaymentDesc").ToString
                    If PymtRow("PaymentType").ToString = "Cash" Then
                        PaymentLine.change = CSMRow("Change").ToString
                    End If
                    Dim xcard As New SmartXilnexStore_SalesAPI_CreateSalesInvoice_Data_Collections_Xcard
                    xcard.cardNumber = PymtRow("CardNo").ToString
                    xcard.cardPin = PymtRow("ApprovalCode").ToString
                    PaymentLine.xCard = xcard
                    PaymentLine.paymentDate = Convert.ToDateTime(PymtRow("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    PaymentLine.tenderAmount = PymtRow("Amount").ToString

                    PaymentLine.businessDate = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    PaymentLine.receivedByCashierName = CSMRow("Cashier").ToString

                    SubmitSales.sale.collections.Add(PaymentLine)
                Next


                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitSales)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' On success this return document's AcXilnexSalesSubmit row receives the id the
                ' return call reports, in the same columns the invoice step fills.
                If Manager.DoSalesAPI_SalesReturn(param_json, Api_CreateSalesReturnParams, Api_CreateSalesReturnResponse, Api_CreateSalesReturnResponse_JsonString, Api_CreateSalesReturnErrorMessage) Then
                    ResStatus = Api_CreateSalesReturnResponse.status
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("XilnexDocumentNo", Api_CreateSalesReturnResponse.data.sale.id, True)
                        .SetParameter("ResponseStatus", ResStatus, True) 'Success or Fail
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                Else
                    ' On failure only the timestamp moves, and the return is logged with an empty
                    ' status.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                End If

                '#Region "SendLogging"
                Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                With SubmitSalesHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_CreateSalesReturnResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CreateSalesReturnParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CreateSalesReturnErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitSalesHistory.ExecuteNonQueryCommand()
                '#End Region

            End If

        End If

    End Sub

    '#Region "Xilnex API - Sales Order"

    Public Sub XilnexSalesOrderSubmit(Documentno As String)
        ' Creates a remote sales order with status Open for a deposit document, sending its items
        ' and only its deposit payments. The data is loaded by document number and, when that
        ' gives no header row, by receipt number. On success the order id goes to
        ' AcXilnexDepositSalesSubmit, and the remote item and payment ids are stored in
        ' AcXilnexDepositSalesSubmitStockList and AcXilnexDepositSalesPaymentList, keyed by the
        ' remarks sent. Later order methods find the order through the
        ' CurrentXilnexDepositDocumentNo column of their own data load.
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            ' Same outlet mapping lookup as the other methods; no mapping means no order and no
            ' log.
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then

                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter

                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_CreateDepositOrderParams As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Params
                Dim Api_CreateDepositOrderResponse As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Response = Nothing

                Dim Api_CreateDepositOrderErrorMessage As String = ""
                Dim Api_CreateDepositOrderResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexCashSalesByDocNo " & stQuotedStr(Documentno.ToString)
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                ' Falls back to pfGetXilnexCashSalesByReceiptNo with the same input when the
                ' document-number lookup gives no header row. DS.Clear removes the first attempt's
                ' rows so only the fallback's rows remain. If both lookups are empty, the Rows(0)
                ' read below throws.
                If DS.Tables(0).Rows.Count = 0 Then
                    sql = "Exec pfGetXilnexCashSalesByReceiptNo " & stQuotedStr(Documentno.ToString)
                    da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                    DS.Clear()
                    da.Fill(DS, "Xilnex Cash Sales")
                    da.Dispose()
                End If
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString
                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")


                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)


                '#Region "API - Sales Order Submit"

                Dim SubmitOrder As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder

                SubmitOrder.salesOrder.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitOrder.salesOrder.cashier = CSMRow("Cashier").ToString
                ' The order is created as Open; XilnexSalesOrderUpdate later sends it as Confirmed
                ' and XilnexSalesOrdertoSalesInvoice as COMPLETED.
                SubmitOrder.salesOrder.status = "Open"
                SubmitOrder.salesOrder.outlet = OutletID
                SubmitOrder.salesOrder.confirmOutlet = OutletID
                SubmitOrder.salesOrder.customField3 = CSMRow("DocumentNo")
                SubmitOrder.salesOrder.salesOrderPerson = CSMRow("SalesManCodeName").ToString
                SubmitOrder.salesOrder.clientId = ClientID

                ' Items are built as in the invoice, with the same remark format and discount
                ' formula, so the item ids in the response can be tied back to local lines.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Item
                    item.itemId = StockRow("StockID").ToString
                    item.prioritizedByItemId = StockRow("StockID").ToString
                    item.quantity = StockRow("UOMQty").ToString
                    item.discountPercentage = If(StockRow("ItemAmount") = 0, 0, StockRow("Discount") / If(StockRow("ItemAmount") < 0, StockRow("ItemAmount") * -1, StockRow("ItemAmount")) * 100)
                    item.enterPrice = StockRow("Price").ToString
                    item.date = Convert.ToDateTime(StockRow("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    item.remark = StockRow("DocumentNo").ToString & "," & StockRow("ItemNo").ToString

                    SubmitOrder.salesOrder.salesOrderItems.Add(item)
                Next
                ' Only payment rows with a non-empty DepositNo go into the order.
                ' XilnexSalesOrderUpdate sends the rows with an empty DepositNo and a non-zero
                ' amount.
                For Each PymtRow As DataRow In DS.Tables(2).Rows
                    If PymtRow("DepositNo").ToString <> "" Then
                        Dim PaymentLine As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collections
                        PaymentLine.clientId = ClientID
                        PaymentLine.amount = PymtRow("Amount").ToString
                        PaymentLine.method = PymtRow("acXilnexPaymentMethodID").ToString
                        If PymtRow("PaymentType").ToString = "Cash" Then
                            PaymentLine.change = CSMRow("Change").ToString
                        End If
                        Dim xcard As New SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collection_Xcard
                        xcard.cardNumber = PymtRow("CardNo").ToString
                        xcard.cardPin = PymtRow("ApprovalCode").ToString
                        PaymentLine.xCard = xcard
                        ' Payment remarks use the same 'DocumentNo,ItemNo' form, so each payment
                        ' id in the response can be stored against its local payment line in
                        ' AcXilnexDepositSalesPaymentList.
                        PaymentLine.remark = PymtRow("DocumentNo").ToString & "," & PymtRow("ItemNo").ToString
                        PaymentLine.paymentDate = Convert.ToDateTime(PymtRow("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.tenderAmount = PymtRow("Amount").ToString
                        If PymtRow("DepositNo").ToString <> "" Then
                            PaymentLine.isDeposit = "true"
                        End If
                        PaymentLine.businessDate = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.receivedByCashierName = CSMRow("Cashier").ToString
                        PaymentLine.reference = PymtRow("AcPaymentDesc").ToString
                        SubmitOrder.salesOrder.collections.Add(PaymentLine)
                    End If
                Next

                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitOrder)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' Unlike the voucher and shipment calls, this call takes OutletID as its first
                ' argument.
                If Manager.DoSalesOrderAPI_CreateSalesOrder(OutletID, param_json, Api_CreateDepositOrderParams, Api_CreateDepositOrderResponse, Api_CreateDepositOrderResponse_JsonString, Api_CreateDepositOrderErrorMessage) Then
                    ResStatus = Api_CreateDepositOrderResponse.status
                    ' Only the order id and date are written to the deposit row; ResStatus is kept
                    ' for the history row but not stored here.
                    Dim SubmitOrderUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set XilnexDepositDocumentno = @XilnexDepositDocumentno#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitOrderUpdate
                        .SetParameter("XilnexDepositDocumentno", Api_CreateDepositOrderResponse.data.salesOrder.id, True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitOrderUpdate.ExecuteNonQueryCommand()
                    ' One AcXilnexDepositSalesSubmitStockList row is inserted per returned item,
                    ' keyed by the remark's document and item numbers.
                    ' XilnexUpdateDepositStockList later matches these rows by order id and
                    ' order-line id to fill in the sale ids.
                    Dim StockList As List(Of SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Item) = Api_CreateDepositOrderResponse.data.salesOrder.salesOrderItems
                    For Each Stock As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Item In StockList

                        Dim InsertStockList As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitStockList (XilnexDepositOrderID,XilnexDepositOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexDepositOrderID#s,@XilnexDepositOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        With InsertStockList
                            .SetParameter("XilnexDepositOrderID", Api_CreateDepositOrderResponse.data.salesOrder.id, True)
                            .SetParameter("XilnexDepositOrderItemID", Stock.id, True)
                            .SetParameter("AcXilnexItemID", Stock.itemId, True)
                            .SetParameter("Documentno", Stock.remark.Split(",")(0), True)
                            .SetParameter("ItemNo", Stock.remark.Split(",")(1), True)
                        End With
                        InsertStockList.ExecuteNonQueryCommand()

                    Next
                    ' Update Payment List
                    Dim PaymentList As List(Of SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collections) = Api_CreateDepositOrderResponse.data.salesOrder.collections
                    ' Each returned collection is stored as a Documentno, ItemNo and
                    ' XilnexPaymentID row recovered from its remark; a collection whose remark has
                    ' no comma throws on the split.
                    For Each payment As SmartXilnexStore_SalesOrderAPI_CreateSalesOrder_Data_Collections In PaymentList

                        Dim InsertPaymentList As New SmartPOSCommand("Insert Into AcXilnexDepositSalesPaymentList (Documentno,ItemNo,XilnexPaymentID) Values ( @Documentno#s,@ItemNo#s,@XilnexPaymentID#s )")
                        With InsertPaymentList
                            .SetParameter("Documentno", payment.remark.Split(",")(0), True)
                            .SetParameter("ItemNo", payment.remark.Split(",")(1), True)
                            .SetParameter("XilnexPaymentID", payment.id, True)
                        End With
                        InsertPaymentList.ExecuteNonQueryCommand()

                    Next
                Else
                    ' On failure only the date changes, so the deposit row keeps no order id.
                    Dim SubmitOrderUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitOrderUpdate
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitOrderUpdate.ExecuteNonQueryCommand()
                End If


                '#Region "SendLogging"

                Dim SubmitOrderHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                ' History goes to AcXilnexDepositSalesSubmitHist for both outcomes. The URL is
                ' built with an empty outlet even though OutletID was passed to the call.
                With SubmitOrderHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_CreateDepositOrderResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CreateDepositOrderParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CreateDepositOrderErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitOrderHistory.ExecuteNonQueryCommand()
                '#End Region


            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves a held sales order forward. It sends the order again as Confirmed with the payments
    ''' that have no DepositNo, then converts it to an invoice through
    ''' XilnexSalesOrdertoSalesInvoice. HoldSalesDocumentno identifies the deposit row and is loaded
    ''' through pfGetXilnexDepositSalesByReceiptNo; CurrentDocumentno is passed through to the
    ''' conversion. IsSubmitUpdate = 'Y' records a successful update, so a later call skips straight
    ''' to the conversion. Every path ends in Exit Sub, and history is written for both outcomes.
    ''' </summary>
    Public Sub XilnexSalesOrderUpdate(HoldSalesDocumentno As String, CurrentDocumentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")
        Dim CheckXilnexSalesSubmitted As DataTable
        If paramTable.Rows.Count > 0 Then
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then
                ' The flag is checked before any data load, so a retry after a successful update
                ' costs only this query before the conversion step.
                CheckXilnexSalesSubmitted = OpenSql("Select * from AcXilnexDepositSalesSubmit where documentno = " & stQuotedStr(HoldSalesDocumentno) & " and IsSubmitUpdate = 'Y'")
                If CheckXilnexSalesSubmitted.Rows.Count > 0 Then
                    XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno, CurrentDocumentno)
                    Exit Sub
                End If

                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter

                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_UpdateDepositOrderParams As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Params
                Dim Api_UpdateDepositOrderResponse As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Response = Nothing

                Dim Api_UpdateDepositOrderErrorMessage As String = ""
                Dim Api_UpdateDepositOrderResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(HoldSalesDocumentno.ToString)
                ' The data is loaded by receipt number through the deposit procedure, so CSMRow
                ' below describes the held order.
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString
                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")


                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)


                '#Region "API - Sales Order Update"
                Api_UpdateDepositOrderParams.id = CSMRow("CurrentXilnexDepositDocumentNo").ToString
                ' The order to update is named only through Api_UpdateDepositOrderParams.id, taken
                ' from CurrentXilnexDepositDocumentNo; the body itself carries no order id.
                Dim UpdateSalesOrder As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID
                UpdateSalesOrder.salesOrder.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                UpdateSalesOrder.salesOrder.cashier = CSMRow("Cashier").ToString
                ' Confirmed moves the order past the Open status it was created with.
                UpdateSalesOrder.salesOrder.status = "Confirmed"
                UpdateSalesOrder.salesOrder.outlet = OutletID
                UpdateSalesOrder.salesOrder.confirmOutlet = OutletID
                UpdateSalesOrder.salesOrder.customField3 = CSMRow("DocumentNo")
                UpdateSalesOrder.salesOrder.salesOrderPerson = CSMRow("SalesManCodeName").ToString
                UpdateSalesOrder.salesOrder.clientId = ClientID

                ' The full item list is sent again; after success the stock-list rows are replaced
                ' from the response.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Item
                    item.itemId = StockRow("StockID").ToString
                    item.prioritizedByItemId = StockRow("StockID").ToString
                    item.quantity = StockRow("UOMQty").ToString
                    item.discountPercentage = If(StockRow("ItemAmount") = 0, 0, StockRow("Discount") / If(StockRow("ItemAmount") < 0, StockRow("ItemAmount") * -1, StockRow("ItemAmount")) * 100)
                    item.enterPrice = StockRow("Price").ToString
                    item.date = Convert.ToDateTime(StockRow("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    item.remark = StockRow("DocumentNo").ToString & "," & StockRow("ItemNo").ToString

                    UpdateSalesOrder.salesOrder.salesOrderItems.Add(item)
                Next
                For Each PymtRow As DataRow In DS.Tables(2).Rows
                    ' VB reads this as (Not (Amount = 0)) And (DepositNo = ""), because
                    ' comparisons bind tighter than Not. So only non-zero payments without a
                    ' DepositNo are sent, leaving out the deposit lines already on the order. For
                    ' example, a row of 50 with DepositNo set is skipped, a row of 0 is skipped,
                    ' and a row of 120 with no DepositNo is sent.
                    If Not PymtRow("Amount") = 0 And PymtRow("DepositNo").ToString = "" Then

                        Dim PaymentLine As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collections
                        PaymentLine.clientId = ClientID
                        PaymentLine.amount = PymtRow("Amount").ToString
                        PaymentLine.method = PymtRow("acXilnexPaymentMethodID").ToString
                        If PymtRow("PaymentType").ToString = "Cash" Then
                            PaymentLine.change = CSMRow("Change").ToString
                        End If
                        Dim xcard As New SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Collection_Xcard
                        xcard.cardNumber = PymtRow("CardNo").ToString
                        xcard.cardPin = PymtRow("ApprovalCode").ToString
                        PaymentLine.xCard = xcard
                        PaymentLine.paymentDate = Convert.ToDateTime(PymtRow("DepositTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.tenderAmount = PymtRow("Amount").ToString
                        If PymtRow("DepositNo").ToString <> "" Then
                            PaymentLine.isDeposit = "true"
                            PaymentLine.id = If(PymtRow("XilnexPaymentID").ToString = "", 0, PymtRow("XilnexPaymentID"))
                        End If
                        PaymentLine.businessDate = Convert.ToDateTime(CSMRow("DocumentDate")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                        PaymentLine.receivedByCashierName = CSMRow("Cashier").ToString
                        PaymentLine.reference = PymtRow("AcPaymentDesc").ToString
                        UpdateSalesOrder.salesOrder.collections.Add(PaymentLine)
                    End If
                Next

                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(UpdateSalesOrder)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' This call also receives OutletID as its first argument, like the order creation.
                If Manager.DoSalesOrderAPI_UpdateSalesOrder(OutletID, param_json, Api_UpdateDepositOrderParams, Api_UpdateDepositOrderResponse, Api_UpdateDepositOrderResponse_JsonString, Api_UpdateDepositOrderErrorMessage) Then
                    ResStatus = Api_UpdateDepositOrderResponse.status
                    ' IsSubmitUpdate = 'Y' is written before the stock list is rebuilt, so even if
                    ' a later step here throws, the next call skips the update.
                    Dim SubmitOrderUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsSubmitUpdate = @IsSubmitUpdate#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitOrderUpdate
                        .SetParameter("IsSubmitUpdate", "Y", True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    End With
                    SubmitOrderUpdate.ExecuteNonQueryCommand()
                    Dim StockList As List(Of SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Item) = Api_UpdateDepositOrderResponse.data.salesOrder.salesOrderItems
                    ' Deletes the order's existing stock-list rows before inserting the ones in
                    ' the response, so the table follows the updated order; without the delete,
                    ' each update would add another copy of every line.
                    Dim DeleteStockList As New SmartPOSCommand(" Delete From AcXilnexDepositSalesSubmitStockList where Documentno = @Documentno#s")
                    With DeleteStockList
                        .SetParameter("Documentno", HoldSalesDocumentno, True)
                    End With
                    DeleteStockList.ExecuteNonQueryCommand()
                    For Each Stock As SmartXilnexStore_SalesOrderAPI_UpdateSalesOrderByID_Data_Item In StockList

                        Dim InsertStockList As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitStockList (XilnexDepositOrderID,XilnexDepositOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexDepositOrderID#s,@XilnexDepositOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        With InsertStockList
                            .SetParameter("XilnexDepositOrderID", Api_UpdateDepositOrderResponse.data.salesOrder.id, True)
                            .SetParameter("XilnexDepositOrderItemID", Stock.id, True)
                            .SetParameter("AcXilnexItemID", Stock.itemId, True)
                            ' Documentno is set to HoldSalesDocumentno instead of the remark's
                            ' first part, so the new rows match the delete above; ItemNo still
                            ' comes from the remark.
                            .SetParameter("Documentno", HoldSalesDocumentno, True)
                            .SetParameter("ItemNo", Stock.remark.Split(",")(1), True)
                        End With
                        InsertStockList.ExecuteNonQueryCommand()

                    Next
                    ' Success is logged here, before the conversion call, because this branch
                    ' exits afterwards and never reaches the history insert below.
                    Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    With SubmitSalesHistory
                        .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                        .SetParameter("SubmitJSONString", param_json, True)
                        .SetParameter("ResponseJSONString", Api_UpdateDepositOrderResponse_JsonString, True)
                        .SetParameter("SubmitURL", Manager.URL(Api_UpdateDepositOrderParams.APIEndPoint, ""), True)
                        .SetParameter("ResponseStatus", ResStatus, True)
                        .SetParameter("ErrorMessage", Api_UpdateDepositOrderErrorMessage.ToString, True)
                        .SetParameter("AttemptDate", Date.Now)
                    End With
                    SubmitSalesHistory.ExecuteNonQueryCommand()
                    ' The conversion runs only after a successful update;
                    ' XilnexSalesOrdertoSalesInvoice logs its own outcome separately.
                    XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno, CurrentDocumentno)
                    '#End Region
                    Exit Sub
                Else
                    Dim SubmitOrderUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitOrderUpdate
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    End With
                    SubmitOrderUpdate.ExecuteNonQueryCommand()
                End If


                ' Reached only on failure, since the success branch exits; ResStatus is still
                ' empty at this point.
                Dim SubmitSalesHistoryFail As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                With SubmitSalesHistoryFail
                    .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_UpdateDepositOrderResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_UpdateDepositOrderParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_UpdateDepositOrderErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitSalesHistoryFail.ExecuteNonQueryCommand()
                '#End Region
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Converts a held sales order into a sales invoice and finishes the follow-up steps for the
    ''' sale that closed it. Order and items are loaded for HoldSalesDocumentno. On success, the
    ''' returned sales id is written both to the held document's deposit row and to
    ''' CurrentDocumentno's AcXilnexSalesSubmit row. Then, in order, the deposit stock list is
    ''' refreshed with the new sale's item ids, voucher payments are queued and redeemed under
    ''' CurrentDocumentno, and a shipment is queued and sent for CurrentDocumentno. On failure both
    ''' completion flags are set to 'N', and history is logged either way.
    ''' </summary>
    Public Sub XilnexSalesOrdertoSalesInvoice(HoldSalesDocumentno As String, CurrentDocumentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then

                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter

                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_SalesOrderToSalesparams As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Params
                Dim Api_SalesOrderToSalesResponse As SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Response = Nothing

                Dim Api_SalesOrderToSalesparams_JsonString As String = ""
                Dim Api_SalesOrderToSalesResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(HoldSalesDocumentno.ToString)
                ' The data is loaded by receipt number, so table 2 holds the held order's payment
                ' lines, and those lines drive the voucher step below.
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString
                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")


                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)


                '#Region "API - Sales Order to Sales"
                Api_SalesOrderToSalesparams.id = CSMRow("CurrentXilnexDepositDocumentNo").ToString
                ' The order id and outlet travel in Api_SalesOrderToSalesparams, while the body
                ' repeats the id in salesOrder.id.
                Api_SalesOrderToSalesparams.outlet = OutletID
                Dim SubmitSales As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice
                SubmitSales.salesOrder.id = CSMRow("CurrentXilnexDepositDocumentNo").ToString
                SubmitSales.salesOrder.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitSales.salesOrder.cashier = CSMRow("Cashier").ToString
                ' COMPLETED is upper case here and in XilnexSalesOrderCancel, unlike the
                ' mixed-case statuses of the other payloads.
                SubmitSales.salesOrder.status = "COMPLETED"
                SubmitSales.salesOrder.outlet = OutletID
                SubmitSales.salesOrder.confirmOutlet = OutletID
                SubmitSales.salesOrder.customField3 = CSMRow("DocumentNo")
                SubmitSales.salesOrder.salesOrderPerson = CSMRow("SalesManCodeName").ToString
                SubmitSales.salesOrder.clientId = ClientID

                ' Items are addressed by CurrentXilnexDepositOrderItemID from the item table and
                ' added to salesItems rather than salesOrderItems.
                For Each StockRow As DataRow In DS.Tables(1).Rows
                    Dim item As New SmartXilnexStore_SalesOrderAPI_PostSalesOrdertoInvoice_Data_Item
                    item.itemId = StockRow("CurrentXilnexDepositOrderItemID").ToString
                    item.quantity = StockRow("UOMQty").ToString
                    item.discountPercentage = If(StockRow("ItemAmount") = 0, 0, StockRow("Discount") / If(StockRow("ItemAmount") < 0, StockRow("ItemAmount") * -1, StockRow("ItemAmount")) * 100)
                    item.enterPrice = StockRow("Price").ToString
                    item.date = Convert.ToDateTime(StockRow("CreateDate").ToString).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                    item.remark = StockRow("DocumentNo").ToString & "," & StockRow("ItemNo").ToString

                    SubmitSales.salesOrder.salesItems.Add(item)
                Next

                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitSales)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' The last argument sits where the other manager calls take the error message, and
                ' it is logged below in the ErrorMessage column under its own name.
                If Manager.DoSalesOrderAPI_PostSalesOrdertoInvoice(OutletID, param_json, Api_SalesOrderToSalesparams, Api_SalesOrderToSalesResponse, Api_SalesOrderToSalesResponse_JsonString, Api_SalesOrderToSalesparams_JsonString) Then
                    ResStatus = Api_SalesOrderToSalesResponse.status
                    ' IsCompletedSales and IsPostToSalesInvoice are set together, and
                    ' XilnexDocumentNo receives the returned salesId rather than an order id.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsCompletedSales = @IsCompletedSales#s,IsPostToSalesInvoice = @IsPostToSalesInvoice#s,XilnexDocumentNo = @XilnexDocumentNo#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsCompletedSales", "Y", True)
                        .SetParameter("IsPostToSalesInvoice", "Y", True)
                        .SetParameter("XilnexDocumentNo", Api_SalesOrderToSalesResponse.data.salesId, True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()

                    ' Writes the same salesId to the current sale's AcXilnexSalesSubmit row, which
                    ' XilnexVoucherSubmit reads as salesId, so this must run before the voucher
                    ' step below.
                    Dim SubmitSalesInvoiceUpdate As New SmartPOSCommand("Update AcXilnexSalesSubmit Set XilnexDocumentNo = @XilnexDocumentNo#s, ResponseStatus = @ResponseStatus#s, LastSubmitedTime = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesInvoiceUpdate
                        .SetParameter("XilnexDocumentNo", Api_SalesOrderToSalesResponse.data.salesId, True)
                        .SetParameter("ResponseStatus", ResStatus, True) 'Success or Fail
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", CurrentDocumentno, True)
                    End With
                    SubmitSalesInvoiceUpdate.ExecuteNonQueryCommand()
                    ' Refreshes the held order's stock-list rows with the new sale's ids and
                    ' inserts AcXilnexSalesSubmitStockList rows. Its Boolean result is not used
                    ' here, so a failed refresh does not stop the voucher and shipment steps;
                    ' XilnexShipmentSubmit tries the refresh again if it finds no rows for
                    ' CurrentDocumentno.
                    XilnexUpdateDepositStockList(HoldSalesDocumentno)
                    Dim HaveVoucher As Boolean = False
                    ' Voucher rows are keyed by CurrentDocumentno but take ItemNo from the held
                    ' order's payment lines.
                    For Each PymtRow As DataRow In DS.Tables(2).Rows
                        If PymtRow("PaymentType").ToString = "INCARDVC" Then 'Voucher
                            Dim InsertVoucher As New SmartPOSCommand("Insert Into AcXilnexVoucherSubmit (DocumentNo,AccsmPaymentItemNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@AccsmPaymentItemNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                            With InsertVoucher
                                .SetParameter("DocumentNo", CurrentDocumentno, True)
                                .SetParameter("AccsmPaymentItemNo", PymtRow("ItemNo").ToString, True)
                                .SetParameter("SubmitStatus", "", True)
                                .SetParameter("LastSubmittedDate", Date.Now)
                            End With
                            InsertVoucher.ExecuteNonQueryCommand()
                            HaveVoucher = True
                        End If
                    Next


                    ' Redemption runs once, after all voucher rows are inserted, and finds them by
                    ' CurrentDocumentno.
                    If HaveVoucher Then
                        XilnexVoucherSubmit(CurrentDocumentno)
                    End If

                    ' Already full paid and confirmed.
                    Dim InsertShipment As New SmartPOSCommand("Insert Into AcXilnexShipmentSubmit (DocumentNo,SubmitStatus ,LastSubmittedDate  ) Values ( @DocumentNo#s,@SubmitStatus#s ,@LastSubmittedDate#t )")
                    With InsertShipment
                        .SetParameter("DocumentNo", CurrentDocumentno, True)
                        .SetParameter("SubmitStatus", "", True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                    End With
                    InsertShipment.ExecuteNonQueryCommand()
                    XilnexShipmentSubmit(CurrentDocumentno)

                    '#End Region
                Else
                    ' On failure both flags are reset to 'N' and AcXilnexSalesSubmit is left
                    ' untouched.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsCompletedSales = @IsCompletedSales#s,IsPostToSalesInvoice = @IsPostToSalesInvoice#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsCompletedSales", "N", True)
                        .SetParameter("IsPostToSalesInvoice", "N", True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                End If


                ' Logged under the held document number for both outcomes.
                Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                With SubmitSalesHistory
                    .SetParameter("DocumentNo", HoldSalesDocumentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_SalesOrderToSalesResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_SalesOrderToSalesparams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_SalesOrderToSalesparams_JsonString.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitSalesHistory.ExecuteNonQueryCommand()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancels the remote sales order of a deposit document on refund. The order id comes from
    ''' CurrentXilnexDepositDocumentNo in the data loaded through pfGetXilnexDepositSalesByDocNo. A
    ''' cancellation block gives the cashier, the outlet and a remark built from the document
    ''' number. No items or payments are sent. IsToRefundDeposit is set to 'Y' whether or not the
    ''' call succeeds; only success also stores RefundReceiptNo.
    ''' </summary>
    Public Sub XilnexSalesOrderCancel(Documentno As String)
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then

                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter

                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_CancelSalesOrderParams As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Params
                Dim Api_CancelSalesOrderResponse As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Response = Nothing

                Dim Api_CancelSalesOrderErrorMessage As String = ""
                Dim Api_CancelSalesOrderResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexDepositSalesByDocNo " & stQuotedStr(Documentno.ToString)
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString
                Dim PaymentSelection As DataRow() = DS.Tables(2).Select("AcPaymentcode = 'P00018'")


                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)


                '#Region "API - Sales Order Cancel"
                Api_CancelSalesOrderParams.id = CSMRow("CurrentXilnexDepositDocumentNo").ToString

                Dim SubmitCancel As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder
                SubmitCancel.salesOrder.id = CSMRow("CurrentXilnexDepositDocumentNo").ToString
                SubmitCancel.salesOrder.dateTime = Convert.ToDateTime(CSMRow("DocumentTime")).ToString("yyyy-MM-ddTHH:mm:ss.fffZ")
                SubmitCancel.salesOrder.cashier = CSMRow("Cashier").ToString
                ' The status sent is COMPLETED even in this cancel request; the cancellation
                ' details go in cancellationInfo.
                SubmitCancel.salesOrder.status = "COMPLETED"
                SubmitCancel.salesOrder.outlet = OutletID
                SubmitCancel.salesOrder.confirmOutlet = OutletID
                SubmitCancel.salesOrder.customField3 = CSMRow("DocumentNo")
                SubmitCancel.salesOrder.salesOrderPerson = CSMRow("SalesManCodeName").ToString
                SubmitCancel.salesOrder.clientId = ClientID

                Dim CancelInfo As New SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_CancellationInfo
                CancelInfo.cancelBy = CSMRow("Cashier").ToString
                CancelInfo.cancelOutlet = OutletID
                ' The remark is 'Refund - ' followed by the header's DocumentNo, for example
                ' 'Refund - D7'.
                CancelInfo.cancelRemark = "Refund - " & CSMRow("DocumentNo").ToString
                SubmitCancel.salesOrder.cancellationInfo = CancelInfo

                Dim param_json As String = Newtonsoft.Json.JsonConvert.SerializeObject(SubmitCancel)
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                If Manager.DoSalesOrderAPI_CancelSalesOrder(OutletID, param_json, Api_CancelSalesOrderParams, Api_CancelSalesOrderResponse, Api_CancelSalesOrderResponse_JsonString, Api_CancelSalesOrderErrorMessage) Then
                    ResStatus = Api_CancelSalesOrderResponse.status
                    ' RefundReceiptNo takes the header's DocumentNo, the same value used in the
                    ' cancel remark, while the row is matched by the Documentno argument.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s,RefundReceiptNo = @RefundReceiptNo#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsToRefundDeposit", "Y", True)
                        .SetParameter("RefundReceiptNo", CSMRow("DocumentNo").ToString, True)
                        .SetParameter("DocumentNo", Documentno, True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                Else
                    ' On failure the refund flag is still set and RefundReceiptNo is left as it
                    ' was, so IsToRefundDeposit alone does not show whether the remote cancel went
                    ' through.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set IsToRefundDeposit = @IsToRefundDeposit#s, LastSubmittedDate = @LastSubmittedDate#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("IsToRefundDeposit", "Y", True)
                        .SetParameter("LastSubmittedDate", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()
                End If


                ' Logged to the deposit history table for both outcomes, with an empty outlet in
                ' the URL.
                Dim SubmitCancelHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                With SubmitCancelHistory
                    .SetParameter("DocumentNo", Documentno, True)
                    .SetParameter("SubmitJSONString", param_json, True)
                    .SetParameter("ResponseJSONString", Api_CancelSalesOrderResponse_JsonString, True)
                    .SetParameter("SubmitURL", Manager.URL(Api_CancelSalesOrderParams.APIEndPoint, ""), True)
                    .SetParameter("ResponseStatus", ResStatus, True)
                    .SetParameter("ErrorMessage", Api_CancelSalesOrderErrorMessage.ToString, True)
                    .SetParameter("AttemptDate", Date.Now)
                End With
                SubmitCancelHistory.ExecuteNonQueryCommand()
                '#End Region

            End If
        End If

    End Sub
    ''' <summary>
    ''' Fetches the item ids of the remote sale created from a deposit order, records them locally
    ''' and returns True on success. The data is loaded by receipt number, and the sale is fetched
    ''' by the header's CurrentXilnexDocumentNo. Each returned item updates the matching
    ''' AcXilnexDepositSalesSubmitStockList row with the sale and sale-line ids, and is also
    ''' inserted into AcXilnexSalesSubmitStockList from its remark. XilnexShipmentSubmit and
    ''' XilnexSalesReturn stop when it returns False.
    ''' </summary>
    Public Function XilnexUpdateDepositStockList(Documentno As String) As Boolean
        Dim paramTable As DataTable = OpenSql("Select * from AcXilnexStore where IsActive = 'Y'")

        If paramTable.Rows.Count > 0 Then
            Dim LocationID As DataTable = OpenSql(" Select axsla.*, axo.Xilnex_LocationName from acxilnexStorelocationas axsla join acxilnexOutlet axo on axsla.acXilnexOutletID = axo.AcXilnexOutletID where AcXilnexStoreID = " & stQuotedStr(paramTable.Rows(0)("AcXilnexStoreID").ToString))

            If LocationID.Rows.Count > 0 Then

                Dim OutletID As String = LocationID.Rows(0)("Xilnex_LocationName").ToString
                Dim DS As New DataSet
                Dim sql As String
                Dim da As SqlClient.SqlDataAdapter

                Dim ClientID As String
                Dim XilnexStore As SmartXilnexStore = New SmartXilnexStore(paramTable.Rows(0))
                Dim Manager As SmartXilnexManager = New SmartXilnexManager(XilnexStore)

                Dim Api_GetSalesParams As New SmartXilnexStore_SalesAPI_GetSalesByID_Params
                Dim Api_GetSalesResponse As SmartXilnexStore_SalesAPI_GetSalesByID_Response = Nothing

                Dim Api_GetSalesErrorMessage As String = ""
                Dim Api_GetSalesResponse_JsonString As String = ""

                'Get Data
                sql = "Exec pfGetXilnexDepositSalesByReceiptNo " & stQuotedStr(Documentno.ToString)
                da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
                DS.Clear()
                da.Fill(DS, "Xilnex Cash Sales")
                da.Dispose()
                '#End Region

                ClientID = DS.Tables(0).Rows(0)("ClientID").ToString


                Dim CSMRow As DataRow = DS.Tables(0).Rows(0)


                ' The sale is looked up by CurrentXilnexDocumentNo; if that column is empty, the
                ' request carries an empty id.
                Api_GetSalesParams.id = CSMRow("CurrentXilnexDocumentNo").ToString
                'Check to see if the stock list is persist with the xilnex list
                Dim CheckStockList As DataRow() = DS.Tables(1).Select("IsNull(CurrentXilnexOrderItemID ,'') = '' and isnull(CurrentXilnexOrderID ,'') = ''")
                Dim acc As New SmartIMSConnectionLib.SmartAccErrMsgList
                Dim ResStatus As String = String.Empty

                ' This lookup sends no body, so SubmitJSONString is logged as an empty string for
                ' both outcomes.
                If Manager.DoSalesAPI_GetSalesByID(Api_GetSalesParams, Api_GetSalesResponse, Api_GetSalesResponse_JsonString, Api_GetSalesErrorMessage) Then
                    ResStatus = Api_GetSalesResponse.status
                    Dim StockList As List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item) = Api_GetSalesResponse.data.sale.items
                    For Each Stock As SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item In StockList
                        ' Matches the deposit stock-list row whose XilnexDepositOrderID and
                        ' XilnexDepositOrderItemID equal the item's salesOrderId and
                        ' salesOrderItemId; an item with no matching row updates nothing.
                        Dim UpdateStockList As New SmartPOSCommand("Update AcXilnexDepositSalesSubmitStockList  set XilnexOrderID = @XilnexOrderID#s ,XilnexOrderItemID = @XilnexOrderItemID#s  Where XilnexDepositOrderID = @XilnexDepositOrderID#s and XilnexDepositOrderItemID = @XilnexDepositOrderItemID#s ")
                        With UpdateStockList
                            .SetParameter("XilnexOrderID", Api_GetSalesResponse.data.sale.id, True)
                            .SetParameter("XilnexOrderItemID", Stock.id, True)
                            .SetParameter("XilnexDepositOrderID", Stock.salesOrderId, True)
                            .SetParameter("XilnexDepositOrderItemID", Stock.salesOrderItemId, True)
                        End With
                        UpdateStockList.ExecuteNonQueryCommand()
                    Next

                    ' Walks the same item list a second time to insert sales stock-list rows; each
                    ' successful call inserts one row per item, so a second call for the same
                    ' receipt adds the rows again.
                    Dim StockList2 As List(Of SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item) = Api_GetSalesResponse.data.sale.items
                    For Each Stock As SmartXilnexStore_SalesAPI_GetSalesByID_Response_Data_Item In StockList2

                        Dim InsertStockList As New SmartPOSCommand("Insert Into AcXilnexSalesSubmitStockList (XilnexOrderID,XilnexOrderItemID,AcXilnexItemID ,Documentno ,ItemNo ) Values ( @XilnexOrderID#s,@XilnexOrderItemID#s,@AcXilnexItemID#s ,@Documentno#s ,@ItemNo#s )")
                        With InsertStockList
                            .SetParameter("XilnexOrderID", Api_GetSalesResponse.data.sale.id, True)
                            .SetParameter("XilnexOrderItemID", Stock.id, True)
                            .SetParameter("AcXilnexItemID", Stock.itemId, True)
                            ' Documentno and ItemNo come from the remark on each returned sale
                            ' item; a remark without a comma throws on index 1.
                            .SetParameter("Documentno", Stock.remark.Split(",")(0), True)
                            .SetParameter("ItemNo", Stock.remark.Split(",")(1), True)
                        End With
                        InsertStockList.ExecuteNonQueryCommand()

                    Next
                    Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    With SubmitSalesHistory
                        .SetParameter("DocumentNo", Documentno, True)
                        .SetParameter("SubmitJSONString", "", True)
                        .SetParameter("ResponseJSONString", Api_GetSalesResponse_JsonString, True)
                        .SetParameter("SubmitURL", Manager.URL(Api_GetSalesParams.APIEndPoint, ""), True)
                        .SetParameter("ResponseStatus", ResStatus, True)
                        .SetParameter("ErrorMessage", Api_GetSalesErrorMessage.ToString, True)
                        .SetParameter("AttemptDate", Date.Now)
                    End With
                    SubmitSalesHistory.ExecuteNonQueryCommand()
                    ' True is returned only after the history insert; every other path reaches the
                    ' Return False at the end.
                    Return True
                Else

                    ' On failure the deposit row's date is refreshed, matched by the receipt
                    ' number passed in, and the attempt is logged.
                    Dim SubmitSalesUpdate As New SmartPOSCommand("Update AcXilnexDepositSalesSubmit Set LastSubmittedDate = @LastSubmitedTime#t where DocumentNo = @DocumentNo#s")
                    With SubmitSalesUpdate
                        .SetParameter("LastSubmitedTime", Date.Now)
                        .SetParameter("DocumentNo", Documentno, True)
                    End With
                    SubmitSalesUpdate.ExecuteNonQueryCommand()

                    Dim SubmitSalesHistory As New SmartPOSCommand("Insert Into AcXilnexDepositSalesSubmitHist (DocumentNo,SubmitJSONString,ResponseJSONString ,SubmitURL ,ResponseStatus ,ErrorMessage ,AttemptDate) Values ( @DocumentNo#s,@SubmitJSONString#s,@ResponseJSONString#s ,@SubmitURL#s ,@ResponseStatus#s ,@ErrorMessage#s ,@AttemptDate#t)")
                    With SubmitSalesHistory
                        .SetParameter("DocumentNo", Documentno, True)
                        .SetParameter("SubmitJSONString", "", True)
                        .SetParameter("ResponseJSONString", Api_GetSalesResponse_JsonString, True)
                        .SetParameter("SubmitURL", Manager.URL(Api_GetSalesParams.APIEndPoint, ""), True)
                        .SetParameter("ResponseStatus", ResStatus, True)
                        .SetParameter("ErrorMessage", Api_GetSalesErrorMessage.ToString, True)
                        .SetParameter("AttemptDate", Date.Now)
                    End With
                    SubmitSalesHistory.ExecuteNonQueryCommand()

                End If


            End If
        End If
        ' Reached after a failed fetch, with no active store, or with no outlet mapping.
        Return False
    End Function

    End Class
