' Manages an existing Razer direct payment link, identified by the invoice id passed to the
' constructor, with three actions: delete it, edit it in another popup, or replace it with a new
' one. Deleting goes through the delete controller. It finds the stored record, asks the Razer
' service to delete the link, checks the reply, and only then removes the local row. Regenerating
' deletes first. It then builds a create request from the sale header, its detail rows and the
' customer card, sends it, and saves the reply as a new PENDING, unsynced record. Any exception in
' either step skips the steps after it.
Imports Newtonsoft.Json
Imports TouchFNB.RazerPayDirectPaymentLink.Request
Public Class frmRazerMoreFunctionPopup

    ''' <summary>
    ''' Builds a create-payment-link request from a sale document and stores Razer's reply as a
    ''' local record.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_CreatePaymentLink_Controller

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Combines the POS context (counter, cashier, terminal) with the fields of Razer's reply.
        ''' It writes both to the repository in one insert, with status PENDING and IsSync "N".
        ''' </summary>
        Public Sub InsertNewDirectPaymentLinkIntoDatabase(responseData As CreatePaymentRequest_ResponseData, documentNo As String, paymentAmount As Double)
            Dim RepoPaymentLink As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)

            Dim newPOSInfo As New AcCSMRazerDirectPaymentLinkRepo.InsertParam_POSInfo
            newPOSInfo.DocumentNo = documentNo
            newPOSInfo.AcLocationID = DefaultSetting.sDefaultCounter
            newPOSInfo.AcPersonalID = frmLogin.sCashier
            newPOSInfo.AcTerminalID = DefaultSetting.sTerminal
            newPOSInfo.CreateBy = frmLogin.sCashier
            newPOSInfo.CreateDate = Date.Now
            newPOSInfo.EditBy = frmLogin.sCashier
            newPOSInfo.EditDate = Date.Now

            Dim paymentLinkResponse As New AcCSMRazerDirectPaymentLinkRepo.InsertParam_PaymentLinkResponse
            With responseData.results
                paymentLinkResponse.invoiceId = .invoice_id
                paymentLinkResponse.PaymentLink = CStr(.pymt_link)
                paymentLinkResponse.SmsSendStatus = CStr(.sms_send_status)
                paymentLinkResponse.ErrorCode = .error_code
                paymentLinkResponse.ErrorDescription = .error_desc
                paymentLinkResponse.MsgID = .MsgID

                paymentLinkResponse.checksum = responseData.checksum
                ' The created time goes through a setter method, while the expiry time is assigned
                ' as it stands.
                paymentLinkResponse.SetPaymentLinkCreatedDateTime(responseData.datetime)
                paymentLinkResponse.PaymentLinkExpiredDateTime = responseData.expireDateTime
                paymentLinkResponse.PaymentStatus = "PENDING"
                ' The amount is the Double that was sent in the request, converted to Decimal for
                ' storage.
                paymentLinkResponse.PaymentAmount = New Decimal(paymentAmount)
                ' The whole reply is also kept as compact single-line JSON alongside the extracted
                ' fields.
                paymentLinkResponse.ResponseJson = responseData.ToJson(Newtonsoft.Json.Formatting.None)
                paymentLinkResponse.IsSync = "N"
            End With

            RepoPaymentLink.InsertNewRecord(newPOSInfo, paymentLinkResponse)
        End Sub

        ''' <summary>
        ''' Fails early with a DataException when the document has no header row. This also guards
        ''' the unchecked Rows(0) read in GetCustomerInfo, which runs later in this method.
        ''' </summary>
        Public Function CreatePaymentLinkParam(documentNo As String) As CreatePaymentRequestParam
            Dim newCreateDirectPaymentLinkParamo As New CreatePaymentRequestParam

            Dim ds As New FNBDataSet.AcCSMDataTable
            frmMain.AcCSMTableAdapter.Fill(ds, documentNo)
            If ds.Rows.Count < 1 Then
                Throw New DataException($"DocumentNo ({documentNo}) not found, unable to create payment link.")
            End If
            Dim dr As DataRow = ds.Rows(0)
            newCreateDirectPaymentLinkParamo.orderid = documentNo
            ' The amount charged is NetAmount plus CentBalance minus deposit, e.g. 100.00 +
            ' (-0.02) - 20.00 = 79.98. A DBNull in any of these columns makes CDbl throw
            ' InvalidCastException.
            Dim totalPayAmount As Double = CDbl(dr("NetAmount")) + CDbl(dr("CentBalance")) - CDbl(dr("deposit"))
            newCreateDirectPaymentLinkParamo.amount = totalPayAmount


            ' Fills the same header table again, separately, to read the customer fields.
            Dim cSMCustomerInfo = GetCustomerInfo(documentNo)

            newCreateDirectPaymentLinkParamo.bill_email = cSMCustomerInfo.CustomerEmail
            newCreateDirectPaymentLinkParamo.bill_name = cSMCustomerInfo.CustomerName
            newCreateDirectPaymentLinkParamo.mobile_number = cSMCustomerInfo.CustomerTelNo

            ' The currency is fixed to MYR. The delete call also passes MYR.
            newCreateDirectPaymentLinkParamo.currency = "MYR"
            newCreateDirectPaymentLinkParamo.email_subject = $"{DefaultSetting.sCompanyName}: Payment for {documentNo}"
            newCreateDirectPaymentLinkParamo.item = GetProductItemList(documentNo)

            newCreateDirectPaymentLinkParamo.remark = $"Payment for {documentNo}"

            'TCC CODE
            '   SALS
            '   UNPD
            newCreateDirectPaymentLinkParamo.tcctype = "SALS"

            ' The email subject and remark both embed the document number, so the customer can
            ' match the link to the sale.
            Return newCreateDirectPaymentLinkParamo
        End Function

        ''' <summary>
        ''' For each field, the value on the sale header comes first, with the matching AcCard field
        ''' as the fallback. The header row is assumed to exist, because CreatePaymentLinkParam has
        ''' already checked for it.
        ''' </summary>
        Private Function GetCustomerInfo(documentNo As String) As frmRazerDirectPaymentLink_CustomerInfo
            Dim ds As New FNBDataSet.AcCSMDataTable
            frmMain.AcCSMTableAdapter.Fill(ds, documentNo)
            Dim drCSM As DataRow = ds.Rows(0)
            Dim cardid As String = drCSM("CardID").ToString

            Dim dsCard As New FNBDataSet.AcCardDataTable
            Dim ACCSMCardTA As New FNBDataSetTableAdapters.AcCardTableAdapter
            ' Looks up the card by the header's CardID. If no card is found, cardRow stays
            ' Nothing, the fallbacks are skipped, and blank header values remain blank.
            ACCSMCardTA.FillByCode(dsCard, cardid)
            Dim cardRow As FNBDataSet.AcCardRow
            cardRow = Nothing
            If dsCard.Rows.Count > 0 Then
                cardRow = CType(dsCard.Rows(0), FNBDataSet.AcCardRow)
            End If

            Dim customerInfo As New frmRazerDirectPaymentLink_CustomerInfo()

            '   Email (ShipAttention)
            customerInfo.CustomerEmail = drCSM("ShipAttention").ToString
            ' Example: ShipAttention is empty and the card's Email is set, so the card's email is
            ' used. Whitespace-only counts as empty.
            If String.IsNullOrWhiteSpace(customerInfo.CustomerEmail) AndAlso cardRow IsNot Nothing Then customerInfo.CustomerEmail = cardRow("Email").ToString

            '   CustomerName
            customerInfo.CustomerName = drCSM("CustomerName").ToString
            If String.IsNullOrWhiteSpace(customerInfo.CustomerName) AndAlso cardRow IsNot Nothing Then customerInfo.CustomerName = cardRow("Name").ToString

            '   Mobile Number
            customerInfo.CustomerTelNo = drCSM("ShipTel1").ToString
            If String.IsNullOrWhiteSpace(customerInfo.CustomerTelNo) AndAlso cardRow IsNot Nothing Then customerInfo.CustomerTelNo = cardRow("Tel1").ToString()

            Return customerInfo
        End Function
        ''' <summary>
        ''' Maps each detail row of the document to one product item. A document with no detail rows
        ''' yields an empty array.
        ''' </summary>
        Private Function GetProductItemList(documentNo As String) As CreatePaymentRequest_product_item()
            Dim ds As New FNBDataSet.AcCSDDataTable
            frmMain.AcCSDTableAdapter.Fill(ds, documentNo)
            Dim rows As DataRowCollection = ds.Rows
            Dim _itemList As New List(Of CreatePaymentRequest_product_item)
            For Each dr As FNBDataSet.AcCSDRow In rows
                Dim product_item As New CreatePaymentRequest_product_item()
                With product_item
                    Dim stockdesc As Object = dr("StockDescription").ToString
                    Dim stockdesc1 As Object = dr("StockDescription1").ToString
                    ' The description uses StockDescription unless it is blank or whitespace, and
                    ' StockDescription1 otherwise. For example, "" and "Latte" gives "Latte".
                    .descr = CStr(If(Not String.IsNullOrWhiteSpace(CStr(stockdesc)), stockdesc, stockdesc1))
                    ' Each item's total is the line total including GST, taken from ItemTotalWGST.
                    .totalcost = Convert.ToDouble(dr.ItemTotalWGST)
                End With
                _itemList.Add(product_item)
            Next
            Return _itemList.ToArray
        End Function

    End Class

    ''' <summary>
    ''' Carries the resolved email, name and phone from GetCustomerInfo into the request fields.
    ''' </summary>
    Private Class frmRazerDirectPaymentLink_CustomerInfo
        Public Property CustomerName As String
        Public Property CustomerTelNo As String
        Public Property CustomerEmail As String

    End Class

    ''' <summary>
    ''' Set once by the constructor and used by all three actions to identify the link.
    ''' </summary>
    Private _RazerInvoiceId As String
    Public Sub New(invoiceNo As String)
        InitializeComponent()
        _RazerInvoiceId = invoiceNo
        ' The custom colours are applied only when the configured theme is not "Default".
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub

    Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnDeleteLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btnEditLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        btnRegenerateLink.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)

    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes and regenerates in that order. An exception from either
    ''' step reaches the one handler and leaves the form open. The Finally block closes the wait
    ''' dialog on both outcomes.
    ''' </summary>
    Private Sub btnRegenerateLink_Click(sender As Object, e As EventArgs) Handles btnRegenerateLink.Click
        Dim message = $"Are you sure you want to generate a new paymentlink?
Note: The old link will be deleted."
        Dim result As System.Windows.Forms.DialogResult = FuncLib.ShowConfirmDialog(message)
        If (result = DialogResult.Yes) Then
            Try
                FuncLib.ShowWaitDialog("Deleting Payment Link", False, "")
                DeleteRazerPaymentLink(_RazerInvoiceId)
                FuncLib.ShowWaitDialog($"Generating new Payment Link.", False, "")
                GenerateNewRazerPaymentLink()
                FuncLib.CloseWaitDialog(Me)
                FuncLib.ShowWaitDialog("A new Payment Link has been created.", True, "")
                ' The popup closes only after both the delete and the generate steps succeed.
                Me.Close()
            Catch ex As Exception
                FuncLib.CatchError(98000, "Failed to delete payment link.", ex.ToString)
            Finally
                FuncLib.CloseWaitDialog(Me)
            End Try
        End If

    End Sub

    Private Sub btnEditLink_Click(sender As Object, e As EventArgs) Handles btnEditLink.Click
        ' The edit popup reports through IsPaymentLinkEdited. This form closes only when that flag
        ' is set.
        Dim frm_EditMode As New frmRazerEditPaymentLinkPopup(_RazerInvoiceId)
        FuncLib.ShowDialogWithSplash(Me, frm_EditMode)
        If frm_EditMode.IsPaymentLinkEdited Then Me.Close()
    End Sub

    ''' <summary>
    ''' Removes the link after confirmation. On any failure the error is reported and the popup
    ''' stays open.
    ''' </summary>
    Private Sub btnDeleteLink_Click(sender As Object, e As EventArgs) Handles btnDeleteLink.Click
        Dim message = $"Are you sure you want to delete the paymentlink?"
        Dim result As System.Windows.Forms.DialogResult = FuncLib.ShowConfirmDialog(message)
        If (result = DialogResult.Yes) Then
            Try
                DeleteRazerPaymentLink(_RazerInvoiceId)
                FuncLib.ShowConfirmDialog($"Payment link (id:{_RazerInvoiceId}) delete.")
                Me.Close()
            Catch ex As Exception
                FuncLib.CatchError(98000, "Failed to delete payment link.", ex.ToString)
            End Try
        End If

    End Sub

    Private Sub DeleteRazerPaymentLink(invoiceId As String)
        Dim delete_controller As New frmRazerMoreFunctionPopup_Delete_Controller
        delete_controller.DeletePaymentLink(invoiceId)
    End Sub

    ''' <summary>
    ''' Finds the document number through the stored record for the current invoice id. It builds
    ''' and sends a new create request, and saves the reply only when Razer returns an invoice id.
    ''' </summary>
    Private Sub GenerateNewRazerPaymentLink()
        Dim DPLRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
        Dim DPLRecord As AcCSMRazerDirectPaymentLink = DPLRepo.GetDPLRecordByInvoiceNo(_RazerInvoiceId)

        Dim newDocumentNo = DPLRecord.DocumentNo

        Dim controller As New frmRazerDirectPaymentLink_CreatePaymentLink_Controller()
        Dim paymentLinkResquestParam = controller.CreatePaymentLinkParam(newDocumentNo)

        Dim service As New TouchFNB.RazerDirectPaymentService(frmLogin.ConnectionString)
        Dim paymentLinkResponse_Razer = service.CreatePaymentRequest(paymentLinkResquestParam)

        '   Razer Error Checking
        If String.IsNullOrWhiteSpace(paymentLinkResponse_Razer.results.invoice_id) Then
            ' The exception text carries Razer's error description plus the full reply JSON, for
            ' diagnosis.
            Dim message = $"Unable to create RazerDirectPaymentLink with Razer Merchant Service. Response Error Message: {paymentLinkResponse_Razer.results.error_desc}.  Json: {paymentLinkResponse_Razer.ToJson(Newtonsoft.Json.Formatting.None)}"
            ' Error code 110 also shows a warning about the missing invoice template before the
            ' exception is thrown. Any other code only throws.
            Select Case paymentLinkResponse_Razer.results.error_code
                Case "110"
                    FuncLib.ShowTrxWarningDialog("Missing Invoice Template. Please setup in Razer merchant portal.", True)
            End Select
            ' Thrown to the caller, whose catch reports the error. Nothing is inserted in this
            ' case.
            Throw New ArgumentException(message)
        End If

        '   Insert To database
        Dim paymentAmount = paymentLinkResquestParam.amount
        ' The amount saved comes from the request that was sent, not from Razer's reply.
        controller.InsertNewDirectPaymentLinkIntoDatabase(paymentLinkResponse_Razer, newDocumentNo, paymentAmount)
    End Sub

    ''' <summary>
    ''' Deletes a link at Razer first, and removes the local record only after Razer confirms.
    ''' </summary>
    Private Class frmRazerMoreFunctionPopup_Delete_Controller

        Sub New()

        End Sub

        Public Sub DeletePaymentLink(invoiceId As String)
            Dim repoPaymentLink As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim mDPLRecord As AcCSMRazerDirectPaymentLink = repoPaymentLink.GetDPLRecordByInvoiceNo(invoiceId)
            ' With no stored record, Razer is never called, because the amount and MsgID it needs
            ' come from that record.
            If mDPLRecord Is Nothing Then Throw New DataException($"Unable to delete. No Payment Link of invoiceNo:{invoiceId} in database.")
            Dim razerService As New RazerDirectPaymentService(frmLogin.ConnectionString)
            ' Sends the stored amount, currency MYR, invoice id and MsgID to the Razer delete
            ' call.
            Dim deleteResponse = razerService.DeletePaymentLink(mDPLRecord.PaymentAmount, "MYR", mDPLRecord.invoiceId, mDPLRecord.MsgID)

            ' Serialised before the null check so that the exception below can include whatever
            ' came back.
            Dim responseJson = JsonConvert.SerializeObject(deleteResponse)
            If deleteResponse Is Nothing OrElse deleteResponse.results Is Nothing Then Throw New NullReferenceException($"DeletePaymentLinkResponse_ResponseData return null response. JsonResult: {responseJson}")

            '   Error Checking
            Dim errorCode = deleteResponse.results.error_code
            Dim errorDes = deleteResponse.results.error_desc
            ' Any non-blank error code counts as failure, whatever the response text says.
            If Not String.IsNullOrWhiteSpace(errorCode) Then Throw New DataException($"Failed To Delete Payment Link. ErrorCode: {errorCode} Message: {errorDes}")

            '   Payment Result Checking
            Dim response = deleteResponse.results.response
            ' Success means the response text contains "Success". This is a case-sensitive
            ' substring test.
            If Not response.Contains("Success") Then Throw New DataException($"Failed To Delete Payment link. JsonResult: {responseJson}")

            '   Delete Record
            Dim repo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            ' The local row is deleted last, so a remote failure at any earlier check leaves it in
            ' place.
            repo.DeletePaymentLinkByInvoiceNo(invoiceId)
        End Sub

    End Class

End Class
