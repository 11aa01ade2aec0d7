' Shows, checks and settles a hosted payment link for one sales document. On load the form reads
' the latest stored link for the document. It first looks for a confirmed payment; if there is
' none, it shows the link, or creates a new one when none exists or the old one has expired. A
' payment can be confirmed three ways: by the local status "00", by the remote callback
' repository, or by a direct status query to the payment service. On any of these the shared
' RazerDirectPaymentLinkContainer_frmPayment singleton is filled, the hold-bill controller reloads
' the held sale into frmMain and opens its payment screen, and then the form sets
' IsPaymentLinkPaid and closes. Every failure path resets that singleton so that no stale callback
' data is carried into a later payment.
Imports System.Net
Imports Newtonsoft.Json
Imports TouchFNB.RazerPayDirectPaymentLink.Request

Public Class frmRazerDirectPaymentLink

    ''' <summary>
    ''' Format for the expiry label: two-digit day, abbreviated month name, four-digit year, then
    ''' 12-hour time with an AM/PM designator.
    ''' </summary>
    Public Const RAZER_DATETIME_STRINGFORMAT As String = "dd MMM yyyy - hh:mm:ss tt"

    ''' <summary>
    ''' Set once by the constructor before Load runs. It is the key for every repository lookup, the
    ''' service order id and the held-sale retrieval.
    ''' </summary>
    Private _DocumentNo As String

    ''' <summary>
    ''' Runs a live status query against the payment service. It keeps the owning form so it can
    ''' update the status label, report errors through the form, mark the form paid and close it.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_QueryPaymentLink_Controller

        Private _frm As frmRazerDirectPaymentLink
        Sub New(frm As frmRazerDirectPaymentLink)
            _frm = frm
        End Sub
        ''' <summary>
        ''' Reads the latest local record for its amount, invoiceId and MsgID, then queries the
        ''' service. Only the exact string "TRUE" takes the paid path. Any other value is written
        ''' as-is into the local status, so "FALSE" later displays as "Canceled/Failed" through
        ''' Form_SetDirectPaymentLinkInfo.
        ''' </summary>
        Public Sub DoQueryRazerPaymentLink(documentNo As String)
            Dim PaymentLinkContainer As RazerDirectPaymentLinkContainer_frmPayment = RazerDirectPaymentLinkContainer_frmPayment.GetInstance

            Dim razerPaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            ' When no record exists this is Nothing and the next line throws, which reaches the
            ' general catch in btn_QueryRazerServer_Click.
            Dim rzrPaymentLink As AcCSMRazerDirectPaymentLink = razerPaymentLinkRepo.GetLatestRecordByDocumentNo(documentNo)
            Dim paymentAmount As Decimal = rzrPaymentLink.PaymentAmount

            Dim invoiceId As String = rzrPaymentLink.invoiceId
            Dim MsgID As String = rzrPaymentLink.MsgID
            Dim svc As New RazerDirectPaymentService(frmLogin.ConnectionString)
            ' The currency is fixed to "MYR", the same value CreatePaymentLinkParam sends when the
            ' link is created. A WebException raised here is handled by the caller's dedicated
            ' WebException catch.
            Dim queryPaymentResponse As RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData =
                    svc.GetPaymentQuery(paymentAmount, "MYR", invoiceId, MsgID)

            If queryPaymentResponse.results.paid = "TRUE" Then
                Try
                    ' The container must hold the callback info before DoHoldSalesToPaymentScreen
                    ' opens the payment screen.
                    PaymentLinkContainer.PaymentLinkCallbackInfo = GetCallbackInfoFromQueryResponse(rzrPaymentLink, queryPaymentResponse)
                    ' "00" is the code Form_SetDirectPaymentLinkInfo shows as "Paid", and
                    ' CheckPaymentIsPaidByGalsaroCallback treats it as paid on the next check
                    ' without asking the remote repository.
                    razerPaymentLinkRepo.UpdatePaymentStatusByDocumentNo(documentNo, "00")
                Catch ex As Exception
                    Dim msgFmtt = String.Format("Unable to update Razer Invoicing DirectPaymentLink payment status from Razer server. Error Message:{0}", ex.Message)
                    ' CatchErrorRazerDirectPaymentLink also resets the container. Exiting here
                    ' leaves the form open with IsPaymentLinkPaid still False.
                    _frm.CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
                    Exit Sub
                Finally
                    FuncLib.CloseWaitDialog(_frm)
                End Try
                Try 'The goal to call this as try-catch block is to auto reset the state of RazerDirectPaymentLinkContainerFrmPayment (by never crash), this is way of caller-function avoid manual reset the flag.
                    'Go to Sales -> Hold Sale -> DO Process
                    Dim holdbillGoSaleController As New frmRazerDirectPaymentLink_HoldBillGoSalesController
                    ' The Finally block inside DoHoldSalesToPaymentScreen resets the container and
                    ' undoes the new sale whether or not payment succeeds. This catch only reports
                    ' the error and keeps the form open.
                    holdbillGoSaleController.DoHoldSalesToPaymentScreen(documentNo)
                Catch ex As Exception
                    Dim msgFmtt = String.Format("Unable to get process RazerPayment. Error Message:{0}", ex.Message)
                    _frm.CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
                    Exit Sub
                Finally
                    FuncLib.CloseWaitDialog(_frm)
                End Try

                ' Reached only after the payment screen call has returned without an exception.
                _frm.IsPaymentLinkPaid = True
                _frm.Close()
            Else
                Dim statusCode = queryPaymentResponse.results.paid 'Return status code.
                ' The raw service value becomes the local status, and GetPaymentLinkStatusDisplay
                ' then supplies the text for the label.
                razerPaymentLinkRepo.UpdatePaymentStatusByDocumentNo(documentNo, statusCode)

                ' No payment will follow on this path, so any callback info left in the shared
                ' container is cleared.
                PaymentLinkContainer.Reset()
                Dim paymentStatus As String = razerPaymentLinkRepo.GetPaymentLinkStatusDisplay(documentNo, Nothing)
                Dim msg As String = String.Format("Document '{0}' payment link status is {1}.", documentNo, paymentStatus)
                _frm.lbl_PaymentStatusValue.Text = paymentStatus

                FuncLib.ShowWaitDialog(msg, True, "")
            End If
        End Sub

        ''' <summary>
        ''' Builds a callback-shaped record from the local link and the query result, because a
        ''' status query returns no gateway transaction id; tranID is therefore "N/A". The domain is
        ''' the store setting's MerchantID, or empty when no setting row exists. For example, paid
        ''' "true" or "TRUE" gives status "00", while "FALSE" passes through unchanged. The error
        ''' code and description are copied from the query result.
        ''' </summary>
        Private Function GetCallbackInfoFromQueryResponse(posRazerPaymentLinkInfo As AcCSMRazerDirectPaymentLink, rzrQueryResponse As RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData) As AcRazerDirectPaymentLinkCallback

            Dim Repo As New AcRazerInvoiceStoreRepo(frmLogin.ConnectionString)
            Dim rzrSetting As AcRazerInvoiceStoreSetting = Repo.GetRecord
            Dim result As New AcRazerDirectPaymentLinkCallback()
            result.amount = Convert.ToDouble(posRazerPaymentLinkInfo.PaymentAmount)
            result.tranID = "N/A"
            result.domain = If(rzrSetting IsNot Nothing, rzrSetting.MerchantID, "")
            result.orderid = posRazerPaymentLinkInfo.DocumentNo
            Dim qResult As RazerPayDirectPaymentLink.Request.QueryStatusRequest_ResponseData.DataResult = rzrQueryResponse.results
            result.status = If(qResult.paid.ToUpper = "TRUE", "00", qResult.paid) 'CallbackStatus_Success = "00"
            result.error_code = qResult.error_code
            result.error_desc = qResult.error_desc

            Return result
        End Function


    End Class
    ''' <summary>
    ''' Builds the create-link request from the document's stored header and detail rows, and saves
    ''' the service response as a new local record.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_CreatePaymentLink_Controller

        ''' <summary>
        ''' Combines the POS context (counter, cashier, terminal, create and edit stamps) with the
        ''' response fields into one insert. The record starts as "PENDING" with IsSync "N". The
        ''' whole response is kept as compact JSON, so the raw reply survives even when a field is
        ''' not mapped.
        ''' </summary>
        Public Sub InsertNewDirectPaymentLinkIntoDatabase(responseData As CreatePaymentRequest_ResponseData,
                                                          documentNo As String,
                                                          paymentAmount As Double)
            Dim razerPaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)

            Dim posInfo As New AcCSMRazerDirectPaymentLinkRepo.InsertParam_POSInfo
            posInfo.DocumentNo = documentNo
            posInfo.AcLocationID = DefaultSetting.sDefaultCounter
            posInfo.AcPersonalID = frmLogin.sCashier
            posInfo.AcTerminalID = DefaultSetting.sTerminal
            posInfo.CreateBy = frmLogin.sCashier
            posInfo.CreateDate = Date.Now
            posInfo.EditBy = frmLogin.sCashier
            posInfo.EditDate = Date.Now

            Dim paramPaymentLinkResponse As New AcCSMRazerDirectPaymentLinkRepo.InsertParam_PaymentLinkResponse
            With responseData.results
                paramPaymentLinkResponse.invoiceId = .invoice_id
                paramPaymentLinkResponse.PaymentLink = .pymt_link
                paramPaymentLinkResponse.SmsSendStatus = .sms_send_status
                paramPaymentLinkResponse.ErrorCode = .error_code
                paramPaymentLinkResponse.ErrorDescription = .error_desc
                paramPaymentLinkResponse.MsgID = .MsgID
            End With
            paramPaymentLinkResponse.checksum = responseData.checksum
            ' The created time goes through SetPaymentLinkCreatedDateTime, while the expiry is
            ' assigned directly as the response's expireDateTime.
            paramPaymentLinkResponse.SetPaymentLinkCreatedDateTime(responseData.datetime)
            paramPaymentLinkResponse.PaymentLinkExpiredDateTime = responseData.expireDateTime

            paramPaymentLinkResponse.PaymentStatus = "PENDING"
            ' This is the amount that was sent in the request, so the stored amount matches what
            ' the customer is asked to pay.
            paramPaymentLinkResponse.PaymentAmount = paymentAmount
            paramPaymentLinkResponse.ResponseJson = responseData.ToJson(Formatting.None)
            paramPaymentLinkResponse.IsSync = "N"
            razerPaymentLinkRepo.InsertNewRecord(posInfo, paramPaymentLinkResponse)

        End Sub

        ''' <summary>
        ''' Loads the sales header for the document; Rows(0) throws when the document has no header
        ''' row. The amount is NetAmount + CentBalance - deposit. For example, 100.00 + (-0.02) -
        ''' 20.00 gives 79.98. GenerateNewRazerPaymentLink later stores that same figure.
        ''' </summary>
        Public Function CreatePaymentLinkParam(documentNo As String) As CreatePaymentRequestParam
            Dim rzrParam As New CreatePaymentRequestParam()

            Dim dtCSM As New FNBDataSet.AcCSMDataTable
            frmMain.AcCSMTableAdapter.Fill(dtCSM, documentNo)
            Dim rowHm As DataRow = dtCSM.Rows(0)

            ' Using the document number as the order id ties the link to later lookups. The remote
            ' callback lookup is keyed by _DocumentNo, and the locally built callback records use
            ' DocumentNo as orderid.
            rzrParam.orderid = documentNo '@orderid – (Mandatory) – Order ID in hex pattern. Max length: 100 characters
            Dim fAmount As Double = CDbl(rowHm("NetAmount")) + CDbl(rowHm("CentBalance")) - CDbl(rowHm("deposit"))
            rzrParam.amount = fAmount '@amount - (Mandatory) - Transaction amount to be processed by merchant
            Dim customerInfo As frmRazerDirectPaymentLink_CustomerInfo = GetCustomerInfo(documentNo)
            rzrParam.bill_email = customerInfo.CustomerEmail '@bill_email – Registered Email/ ID of the buyer. Used to send email and SMS notifications. Max length: 250 characters In case this value is a not a valid email address, then 'orderid@razer.merchantdomain.com' will be used as email of buyer. Email in this field will  be automatically updated as the payer email address.
            rzrParam.bill_name = customerInfo.CustomerName '@bill_name – Customer name Encoding: Alpha-Numeric Case-sensitivity allowed? : Yes Max length: 255 characters
            rzrParam.mobile_number = customerInfo.CustomerTelNo '@mobile_number – Customer mobile number that will be used to send SMS notification to customer Format: Numeric Max length: 100 characters
            rzrParam.currency = "MYR"
            rzrParam.email_subject = $"{DefaultSetting.sCompanyName}: Payment for {documentNo}" '@email_subject – Will be used as Subject Title in the email sent to Customer. Merchants can modify this field. Encoding: Alpha-Numeric Case-sensitivity allowed? : Yes Max length: 255 characters If this parameter is not used, default subject of the email will be 'Payment  for order number 6c7f0459945f44aeb390fab1dc49fa1d'.
            ' One product entry is added per detail line of the document; see GetProductItemList.
            rzrParam.item = GetProductItemList(documentNo) '@descr – Product descriptions. Max length 100 characters
            rzrParam.remark = $"Payment for {documentNo}" '@remark - (Mandatory) - Remark. Will be shown to customer in the Notification Message.
            rzrParam.tcctype = "SALS" '@tccType - (Mandatory) - Request type. Its value must be: SALS for Payment Link.

            Return rzrParam
        End Function
        ''' <summary>
        ''' Each field of email, name and phone comes from the sales header first (ShipAttention,
        ''' CustomerName, ShipTel1). It falls back to the member card's Email, Name or Tel1 only
        ''' when the header value is blank or whitespace and a card row was found. For example, an
        ''' empty ShipAttention with a card Email filled in yields the card email. When both are
        ''' blank, the header's empty value is kept.
        ''' </summary>
        Private Function GetCustomerInfo(documentNo As String) As frmRazerDirectPaymentLink_CustomerInfo
            Dim dtCSM As New FNBDataSet.AcCSMDataTable
            frmMain.AcCSMTableAdapter.Fill(dtCSM, documentNo)
            Dim rowHm As DataRow = dtCSM.Rows(0)

            'Compose customer data
            Dim dtCard As New FNBDataSet.AcCardDataTable
            Dim TACard As New FNBDataSetTableAdapters.AcCardTableAdapter
            ' The card is looked up by the header's CardID. When no card matches, rowCard stays
            ' Nothing and every field keeps its header value.
            TACard.FillByCode(dtCard, rowHm("CardID").ToString)
            Dim rowCard As FNBDataSet.AcCardRow = Nothing
            If dtCard.Rows.Count > 0 Then
                rowCard = dtCard.Rows(0)
            End If

            Dim info As New frmRazerDirectPaymentLink_CustomerInfo
            info.CustomerEmail = rowHm("ShipAttention").ToString()
            If String.IsNullOrWhiteSpace(info.CustomerEmail) AndAlso rowCard IsNot Nothing Then
                info.CustomerEmail = rowCard("Email").ToString()
            End If
            info.CustomerName = rowHm("CustomerName").ToString()
            If String.IsNullOrWhiteSpace(info.CustomerName) AndAlso rowCard IsNot Nothing Then
                info.CustomerName = rowCard("Name").ToString()
            End If
            info.CustomerTelNo = rowHm("ShipTel1").ToString()
            If String.IsNullOrWhiteSpace(info.CustomerTelNo) AndAlso rowCard IsNot Nothing Then
                info.CustomerTelNo = rowCard("Tel1").ToString()
            End If
            Return info
        End Function
        ''' <summary>
        ''' Produces one item per detail row, in table order; a document with no detail rows yields
        ''' an empty array. totalcost is ItemTotalWGST converted to Double.
        ''' </summary>
        Private Function GetProductItemList(documentNo As String) As CreatePaymentRequest_product_item()
            Dim dtCSS As New FNBDataSet.AcCSDDataTable
            frmMain.AcCSDTableAdapter.Fill(dtCSS, documentNo)
            Dim rows As DataRowCollection = dtCSS.Rows

            Dim list = New List(Of CreatePaymentRequest_product_item)()
            For Each r As FNBDataSet.AcCSDRow In rows
                Dim prdItem As New CreatePaymentRequest_product_item

                'item.descr - (Mandatory) - Product descriptions. Max length 100 characters
                Dim descr1 As Object = r("StockDescription").ToString()
                Dim descr2 As Object = r("StockDescription1").ToString()
                ' A blank or whitespace StockDescription falls back to StockDescription1, even
                ' when that column is also blank.
                prdItem.descr = If(Not String.IsNullOrWhiteSpace(descr1), descr1, descr2) 'Either column "StockDescription" or "StockDescription1". developer sample display same data in both fields.
                prdItem.totalcost = Convert.ToDouble(r.ItemTotalWGST) 'item.totalcost - (Mandatory) - Total Cost/ Price of the product purchased by the customer For merchants taking MDR/ commission from transaction amount.
                list.Add(prdItem)
            Next
            Return list.ToArray
        End Function

    End Class
    ''' <summary>
    ''' Carries the three resolved customer contact values from GetCustomerInfo to
    ''' CreatePaymentLinkParam.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_CustomerInfo
        Property CustomerName As String
        Property CustomerTelNo As String
        Property CustomerEmail As String
    End Class
    Public Sub New(DocumentNo As String)
        InitializeComponent()
        ' Stored before Load fires, because form_Load needs it immediately to find the record.
        _DocumentNo = DocumentNo
        ' Any theme other than "Default" switches to the theme library colours.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    ''' <summary>
    ''' Recolours the two top panels, the form background and the action buttons. btnClose is not
    ''' included and keeps its designer colour.
    ''' </summary>
    Public Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btn_CheckPaymentStatus.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btn_QueryRazerServer.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btn_RegenerateNewLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btn_MoreFunction.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btnCopyLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)

    End Sub
    ''' <summary>
    ''' With no stored link, a new one is generated straight away. With an existing link, payment is
    ''' checked first, because the paid path closes the form and nothing else should be shown.
    ''' Otherwise an expired link prompts for regeneration, and a live link is displayed. Any
    ''' exception, including the ArgumentException from a failed generation, is reported with code
    ''' 98000 and the form closes.
    ''' </summary>
    Public Sub form_Load() Handles MyBase.Load
        Try
            FuncLib.ShowWaitDialog("Loading Razer Direct Payment Link Record", False, "") 'Start

            Dim razerPaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim rzrPaymentLink As AcCSMRazerDirectPaymentLink = razerPaymentLinkRepo.GetLatestRecordByDocumentNo(_DocumentNo)
            If rzrPaymentLink Is Nothing Then
                FuncLib.ShowWaitDialog("No record found. Generating new Razer Direct Payment Link...", False, "")
                GenerateNewRazerPaymentLink()
            Else
                CheckPaymentIsPaidByGalsaroCallback()

                If IsPaymentLinkPaid Then
                    Close()
                    Exit Sub
                End If


                ' An expiry at or below the SQL Server minimum date is treated as Date.MaxValue,
                ' so such a link is never considered expired.
                Dim PaymentLinkExpiredDateTime = If(rzrPaymentLink.PaymentLinkExpiredDateTime <= SqlTypes.SqlDateTime.MinValue,
                                                    Date.MaxValue,
                                                    rzrPaymentLink.PaymentLinkExpiredDateTime)
                If Date.Now > PaymentLinkExpiredDateTime Then
                    Dim result2 As DialogResult =
                        FuncLib.ShowConfirmDialog("Payment link expired, do you wish to generate a new payment link?")
                    ' On "No" the stored link details are not loaded into the labels.
                    If result2 = DialogResult.Yes Then
                        GenerateNewRazerPaymentLink()
                    End If
                Else
                    Form_SetDirectPaymentLinkInfo(rzrPaymentLink.PaymentLink,
                                                  rzrPaymentLink.PaymentStatus,
                                                  rzrPaymentLink.PaymentAmount,
                                                  rzrPaymentLink.PaymentLinkExpiredDateTime)
                End If

            End If

        Catch ex As Exception
            Dim msg = "Unable to fetch RazerPay Payment Direct link"
            Dim msgFmtt As String = msg & vbCrLf & vbCrLf & ex.ToString
            FuncLib.CatchError(98000, msg, msgFmtt)
            Me.Close()
        Finally
            ' The wait dialog is closed even when the form has already been closed by one of the
            ' paths above.
            FuncLib.CloseWaitDialog(Me) 'end
        End Try
    End Sub
    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form the same way the Close button does.
            Case Keys.Escape
                Me.Close()
            Case Else

        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Makes up to three attempts, because the clipboard can be held by another process and throw
    ''' ExternalException; those exceptions are swallowed and the loop tries again. A copy counts
    ''' only when the read-back text contains the expected payment host text. For example, if the
    ''' first SetText throws and the second succeeds with a matching read-back, the message shows
    ''' and the loop exits. After three failures the method returns with no message.
    ''' </summary>
    Private Sub btnCopyLink_Click(sender As Object, e As EventArgs) Handles btnCopyLink.Click
        Dim strToSet As String = txtPaymentLink.Text
        If String.IsNullOrWhiteSpace(strToSet) Then
            Exit Sub
        End If
        Dim CopySuccess As Boolean = False
        Dim retryCount As Integer = 0
        While Not CopySuccess AndAlso retryCount < 3
            Try
                CopySuccess = False
                retryCount += 1
                Clipboard.SetText(strToSet)
                'Verify string inside clipboard.
                CopySuccess = True
                Dim strFromClipBoard As String = Clipboard.GetText 'This line can cause cannot open clipboard error.
                If Not strFromClipBoard.Contains("onlinepayment.com.my") Then
                    CopySuccess = False
                Else
                    FuncLib.ShowWaitDialog("Link copied to clipboard.", True, "")
                    Exit While
                End If
            Catch ex As Runtime.InteropServices.ExternalException
            End Try
        End While
    End Sub

    Private Sub btn_CheckPaymentStatus_Click(sender As Object, e As EventArgs) Handles btn_CheckPaymentStatus.Click
        ' Runs the same paid check that form_Load runs, so a payment confirmed since load goes
        ' straight to the payment screen.
        CheckPaymentIsPaidByGalsaroCallback()

    End Sub

    ''' <summary>
    ''' The catches are ordered from specific to general. A WebException goes to the shared payment
    ''' web-error handler, a DataException is reported as missing settings, and anything else is
    ''' reported as a failed query. The Finally block closes any wait dialog the controller left
    ''' open.
    ''' </summary>
    Private Sub btn_QueryRazerServer_Click(sender As Object, e As EventArgs) Handles btn_QueryRazerServer.Click
        FuncLib.ShowWaitDialog("Querying from Razer server...", False, "") 'Start
        Try
            Dim controller As New frmRazerDirectPaymentLink_QueryPaymentLink_Controller(Me)
            controller.DoQueryRazerPaymentLink(_DocumentNo)

        Catch ex As WebException
            RazerDirectPayment_ExceptionHandling.DirectPaymentLinkWebExceptionHandle(ex)

        Catch ex As DataException
            Dim msg = "Razer Setting Missing."
            FuncLib.CatchError(98000, msg, ex.ToString)

        Catch ex As Exception
            Dim msg = "Failed to query Razer Server"
            FuncLib.CatchError(98000, msg, ex.ToString)
        Finally
            FuncLib.CloseWaitDialog(Me) 'end
        End Try

    End Sub

    ''' <summary>
    ''' Needs an existing record, because the popup is opened with its invoiceId.
    ''' </summary>
    Private Sub btn_MoreFunction_Click(sender As Object, e As EventArgs) Handles btn_MoreFunction.Click
        Dim razerPaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
        Dim rzrPaymentLink As AcCSMRazerDirectPaymentLink = razerPaymentLinkRepo.GetLatestRecordByDocumentNo(_DocumentNo)
        If rzrPaymentLink Is Nothing Then
            FuncLib.ShowWaitDialog("No paymentlink record from database. Action aborted.", True, "")
            Exit Sub
        End If

        Dim razerMoreFunction = New frmRazerMoreFunctionPopup(rzrPaymentLink.invoiceId)
        ' The popup is modal, so the lines after it run only once it has been closed.
        FuncLib.ShowDialogWithSplash(Me, razerMoreFunction)

        Dim razerPaymentLinkRepo2 As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
        ' The record is read again after the popup closes, so the labels reflect the stored state
        ' as it stands now rather than the copy read before.
        Dim rzrPaymentLink2 As AcCSMRazerDirectPaymentLink = razerPaymentLinkRepo2.GetLatestRecordByDocumentNo(_DocumentNo)

        Form_SetDirectPaymentLinkInfo(rzrPaymentLink2.PaymentLink,
                                rzrPaymentLink2.PaymentStatus,
                                rzrPaymentLink2.PaymentAmount,
                                rzrPaymentLink2.PaymentLinkExpiredDateTime)
    End Sub

    ''' <summary>
    ''' Reports the short message together with a longer one that holds the full exception text
    ''' under code 98000. It then resets the shared container unconditionally, so any error route
    ''' through here clears the callback info and flags.
    ''' </summary>
    Private Sub CatchErrorRazerDirectPaymentLink(ex As Exception, msgFmtt As String)
        Dim msgFmtt2 As String = msgFmtt & vbCrLf & vbCrLf & vbCrLf & ex.ToString
        FuncLib.CatchError(98000, msgFmtt, msgFmtt2)
        Dim container As RazerDirectPaymentLinkContainer_frmPayment = RazerDirectPaymentLinkContainer_frmPayment.GetInstance
        container.Reset()
    End Sub

    ''' <summary>
    ''' Works in three stages. First, a local status of "00" builds the callback info locally and
    ''' marks the link paid. If it is not paid locally, the remote callback repository supplies both
    ''' the callback record and the status; a remote PAID also writes "00" locally. Finally, PAID
    ''' opens the payment screen and closes the form, CANCELED_FAILED stores "11", and any other
    ''' status clears the container. A missing local record throws inside the first Try; the error
    ''' is reported and the remote check still runs.
    ''' </summary>
    Private Sub CheckPaymentIsPaidByGalsaroCallback()

        Dim container As RazerDirectPaymentLinkContainer_frmPayment = RazerDirectPaymentLinkContainer_frmPayment.GetInstance
        Dim razerPaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
        Dim paymentStatus As GalsaroDirectPaymentLinkStatusEnum = GalsaroDirectPaymentLinkStatusEnum.NONE

        Try
            Dim razerPaymentLink As AcCSMRazerDirectPaymentLink = razerPaymentLinkRepo.GetLatestRecordByDocumentNo(_DocumentNo)
            If razerPaymentLink.PaymentStatus = "00" Then
                ' The status passed is the record's own "00", which
                ' GetCallbackInfoFromPOSRazerPaymentLink copies into the callback status.
                Dim callbackInfo = GetCallbackInfoFromPOSRazerPaymentLink(razerPaymentLink, razerPaymentLink.PaymentStatus) '(Group:[RazerPaymentLink] - HardCoded:  Unable to  get "callbackInfo" detail in local database, because "razer callback" is designed to be directly update to global database.
                'Now next step will reupdate the payment state into GalsaRo server (to create 'callback record')
                container.PaymentLinkCallbackInfo = callbackInfo 'Setting variable that will use in caller function
                container.DocumentNo = _DocumentNo 'Setting variable that will use in caller function
                paymentStatus = GalsaroDirectPaymentLinkStatusEnum.PAID
            End If
        Catch ex As Exception
            Dim msgFmtt = String.Format("Unable to get Razer Invoicing DirectPaymentlink from local database. Error Message:{0}", ex.Message)
            CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
        End Try

        If Not paymentStatus = GalsaroDirectPaymentLinkStatusEnum.PAID Then
            Try
                FuncLib.ShowWaitDialog("Getting Razer Payment Link record status from GalsaRo server...", False, "") 'start
                Dim repo As New GalsaroDirectPaymentLinkCallbackPaymentStatusRepo
                ' The container is filled before the status is known. The final Else branch resets
                ' it when the status turns out not to be PAID.
                container.PaymentLinkCallbackInfo = repo.GetCallbackRecordFromGalsaroByOrderID(_DocumentNo)
                container.DocumentNo = _DocumentNo

                'PaymentLinkStatus From Callback API table.
                paymentStatus = repo.GetPaymentStatusFromCallback(_DocumentNo)
                If paymentStatus = GalsaroDirectPaymentLinkStatusEnum.PAID Then
                    Try
                        'Reupdate the payment state into local database -> AcCSMRazerDirectPaymentLink table(posInvoiceDB)
                        razerPaymentLinkRepo.UpdatePaymentStatusByDocumentNo(_DocumentNo, "00")
                    Catch ex As Exception
                        Dim msgFmtt = String.Format("Unable to update Razer Invoicing DirectPaymentLink payment status from GalsaRo server. Error Message:{0}", ex.Message)
                        CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
                        Exit Sub
                    Finally
                        FuncLib.CloseWaitDialog(Me) 'end
                    End Try

                End If
            Catch ex As Exception
                ' Remote lookup failures end the check here, so neither the paid nor the unpaid
                ' handling below runs.
                Dim msgFmtt = String.Format("Unable to get Razer Invoicing DirectPaymentlink callback from GalsaRo server. Error Message:{0}", ex.Message)
                CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
                Exit Sub
            Finally
                FuncLib.CloseWaitDialog(Me) 'end
            End Try

        End If

        If paymentStatus = GalsaroDirectPaymentLinkStatusEnum.PAID Then
            Try 'The goal to call this as try-catch block is to auto reset the state of RazerDirectPaymentLinkContainerFrmPayment (by never crash), this is way of caller-function avoid manual reset the flag.
                ' Any open wait dialog is closed before the payment screen is opened.
                FuncLib.CloseWaitDialog(Me) 'start
                'Go to Sales -> Hold Sale -> DO Process
                Dim holdbillGoSaleController As New frmRazerDirectPaymentLink_HoldBillGoSalesController
                ' Opens the payment screen for the held sale, using the callback info already
                ' placed in the container.
                holdbillGoSaleController.DoHoldSalesToPaymentScreen(_DocumentNo)
            Catch ex As Exception
                Dim msgFmtt = String.Format("Unable to get process RazerPayment. Error Message:{0}", ex.Message)
                CatchErrorRazerDirectPaymentLink(ex, msgFmtt)
                Exit Sub
            Finally
                FuncLib.CloseWaitDialog(Me) 'end
            End Try

            IsPaymentLinkPaid = True
            Me.Close()
        ElseIf paymentStatus = GalsaroDirectPaymentLinkStatusEnum.CANCELED_FAILED Then
            ' "11" is the code Form_SetDirectPaymentLinkInfo displays as "Canceled/Failed".
            razerPaymentLinkRepo.UpdatePaymentStatusByDocumentNo(_DocumentNo, "11")

        Else
            IsPaymentLinkPaid = False
            container.Reset()
            Dim msg As String = String.Format("Document '{0}' payment link status is '{1}'.", _DocumentNo, paymentStatus.ToString)

        End If


    End Sub

    ''' <summary>
    ''' Maps status codes to display text. "00" shows "Paid", "11" and "FALSE" (any case) show
    ''' "Canceled/Failed", and "PENDING" (any case) shows "Pending"; any other value is shown
    ''' unchanged. The amount uses the "F" format with two decimals, for example 79.98.
    ''' </summary>
    Private Sub Form_SetDirectPaymentLinkInfo(PaymentLink As String,
                PaymentStatus As String, PaymentAmount As Decimal, PaymentExpireDate As DateTime)

        txtPaymentLink.Text = PaymentLink
        Dim strPaymentStatus = PaymentStatus
        If PaymentStatus = "00" Then
            strPaymentStatus = "Paid"
        ElseIf PaymentStatus = "11" Then
            strPaymentStatus = "Canceled/Failed"
        ElseIf PaymentStatus.ToUpper() = "PENDING" Then
            strPaymentStatus = "Pending"
        ElseIf PaymentStatus.ToUpper() = "FALSE" Then
            strPaymentStatus = "Canceled/Failed"
        End If
        lbl_PaymentStatusValue.Text = strPaymentStatus

        lbl_PaymentAmount.Text = PaymentAmount.ToString("F")

        Dim datetimeInString As String = String.Empty

        ' Dates outside the SQL Server datetime range, such as an unset DateTime.MinValue, are
        ' shown as having no expiry instead of as a formatted date.
        If PaymentExpireDate <= SqlTypes.SqlDateTime.MinValue.Value Or PaymentExpireDate >= SqlTypes.SqlDateTime.MaxValue.Value Then

            datetimeInString = "No expiry date. (Indefinite period)"
        Else
            datetimeInString = PaymentExpireDate.ToString(RAZER_DATETIME_STRINGFORMAT)
        End If

        lbl_ExpireDateValue.Text = datetimeInString

    End Sub

    ''' <summary>
    ''' Builds the request from the document, calls the service and treats a blank invoice_id as
    ''' failure. Error code 110 first shows a specific setup warning, then every failure throws
    ''' ArgumentException carrying the error description and the raw JSON. On success a new local
    ''' record is inserted rather than the old one being updated, and the link is displayed as
    ''' "PENDING".
    ''' </summary>
    Private Sub GenerateNewRazerPaymentLink()

        Dim svc As New RazerDirectPaymentService(frmLogin.ConnectionString)
        Dim insertController = New frmRazerDirectPaymentLink_CreatePaymentLink_Controller

        Dim paramCreatePaymentRequest As CreatePaymentRequestParam = insertController.CreatePaymentLinkParam(_DocumentNo)
        Dim responseData As CreatePaymentRequest_ResponseData = svc.CreatePaymentRequest(paramCreatePaymentRequest)
        If String.IsNullOrWhiteSpace(responseData.results.invoice_id) Then

            Dim msg = $"Unable to create RazerDirectPaymentLink with Razer Merchant Service. Response Error Message: {responseData.results.error_desc}.  Json: {responseData.ToJson(Formatting.None)}"
            Select Case responseData.results.error_code
                Case "110"
                    FuncLib.ShowTrxWarningDialog("Missing Invoice Template. Please setup in Razer merchant portal.", True)
            End Select
            Throw New ArgumentException(msg)
        End If

        ' The amount is taken from the request parameters, so the stored and displayed amount
        ' equals what was sent.
        Dim fAmount As Double = paramCreatePaymentRequest.amount
        insertController.InsertNewDirectPaymentLinkIntoDatabase(responseData, _DocumentNo, fAmount) 'Insert new record into local database.

        Form_SetDirectPaymentLinkInfo(responseData.results.pymt_link, "PENDING",
                                      fAmount, responseData.expireDateTime)

    End Sub


    ''' <summary>
    ''' Loads a held sale into frmMain's data sources and triggers its payment button, so a link
    ''' payment is finished through the normal payment screen.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_HoldBillGoSalesController
        ''' <summary>
        ''' "PAYMENT" marks the retrieval as a go-to-payment flow; RetrieveSales reads it in its
        ''' credit check. Promotion recalculation is off only while the rows reload. The Finally
        ''' block restores promotions, resets the shared container and undoes the new sale whatever
        ''' the outcome, so callers need no manual cleanup.
        ''' </summary>
        Public Sub DoHoldSalesToPaymentScreen(DocumentNo As String)
            Try
                DefaultSetting.sGoToSalesType = "PAYMENT"
                frmMain.IsCalculatePromotion = False
                RetrieveSales(DocumentNo)
                frmMain.IsCalculatePromotion = True
                ' Set immediately before the payment button click, so the flag is raised only for
                ' this payment screen call.
                RazerDirectPaymentLinkContainer_frmPayment.GetInstance.IsCheckRazerDirectPaymentLink = True
                frmMain.btnPayment_Click(Me, Nothing)
            Finally
                frmMain.IsCalculatePromotion = True
                RazerDirectPaymentLinkContainer_frmPayment.GetInstance.Reset()
                frmMain.UndoNewSales()
            End Try

        End Sub
        ''' <summary>
        ''' Merges the regular, deposit and quotation open-sales lists into one table and selects
        ''' the document from it. A voided deposit stops before anything is loaded into frmMain.
        ''' Otherwise it fills frmMain's tables, refreshes descriptions, copies incomplete lines,
        ''' adjusts the creator's credit, applies the member, stamps the cashier, recolours the
        ''' grid, optionally prints and attaches pictures.
        ''' </summary>
        Private Sub RetrieveSales(documentNo As String)
            Dim ds As New LookUpDataSet
            Dim dtOpenSales As LookUpDataSet.OpenSalesDataTable = ds.OpenSales
            Dim Adp As New LookUpDataSetTableAdapters.OpenSalesTableAdapter
            Dim dt As New LookUpDataSet.OpenSalesDataTable

            ' dt is reused for all three fills, and each batch is copied into dtOpenSales right
            ' after its fill.
            Adp.Fill(dt)
            For Each r As DataRow In dt.Rows
                dtOpenSales.ImportRow(r)
            Next

            Adp.FillByDeposit(dt)
            For Each r As DataRow In dt.Rows
                dtOpenSales.ImportRow(r)
            Next

            Adp.FillByQuotation(dt)
            For Each r As DataRow In dt.Rows
                dtOpenSales.ImportRow(r)
            Next

            Dim expr As String
            expr = $"DocumentNo = '{documentNo}'"

            Dim foundRows As DataRow()
            foundRows = dtOpenSales.Select(expr)

            Dim row As DataRow = Nothing
            If foundRows.Length > 0 Then
                row = foundRows(0)
            End If

            If row("IsDepositVoid").ToString = "Y" Then
                FuncLib.ShowWaitDialog("This Deposit Transaction Already Voided. Delete order and redo delivery order.", True, "")
                Exit Sub
            End If

            Dim bIsExceedLimit As Boolean = False
            ' The daily member limit is checked only when the setting is "Y".
            ' CheckMemberTransactionLimit returns True only when the limit is reached and
            ' continued purchases are allowed.
            If DefaultSetting.sMemPurQtyPerday = "Y" Then
                bIsExceedLimit = CheckMemberTransactionLimit(row("CardID").ToString)
            End If

            ' Every child table is filled by the same document number, so frmMain's bound dataset
            ' holds just this sale.
            frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, documentNo)
            frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, documentNo)
            frmMain.TAAccsdStockRemark.Fill(frmMain.FNBDataSet.AcCSDStockRemark, documentNo)
            frmMain.TAAccsdSerial.Fill(frmMain.FNBDataSet.AcCSDSerial, documentNo)
            frmMain.TAAccsdPromotionType.Fill(frmMain.FNBDataSet.AcCSDPromotionType, documentNo)

            ReassignStockDescription()
            RetriveHoldSalesIncompleteRecords(documentNo)

            ' Captured from the open-sales row before SetMember runs, then written back onto the
            ' header afterwards.
            Dim SalesPerson As String = row("SalesPerson").ToString

            If bIsExceedLimit = True Then
                FuncLib.ShowWaitDialog("Member Purchase More Than " + DefaultSetting.iMemPurQtyPerday.ToString + " Time(s) Perday." + Environment.NewLine + "New Transactions Will be Entitle Normal Price.", True, "")
                frmMain.MemberPurchaseLimit(1)
            End If

            ' BSAccsm.Current is the header row that was just loaded for this document.
            Dim rowSales As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' Applies only when credit checking is on with type 0. DoHoldSalesToPaymentScreen has
            ' set sGoToSalesType to "PAYMENT", so the creator-access check is skipped. The
            ' creator's credit is adjusted by minus the sale Amount; for example, an Amount of 50
            ' passes -50.
            If DefaultSetting.sCheckUserCredit = "Y" And DefaultSetting.iTypeCheckUserCredit = 0 Then
                If frmLogin.sCashier <> rowSales("CreateBy").ToString And DefaultSetting.sGoToSalesType = "" Then
                    If FuncLib.CheckUserAccess("10183") = False Then
                        Exit Sub
                    End If
                End If
                FuncLib.UpdateUserCreditLimit(rowSales("CreateBy").ToString, -CDbl(rowSales("Amount")))
            End If

            ' The flag is raised only while SetMember runs.
            frmMain.bIsRetrieveSales = True
            frmMain.SetMember(rowSales("CardID").ToString)
            frmMain.bIsRetrieveSales = False
            With rowSales
                .BeginEdit()
                .Item("Cashier") = frmLogin.sCashier
                .Item("SalesPerson") = SalesPerson
                .EndEdit()
            End With

            frmMain.ChangeGridRowColor()
            ' Retrieval printing happens only when iReceiptPrinting is 2.
            If DefaultSetting.iReceiptPrinting = 2 Then
                frmMain.ScanPrintRetrieveSales()
            End If

            HandleAcCSDDetailsForPictures()
        End Sub

        ''' <summary>
        ''' Walks the details by moving BSAccsD.Current, since each pass reads the row through
        ''' Current. Barcoded lines get PicturePath from the stock master, and lines with no barcode
        ''' or no match are left unchanged. The position is returned to the first row at the end.
        ''' </summary>
        Private Shared Sub HandleAcCSDDetailsForPictures()
            frmMain.BSAccsD.MoveFirst()
            For i = 0 To frmMain.BSAccsD.Count - 1
                Dim rowSalesDetails As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row

                If rowSalesDetails("Barcode").ToString <> "" Then
                    Dim dtImagePath As DataTable = FuncLib.OpenSql("Select PicturePath From AcStkAll Where Barcode=" & FuncLib.stQuotedStr(rowSalesDetails("Barcode").ToString))
                    If dtImagePath.Rows.Count > 0 Then
                        With rowSalesDetails
                            .BeginEdit()
                            .Item("PicturePath") = dtImagePath.Rows(0)("PicturePath").ToString
                            .EndEdit()
                        End With
                    End If
                End If
                frmMain.BSAccsD.MoveNext()
            Next
            frmMain.BSAccsD.MoveFirst()
        End Sub

        ''' <summary>
        ''' Refreshes both description columns from the stock master by StockID and UOM for lines
        ''' that have a barcode. Any exception is swallowed, so the lines not yet reached keep their
        ''' stored descriptions.
        ''' </summary>
        Private Sub ReassignStockDescription()
            Try
                Dim row As DataRow()
                row = frmMain.FNBDataSet.Tables("AcCSD").Select("IsNull(Barcode,'') <> ''")
                For Each r As DataRow In row
                    Dim dt As DataTable
                    dt = FuncLib.OpenSql("Select Description,Description1 from AcStkall Where Code = " & FuncLib.stQuotedStr(r("StockID").ToString) & " and Uom = " & FuncLib.stQuotedStr(r("UOM").ToString))
                    If dt.Rows.Count > 0 Then
                        r("StockDescription") = dt.Rows(0)("Description")
                        r("StockDescription1") = dt.Rows(0)("Description1")
                    End If
                Next
            Catch
            End Try
        End Sub

        ''' <summary>
        ''' Runs only when sKeepIncompleteSales is "Y". Each detail line is copied into AcCSDCheck
        ''' with Qty 0, a document number from GetLastDocNo for "ARCSC", and BaseUom taken from the
        ''' line's Uom. Both check tables are saved and refilled with an empty key after every line,
        ''' not once at the end.
        ''' </summary>
        Private Sub RetriveHoldSalesIncompleteRecords(ByVal DocumentNo As String)
            If DefaultSetting.sKeepIncompleteSales = "Y" Then
                Dim row As DataRow()
                row = frmMain.FNBDataSet.Tables("AcCSD").Select("DocumentNo = " & FuncLib.stQuotedStr(DocumentNo))
                For Each r As DataRow In row
                    Dim rowSalesDetails As DataRow = frmMain.FNBDataSet.AcCSDCheck.NewRow
                    rowSalesDetails.BeginEdit()
                    rowSalesDetails("DocumentNo") = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSC")
                    rowSalesDetails("RecNo") = r("ItemNo")
                    rowSalesDetails("StockID") = r("StockID")
                    rowSalesDetails("Barcode") = r("Barcode")
                    rowSalesDetails("Notes") = r("Notes")
                    rowSalesDetails("UOM") = r("UOM")
                    rowSalesDetails("UomQty") = r("UomQty")
                    rowSalesDetails("Qty") = 0
                    rowSalesDetails("Price") = r("Price")
                    rowSalesDetails("Discount") = r("Discount")
                    rowSalesDetails("BaseUom") = r("Uom")
                    rowSalesDetails("ItemAmount") = r("ItemAmount")
                    rowSalesDetails("ItemTotal") = r("ItemTotal")
                    rowSalesDetails("CreateBy") = r("CreateBy")
                    rowSalesDetails("CreateDate") = r("CreateDate")
                    rowSalesDetails("PositionNo") = r("PositionNo")
                    frmMain.FNBDataSet.AcCSDCheck.Rows.Add(rowSalesDetails)
                    frmMain.AcCSMCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSMCheck)
                    frmMain.AcCSDCheckTableAdapter.Update(frmMain.FNBDataSet.AcCSDCheck)
                    frmMain.AcCSDCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSDCheck, "")
                    frmMain.AcCSMCheckTableAdapter.Fill(frmMain.FNBDataSet.AcCSMCheck, "")
                Next

            End If

        End Sub

        ''' <summary>
        ''' Counts today's completed (Status 'C') sales for this card where the card is a member.
        ''' For example, with a limit of 2 and a count of 2 the limit is reached: the method returns
        ''' True when sMemConPurTrx is "Y", and otherwise shows a block message and returns False. A
        ''' count below the limit returns False.
        ''' </summary>
        Private Function CheckMemberTransactionLimit(ByVal CardID As String) As Boolean
            Dim dtTrx As DataTable = FuncLib.OpenSql("Select Count(*) As CountTrx From AcCSM m  Left Outer Join AcCard d On m.CardID = d.Code  Where m.DocumentDate = " + FuncLib.stSqlDateTime(Date.Today) + " And m.CardID = " + FuncLib.stQuotedStr(CardID) + " and d.IsMember = 'Y'  and m.Status='C'")
            If CInt(dtTrx.Rows(0)("CountTrx")) >= DefaultSetting.iMemPurQtyPerday Then
                If DefaultSetting.sMemConPurTrx = "Y" Then
                    Return True
                Else
                    FuncLib.ShowWaitDialog("Member Cannot Purchase More Than " + DefaultSetting.iMemPurQtyPerday.ToString + " Time(s) Perday.", True, "")
                    Return False
                End If
            Else
                Return False
            End If
        End Function

    End Class

    ''' <summary>
    ''' Becomes True only in the two paid paths, right before the form closes, and is set back to
    ''' False in the unpaid branch of CheckPaymentIsPaidByGalsaroCallback.
    ''' </summary>
    Public Property IsPaymentLinkPaid As Boolean = False

    ''' <summary>
    ''' Asks for confirmation, then creates a new link. That link is inserted as a new record and
    ''' replaces what the form shows.
    ''' </summary>
    Private Sub btn_RegenerateNewLink_Click(sender As Object, e As EventArgs) Handles btn_RegenerateNewLink.Click

        Dim msg = $"Are you sure you want to generate a new paymentlink?"
        Dim result2 As DialogResult = FuncLib.ShowConfirmDialog(msg)
        If result2 = DialogResult.Yes Then
            GenerateNewRazerPaymentLink()
        End If
    End Sub


    ''' <summary>
    ''' Builds the callback record from local data only, because the paid status came from the local
    ''' table. The status is copied from the argument, and no error code or description is set,
    ''' unlike GetCallbackInfoFromQueryResponse. The domain is the store setting's MerchantID, or
    ''' empty when no setting row exists.
    ''' </summary>
    Private Function GetCallbackInfoFromPOSRazerPaymentLink(posRazerPaymentLinkInfo As AcCSMRazerDirectPaymentLink, paymentLinkStatus As String) As AcRazerDirectPaymentLinkCallback
        Dim Repo As New AcRazerInvoiceStoreRepo(frmLogin.ConnectionString)
        Dim RazerCallbackInfo As New AcRazerDirectPaymentLinkCallback()
        Dim rzrSetting As AcRazerInvoiceStoreSetting = Repo.GetRecord
        RazerCallbackInfo.amount = Convert.ToDouble(posRazerPaymentLinkInfo.PaymentAmount)
        RazerCallbackInfo.tranID = "N/A"
        RazerCallbackInfo.domain = If(rzrSetting IsNot Nothing, rzrSetting.MerchantID, "")
        RazerCallbackInfo.orderid = posRazerPaymentLinkInfo.DocumentNo
        RazerCallbackInfo.status = paymentLinkStatus 'Returned as "00" in the previous method

        Return RazerCallbackInfo

    End Function

End Class
