' Submits one stored e-invoice transaction to the MyInvois API, polls the submission until the
' document is Valid or Invalid, and fetches the validation reasons for an Invalid document.
' DoSubmitDocument loads the transaction, logs in, and builds one MyInvoisTransactionM (mtm) that
' carries all state, while a shared StringBuilder collects the log text. The steps run in a fixed
' order. First comes a submit, but only for a blank or Invalid status. Then come up to 20
' GetSubmission polls, and finally a document-details lookup when the status ends as Invalid.
' After each API call mtm is saved through a SmartConnectionLib update call inside a Finally block
' and shown through UpdateStatusandPrompt, so a failed or thrown call is still recorded.
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraBars.Alerter
Imports SmartIMSConnectionLib
Imports Newtonsoft.Json
Imports SmartEInvoiceRestClient.SmartEInvoiceRestClient

Partial Public Class frmEInvoiceBuyerInfoFill
    Inherits Form

    ''' <summary>
    ''' The method returns with no message when no dataset is found for sDocumentno, when the
    ''' manager is not ready, or when login did not succeed. Only a thrown DoLogin error is reported
    ''' to the user. An exception from extracting the certificate or generating a version 1.1
    ''' document leaves this method before anything is submitted or saved.
    ''' </summary>
    Private Async Function DoSubmitDocument() As Task

        Dim oMgr As EInvoiceManager = New EInvoiceManager
        ' The dataset is later read through both Tables(0) and Tables(1), so it must hold at least
        ' two tables. A Nothing result skips the whole process silently.
        Dim oDs As DataSet = oMgr.GetEInvoiceTransaction(sDocumentno)

        If Not oDs Is Nothing Then
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths

            ' One error-message list is created here and passed as the last argument to every
            ' SmartConnectionLib save call below.
            Dim olist As SmartIMSConnectionLib.SmartAccErrMsgList = New SmartIMSConnectionLib.SmartAccErrMsgList

            ' The socket is pointed at sDownHost:sDownPort with a /bin suffix and logged in with
            ' the stored down-host credentials, before the e-invoice manager is initialised or
            ' logged in.
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            oMgr.InitData()

            '240323 auto login first

            Try
                ' A thrown login error is reported through FuncLib.CatchError with the store ID
                ' and the exception text, and the method returns before any transaction data is
                ' built. A login that completes without throwing is still checked through
                ' IsLoginSuccess below.
                Await oMgr.DoLogin()
            Catch ex As Exception
                ' The message joins its parts with vbCrLf, so the store ID and the exception
                ' message each start on their own line.
                FuncLib.CatchError(40001, "Taxpayer TIN Validation", String.Format("Failed to login to LHDN portal. Please ensure credential is correct or try again later.{0}Store ID: {1}{0}{0}Message: {2}", vbCrLf, oMgr.AcEInvoiceStoreID, ex.Message), "")
                Return
            End Try

            '240323 auto login first

            If oMgr.IsReadyToUse Then

                ' Both IsReadyToUse and IsLoginSuccess must be true for anything further to
                ' happen; otherwise control falls through to the end with no prompt and no save.
                If oMgr.IsLoginSuccess Then

                    '---------------------------------------------------------------------------------------
                    '2.	SubmitDocument – Submitting an e-Invoice for the first time
                    '---------------------------------------------------------------------------------------
                    '1.	Before Transaction : SelfBilledInvoice / Invoice / SelfBilledCreditNote / CreditNote / SelfBilledDebitNote / DebitNote
                    'a.	1A  → AcEInvoiceDocumentFlowID = Submitted
                    'b.	1B  → AcEInvoiceDocumentOverallStatusID = blank
                    '2.	Submit Document : Do please refer Step 6 and use transaction in Step 1.
                    'a.	Case A : API Call Error 
                    'i.	2A  → AcEInvoiceDocumentFlowID = Submitted
                    'ii.	2B  → AcEInvoiceDocumentOverallStatusID = blank
                    'b.	Case B : API Call Success with submission failed
                    'i.	2C  → AcEInvoiceDocumentFlowID = Submitted
                    'ii.	2D  → AcEInvoiceDocumentOverallStatusID = Invalid
                    'c.	Case C : API Call Success with Document Accepted
                    'i.	2E  → AcEInvoiceDocumentFlowID = Submitted
                    'ii.	2F  → AcEInvoiceDocumentOverallStatusID = InProgress
                    'd.	Case D : API Call Success with Document Rejected by submitting documents with the same internal ID within 72 hours
                    'i.	2G  → AcEInvoiceDocumentFlowID = Rejected
                    'ii.	2H  → AcEInvoiceDocumentOverallStatusID = Invalid
                    '3.	Get Submission after Submit Document : Do please if possible (during busy hours and avoid throttling) refer Step 8 and use transaction in Step 1 and Step 2.
                    'a.	Case A (after Submit Document Case A) : N.A. (No action)
                    'i.	3A  → AcEInvoiceDocumentFlowID = Submitted
                    'ii.	3B  → AcEInvoiceDocumentOverallStatusID = blank
                    'b.	Case B (after Submit Document Case B) : API Call Success with Document Validated
                    'i.	3C  → AcEInvoiceDocumentFlowID = Validated – Success
                    'ii.	3D  → AcEInvoiceDocumentOverallStatusID = Valid
                    'c.	Case C (after Submit Document Case B) : API Call Success with Document Invalid (Last Step AcEInvoiceDocumentFlowID = Cancelled)
                    'i.	3E  → AcEInvoiceDocumentFlowID = Validated – Failed
                    'ii.	3F  → AcEInvoiceDocumentOverallStatusID = Invalid
                    'd.	Case D (after Submit Document Case C) : API Call Success with Document Validated
                    'i.	3G  → AcEInvoiceDocumentFlowID = Validated – Success
                    'ii.	3H  → AcEInvoiceDocumentOverallStatusID = Valid
                    'e.	Case E (after Submit Document Case C) : API Call Success with Document Cancelled within 72 hours (Last Step AcEInvoiceDocumentFlowID = Cancellation – Success)
                    'i.	3I  → AcEInvoiceDocumentFlowID = Cancellation – Success
                    'ii.	3J  → AcEInvoiceDocumentOverallStatusID = Cancelled
                    'f.	Case F (after Submit Document Case D) : N.A. (No action)
                    'i.	3K  → AcEInvoiceDocumentFlowID = Submitted
                    'ii.	3L  → AcEInvoiceDocumentOverallStatusID = blank
                    '4.	Cancelling Document Transaction within 72 hours : Do please refer Step 9 and use transaction in Step 1 and Step 3 except Step 3 other status rather than Validated (3G) – to avoid Submit Document
                    'a.	Case A : N.A. (No action)
                    'i.	4A  → AcEInvoiceDocumentFlowID = Submitted / Validated – Success
                    'ii.	4B  → AcEInvoiceDocumentOverallStatusID = blank / Valid
                    'b.	Case B (after Step 3 Case B – Validated) : API Call Error 
                    'i.	4C  → AcEInvoiceDocumentFlowID = Cancellation – Success
                    'ii.	4D  → (AcEInvoiceDocumentOverallStatusID has no change)
                    'c.	Case C (after Step 3 Case B – Validated/Invalid) : API Call Success with Document (AcEInvoiceDocumentFlowID = Cancellation – Failed)
                    'i.	4E  → AcEInvoiceDocumentFlowID = Cancellation – Failed
                    'ii.	4F  → (AcEInvoiceDocumentOverallStatusID has no change)
                    'd.	Case D (after Step 3 Case B – Validated/Invalid) : API Call Success with Document Cancelled
                    'i.	4G  → AcEInvoiceDocumentFlowID = Cancellation – Success
                    'ii.	4H  → AcEInvoiceDocumentOverallStatusID = Cancelled
                    '---------------------------------------------------------------------------------------
                    Dim sOutputLog As New System.Text.StringBuilder

                    ' mtm is built from the transaction's two tables and holds every value that
                    ' the submit, poll and details steps read and save. sOutputLog is copied into
                    ' mtm.EInvoiceProcessLog before each save.
                    Dim mtm As MyInvoisTransactionM = MyInvoisUtil.InitializeTransaction(oDs.Tables(0), oDs.Tables(1))
                    ' The start date, process name and user are set once and reused by every save
                    ' in this run. EInvoiceProcessEndDate is refreshed after each API call
                    ' returns.
                    mtm.EInvoiceProcessStartDate = Now
                    mtm.EInvoiceProcessLog = String.Empty
                    mtm.EInvoiceProcessName = "POS"
                    mtm.EInvoiceProcessBy = frmLogin.sCashier

                    '//step 1
                    If (String.IsNullOrEmpty(mtm.AcEInvoiceDocumentStatusID) Or mtm.AcEInvoiceDocumentStatusID = "Invalid") Then
                        'Set job, if success set either valid,invalid, cancel
                        Dim sDocNumber As String = mtm.EInvoiceDocumentNumber

                        ' Reaching here means the status loaded into mtm was blank or Invalid. Any
                        ' other stored status, such as Submitted, skips submission and goes
                        ' straight to polling with the stored submission UUID.
                        Dim sJSON As String = String.Empty
                        Dim oDoc As MyInvoisDocument
                        Dim oSubmitDoc As MyInvoisSubmitDocumentRequest
                        'Generate e-invoice JSON for 1.0 / 1.1
                        If (oMgr.EInvoiceVersion = "1.0") Then
                            ' Version 1.0 builds the document JSON with no signature and no
                            ' certificate.
                            sJSON = MyInvoisUtil.GenerateDocument(mtm, "1.0")
                        ElseIf oMgr.EInvoiceVersion = "1.1" Then
                            ' For version 1.1 the certificate extraction runs outside the Try
                            ' below, so its exceptions are not rewrapped and escape the method
                            ' directly.
                            DoExtractSoftCertFile(oMgr)

                            'Step 7: Submitting Documents (For Version 1.1)
                            Try
                                Dim bSignByTaxPayer As Boolean = False
                                Dim sCertFileName As String = String.Empty
                                Dim sCertPassword As String = String.Empty
                                ' The TPS login option signs as the taxpayer, using the taxpayer
                                ' certificate and password. Every other option passes
                                ' bSignByTaxPayer as False and uses the intermediary certificate.
                                If oMgr.ClientLoginOptionEnum = EInvoiceManager.ClientLoginOptions.TPS Then
                                    bSignByTaxPayer = True
                                    sCertFileName = oMgr.TaxpayerSoftCertFileName
                                    sCertPassword = oMgr.TaxpayerSoftCertFilePassword
                                Else
                                    bSignByTaxPayer = False
                                    sCertFileName = oMgr.IntermediarySoftCertFileName
                                    sCertPassword = oMgr.IntermediarySoftCertFilePassword
                                End If
                                'Generate e-invoice JSON and digital signature if provided / applicable
                                sJSON = MyInvoisUtil.GenerateDocumentWithDigitalSignature(mtm, bSignByTaxPayer, sCertFileName, sCertPassword)

                            Catch ex As Exception
                                ' The generation error is rethrown as a new exception carrying the
                                ' original message. No handler in this method catches it, so
                                ' nothing is submitted, saved or prompted.
                                Throw New Exception($"Failed to generate document.{vbCrLf}{vbCrLf}Error: {ex.Message}")
                            End Try
                        End If

                        ' The base64 text and the SHA-256 hash are both computed from the same
                        ' sJSON string, so the hash describes exactly the encoded document.
                        ' Changing one source without the other breaks that pairing.
                        Dim sBase64Document As String = MyInvoisUtil.ConvertToBase64(sJSON)
                        Dim sHash256 As String = MyInvoisUtil.ComputeSHA256Hash(sJSON)

                        'Step 1 - Construct Payload

                        'The document code number and hash 256 will only need to run once
                        oDoc = New MyInvoisDocument
                        ' The payload document carries the JSON format tag, the hash, the invoice
                        ' number as codeNumber, and the base64 body.
                        oDoc.format = "JSON"
                        oDoc.documentHash = sHash256
                        oDoc.codeNumber = sDocNumber
                        oDoc.document = sBase64Document

                        ' The request wraps that single document in a one-element list.
                        oSubmitDoc = New MyInvoisSubmitDocumentRequest
                        oSubmitDoc.documents = New List(Of MyInvoisDocument) From {oDoc}


                        ' The Finally below saves mtm and prompts whatever happens inside,
                        ' including an exception from the wait dialog, so each submit attempt's
                        ' state is written.
                        Try
                            'Step 2-4 Submit Document

                            FuncLib.ShowWaitDialog("Submitting document to MyInvois Portal...", False, "")
                            ' DoEvents processes pending window messages, so the wait dialog is
                            ' drawn before the awaited API call.
                            Application.DoEvents()

                            Try
                                '//3a. Before Transaction : SelfBilledInvoice / Invoice / SelfBilledCreditNote / CreditNote / SelfBilledDebitNote / DebitNote
                                mtm.AcEInvoiceDocumentFlowID = "Submitted"
                                ' Status and overall status are blanked before the call. If
                                ' SubmitDocument throws, the saved record shows flow Submitted
                                ' with both statuses blank. Because that state neither meets the
                                ' polling condition nor the exit check, the loop below then makes
                                ' no calls and only spends its 20 × 3 s delays.
                                mtm.AcEInvoiceDocumentStatusID = String.Empty
                                mtm.AcEInvoiceDocumentOverallStatusID = String.Empty
                                ' The request date and user are stamped before the call, so they
                                ' are saved even when the call throws.
                                mtm.EInvoiceSubmissionRequestDate = Now
                                mtm.EInvoiceSubmissionRequestBy = frmLogin.sCashier
                                mtm.EInvoiceSubmissionResponseBy = "MyInvois API"

                                '//4a. Submit Document : Do please refer Step 6 and use transaction in Step 1.
                                Dim ostep3 As MyInvoisApiResponse(Of MyInvoisSubmitDocumentResponse, MyInvoisStandardErrorResponse) = Await oMgr.myAPIClient.SubmitDocument(oSubmitDoc)

                                ' The end date is set only after the call returns; a thrown call
                                ' leaves it as it was.
                                mtm.EInvoiceProcessEndDate = Now

                                mtm.EInvoiceSubmissionResponseDate = Now
                                ' Bodies are copied only when present, so a missing body leaves
                                ' the field as loaded.
                                If Not ostep3.RequestBody Is Nothing Then mtm.EInvoiceSubmissionRequestBody = ostep3.RequestBody
                                If Not ostep3.Body Is Nothing Then mtm.EInvoiceSubmissionResponseBody = ostep3.Body


                                ' On HTTP success the status stays blank and the flow stays
                                ' Submitted unless the accepted or rejected loops change them.
                                If ostep3.IsSuccessStatusCode() Then
                                    mtm.AcEInvoiceDocumentFlowID = "Submitted"
                                    mtm.AcEInvoiceDocumentStatusID = String.Empty
                                    mtm.AcEInvoiceDocumentOverallStatusID = String.Empty

                                    ' This submission UID is the key that the polling step passes
                                    ' to GetSubmission.
                                    mtm.EInvoiceSubmissionUUID = ostep3.Data.submissionUID

                                    ' IsRejected defaults to N here and flips to Y only inside the
                                    ' rejected-document loop.
                                    mtm.EInvoiceSubmissionDocumentIsRejected = "N"

                                    sOutputLog.AppendLine("Document submitted get success response.")

                                    ' Each accepted entry sets flow Accepted, status Submitted and
                                    ' overall InProgress. That is exactly the state the polling
                                    ' loop waits on. With several entries, the last one's UUIDs
                                    ' and code number remain.
                                    For Each x As MyInvoisAcceptedDocument In ostep3.Data.acceptedDocuments
                                        mtm.EInvoiceValidationUUID = x.uuid
                                        mtm.EInvoiceSubmissionDocumentUUID = x.uuid
                                        mtm.EInvoiceSubmissionDocumentInvoiceCodeNumber = x.invoiceCodeNumber

                                        '//1c
                                        mtm.AcEInvoiceDocumentFlowID = "Accepted"
                                        mtm.AcEInvoiceDocumentStatusID = "Submitted"
                                        mtm.AcEInvoiceDocumentOverallStatusID = "InProgress"

                                        sOutputLog.AppendLine("Document accepted.")
                                    Next

                                    ' The rejected loop runs after the accepted one, so if both
                                    ' lists have entries the rejection values win. Status Invalid
                                    ' makes the polling loop exit on its first check and triggers
                                    ' the final details lookup.
                                    For Each x As MyInvoisRejectedDocument In ostep3.Data.rejectedDocuments
                                        '//1d
                                        mtm.EInvoiceSubmissionDocumentIsRejected = "Y"
                                        ' The rejection's error code and message are stored as
                                        ' given; the target and details fields are left as loaded.
                                        mtm.EInvoiceSubmissionDocumentRejectedErrorCode = x.error.code
                                        mtm.EInvoiceSubmissionDocumentRejectedErrorMessage = x.error.message

                                        mtm.AcEInvoiceDocumentFlowID = "Rejected"
                                        mtm.AcEInvoiceDocumentStatusID = "Invalid"
                                        mtm.AcEInvoiceDocumentOverallStatusID = "Invalid"

                                        sOutputLog.AppendLine("Document rejected.")
                                        sOutputLog.AppendLine($"Document rejected reason: {x.error.message}")
                                    Next

                                Else
                                    '//1b
                                    mtm.EInvoiceSubmissionResponseErrorHttpStatusCode = ostep3.StatusCode.ToString
                                    ' An HTTP failure records the status code as text and the
                                    ' error body, then marks status and overall Invalid. As with a
                                    ' rejection, the polling loop exits at once and the details
                                    ' lookup follows.
                                    mtm.EInvoiceSubmissionResponseErrorCode = ostep3.ErrorResponse.error.code
                                    mtm.EInvoiceSubmissionResponseErrorMessage = ostep3.ErrorResponse.error.message

                                    mtm.AcEInvoiceDocumentFlowID = "Submitted"
                                    mtm.AcEInvoiceDocumentStatusID = "Invalid"
                                    mtm.AcEInvoiceDocumentOverallStatusID = "Invalid"

                                    sOutputLog.AppendLine("Document submitted get failed response.")

                                    ' The details list is optional, so it is checked before its
                                    ' lines are appended to the log.
                                    If Not ostep3.ErrorResponse.error.details Is Nothing Then
                                        For Each y As MyInvoisStandardError In ostep3.ErrorResponse.error.details
                                            sOutputLog.AppendLine($"Detail Error Code: {y.code} with Message: {y.message}")
                                        Next
                                    End If
                                End If

                            Catch ex As Exception
                                ' A thrown submit call is only logged. mtm keeps the pre-call
                                ' values set above, and the Finally still saves them.
                                sOutputLog.AppendLine($"Submit Document error: {ex.Message}")
                            End Try
                        Finally
                            FuncLib.ShowWaitDialog("Updating response...", False, "")
                            ' The log is copied into mtm just before saving, because the save
                            ' reads EInvoiceProcessLog from mtm, not from sOutputLog.
                            mtm.EInvoiceProcessLog = sOutputLog.ToString()
                            Dim isDone As Boolean = False
                            With mtm
                                ' All submission fields are saved in one call keyed by
                                ' AcEInvoiceTransactionMID. The request, response and process
                                ' dates are passed through .Value.
                                isDone = SmartConnectionLib.Instance().DoEInvoiceActions_SubmitDocument_UpdateData(.AcEInvoiceTransactionMID, .AcEInvoiceDocumentFlowID, .AcEInvoiceDocumentStatusID, .AcEInvoiceDocumentOverallStatusID, .EInvoiceSubmissionUUID, .EInvoiceValidationUUID, .EInvoiceSubmissionDocumentUUID, .EInvoiceSubmissionDocumentInvoiceCodeNumber, .EInvoiceSubmissionDocumentIsRejected, .EInvoiceSubmissionDocumentRejectedErrorCode, .EInvoiceSubmissionDocumentRejectedErrorMessage, .EInvoiceSubmissionDocumentRejectedErrorTarget, .EInvoiceSubmissionDocumentRejectedErrorDetails, .EInvoiceSubmissionRequestDate.Value, .EInvoiceSubmissionRequestBy, .EInvoiceSubmissionRequestBody, .EInvoiceSubmissionResponseDate.Value, .EInvoiceSubmissionResponseBy, .EInvoiceSubmissionResponseBody, .EInvoiceSubmissionResponseIsError, .EInvoiceSubmissionResponseErrorHttpStatusCode, .EInvoiceSubmissionResponseErrorCode, .EInvoiceSubmissionResponseErrorMessage, .EInvoiceSubmissionResponseErrorTarget, .EInvoiceSubmissionResponseErrorDetails, .EInvoiceProcessLog, .EInvoiceProcessName, .EInvoiceProcessBy, .EInvoiceProcessStartDate.Value, .EInvoiceProcessEndDate.Value, olist)
                            End With

                            ' The form is updated with the three status values and the current log
                            ' after every save.
                            UpdateStatusandPrompt(mtm.AcEInvoiceDocumentFlowID, mtm.AcEInvoiceDocumentStatusID, mtm.AcEInvoiceDocumentOverallStatusID, mtm.EInvoiceProcessLog)
                        End Try

                        ' This close runs only when the submit step ran; the polling step opens
                        ' its own dialog text.
                        FuncLib.CloseWaitDialog(frmDialog)


                    End If

                    '//step 2
                    Dim iRetryCount As Integer = 20
                    ' Polling allows up to 20 attempts. Each ends in a 3000 ms delay unless the
                    ' status has become Valid or Invalid, so a document that stays undecided costs
                    ' 20 × 3 s = 60 s of waiting plus call time. An attempt whose status fails the
                    ' polling condition makes no call but still waits.
                    For x As Integer = 1 To iRetryCount
                        '//2a
                        If (mtm.AcEInvoiceDocumentStatusID = "Submitted") Or (mtm.AcEInvoiceDocumentOverallStatusID = "InProgress") Then

                            '//3a. After Submit Document Case A : N.A. (No action)
                            'api call failed
                            'after submit case b, success submission but rejected, document hash same and error code = listsubmission.details
                            'after submit case c, success submission with status in progress

                            'will retry step 2 for 20 times
                            FuncLib.ShowWaitDialog($"Attempting to get submission status...[{x.ToString}/{iRetryCount.ToString}]", False, "")
                            ' DoEvents lets the dialog show the attempt counter before the call,
                            ' for example [3/20] on the third pass.
                            Application.DoEvents()

                            Try

                                ' The request date and user are stamped on each attempt,
                                ' overwriting the previous attempt's values in mtm.
                                mtm.EInvoiceGetSubmissionRequestDate = Now
                                mtm.EInvoiceGetSubmissionRequestBy = frmLogin.sCashier
                                mtm.EInvoiceGetSubmissionResponseBy = "MyInvois API"

                                ' This poll uses EInvoiceSubmissionUUID, taken either from the
                                ' submit response or from the loaded record when the submit step
                                ' was skipped.
                                Dim ostep4 As MyInvoisApiResponse(Of MyInvoisGetSubmissionResponse, MyInvoisStandardErrorResponse) = Await oMgr.myAPIClient.GetSubmission(mtm.EInvoiceSubmissionUUID)

                                mtm.EInvoiceProcessEndDate = Now

                                mtm.EInvoiceGetSubmissionResponseDate = Now
                                If Not ostep4.RequestBody Is Nothing Then mtm.EInvoiceGetSubmissionRequestBody = ostep4.RequestBody
                                If Not ostep4.Body Is Nothing Then mtm.EInvoiceGetSubmissionResponseBody = ostep4.Body

                                ' On success the submission-level fields are copied first, then
                                ' each document summary refines the status fields.
                                If ostep4.IsSuccessStatusCode() Then
                                    mtm.EInvoiceSubmissionUUID = ostep4.Data.submissionUid
                                    mtm.EInvoiceGetSubmissionOutputDocumentCount = ostep4.Data.documentCount
                                    mtm.EInvoiceGetSubmissionOutputOverallStatus = ostep4.Data.overallStatus
                                    mtm.EInvoiceGetSubmissionOutputSubmissionUUID = ostep4.Data.submissionUid

                                    ' Overall status first takes the submission-level value. A
                                    ' Valid or Invalid summary then replaces it with that
                                    ' document's own status.
                                    mtm.AcEInvoiceDocumentOverallStatusID = ostep4.Data.overallStatus

                                    ' Every summary writes the same mtm fields, so with more than
                                    ' one document the last summary's values are kept.
                                    For Each oSummary As DocumentSummary In ostep4.Data.documentSummary

                                        ' The summary status maps to a flow: Valid becomes
                                        ' Validated - Success, Invalid becomes Validated - Failed,
                                        ' Submitted becomes Accepted, and Cancelled becomes
                                        ' Cancellation - Success. Any other status leaves the flow
                                        ' unchanged.
                                        If oSummary.status = "Valid" Then
                                            mtm.AcEInvoiceDocumentFlowID = "Validated - Success"
                                            mtm.AcEInvoiceDocumentOverallStatusID = oSummary.status
                                        ElseIf oSummary.status = "Invalid" Then
                                            mtm.AcEInvoiceDocumentFlowID = "Validated - Failed"
                                            mtm.AcEInvoiceDocumentOverallStatusID = oSummary.status
                                        ElseIf oSummary.status = "Submitted" Then
                                            mtm.AcEInvoiceDocumentFlowID = "Accepted"
                                        ElseIf oSummary.status = "Cancelled" Then
                                            mtm.AcEInvoiceDocumentFlowID = "Cancellation - Success"
                                        End If

                                        mtm.EInvoiceValidationUUID = oSummary.uuid
                                        ' When dateTimeValidated does not parse as a date, the
                                        ' validation time falls back to Now, so the validation
                                        ' date fields are always filled.
                                        Dim datetimevalidated As Date = Now
                                        If IsDate(oSummary.dateTimeValidated) Then datetimevalidated = Convert.ToDateTime(oSummary.dateTimeValidated)
                                        mtm.EInvoiceValidationDateTime = datetimevalidated
                                        ' EInvoiceValidationDate keeps only the date part of that
                                        ' value, with the time set to midnight.
                                        mtm.EInvoiceValidationDate = datetimevalidated.Date
                                        ' The share link joins portal URL, document uuid and
                                        ' longId. With URL P, uuid U and longId L, it becomes
                                        ' P/U/share/L.
                                        mtm.EInvoiceValidationLink = $"{oMgr.InvoicingPortalUrl}/{oSummary.uuid}/share/{oSummary.longId}"


                                        ' dateTimeReceived is parsed into both the
                                        ' submission-level and the document-level received fields.
                                        ' An unparseable value leaves both fields as they were.
                                        If IsDate(oSummary.dateTimeReceived) Then mtm.EInvoiceGetSubmissionOutputDateTimeReceived = Convert.ToDateTime(oSummary.dateTimeReceived)

                                        mtm.EInvoiceGetSubmissionOutputDocumentUUID = oSummary.uuid
                                        mtm.EInvoiceGetSubmissionOutputDocumentSubmissionUUID = oSummary.submissionUid
                                        mtm.EInvoiceGetSubmissionOutputDocumentLongID = oSummary.longId
                                        mtm.EInvoiceGetSubmissionOutputDocumentInternalID = oSummary.internalId
                                        mtm.EInvoiceGetSubmissionOutputDocumentTypeName = oSummary.typeName
                                        mtm.EInvoiceGetSubmissionOutputDocumentTypeVersionName = oSummary.typeVersionName
                                        mtm.EInvoiceGetSubmissionOutputDocumentIssuerTIN = oSummary.issuerTin
                                        mtm.EInvoiceGetSubmissionOutputDocumentIssuerName = oSummary.issuerName
                                        mtm.EInvoiceGetSubmissionOutputDocumentReceiverID = oSummary.receiverId
                                        mtm.EInvoiceGetSubmissionOutputDocumentReceiverName = oSummary.receiverName

                                        If IsDate(oSummary.dateTimeIssued) Then mtm.EInvoiceGetSubmissionOutputDocumentDateTimeIssued = Convert.ToDateTime(oSummary.dateTimeIssued)
                                        If IsDate(oSummary.dateTimeReceived) Then mtm.EInvoiceGetSubmissionOutputDocumentDateTimeReceived = Convert.ToDateTime(oSummary.dateTimeReceived)
                                        If IsDate(oSummary.dateTimeValidated) Then mtm.EInvoiceGetSubmissionOutputDocumentDateTimeValidated = Convert.ToDateTime(oSummary.dateTimeValidated)

                                        mtm.EInvoiceGetSubmissionOutputDocumentTotalSales = oSummary.totalSales
                                        mtm.EInvoiceGetSubmissionOutputDocumentTotalDiscount = oSummary.totalDiscount
                                        mtm.EInvoiceGetSubmissionOutputDocumentNetAmount = oSummary.netAmount
                                        mtm.EInvoiceGetSubmissionOutputDocumentTotal = oSummary.total
                                        mtm.EInvoiceGetSubmissionOutputDocumentStatus = oSummary.status

                                        If IsDate(oSummary.cancelDateTime) Then mtm.EInvoiceGetSubmissionOutputCancelDateTime = Convert.ToDateTime(oSummary.cancelDateTime)
                                        If IsDate(oSummary.rejectRequestDateTime) Then mtm.EInvoiceGetSubmissionOutputRejectRequestDateTime = Convert.ToDateTime(oSummary.rejectRequestDateTime)

                                        ' The status reason is copied only when present, so a
                                        ' missing reason keeps any earlier text.
                                        If Not oSummary.documentStatusReason Is Nothing Then mtm.EInvoiceGetSubmissionOutputDocumentStatusReason = oSummary.documentStatusReason
                                        mtm.EInvoiceGetSubmissionOutputDocumentCreatedByUserID = oSummary.createdByUserId

                                        ' The document status is copied after the flow mapping.
                                        ' This value drives both the polling condition and the
                                        ' loop's exit check.
                                        mtm.AcEInvoiceDocumentStatusID = oSummary.status
                                        ' For an Invalid summary the reasons are fetched inside
                                        ' the loop. The same lookup runs again after the loop
                                        ' ends.
                                        If oSummary.status = "Invalid" Then

                                            Try
                                                Dim ostep5 As MyInvoisApiResponse(Of MyInvoisGetDocumentDetailsResponse, MyInvoisStandardErrorResponse) = Await oMgr.myAPIClient.GetDocumentDetails(oSummary.uuid)

                                                If ostep5.IsSuccessStatusCode() Then
                                                    ' Clearing discards all earlier log lines of this
                                                    ' run, so the saved log holds only the invalid
                                                    ' reasons. It happens only when the details call
                                                    ' succeeds.
                                                    sOutputLog.Clear()

                                                    sOutputLog.AppendLine($"Invalid reasons:")

                                                    For Each y As ValidationStepResult In ostep5.Data.validationResults.validationSteps
                                                        sOutputLog.AppendLine($"Validation Name: {y.name}")
                                                        sOutputLog.AppendLine($"Validation Status: {y.status}")
                                                        If Not y.error Is Nothing Then
                                                            sOutputLog.AppendLine($"Validation Error Code: {y.error.code}")
                                                            sOutputLog.AppendLine($"Validation Error Message: {y.error.message}")
                                                        End If
                                                    Next

                                                End If
                                            Catch ex As Exception
                                                sOutputLog.AppendLine($"Get Document Details error: {ex.Message}")
                                            End Try
                                        End If
                                    Next


                                    ' An empty summary list leaves document status and flow
                                    ' untouched, though overall status was already replaced above,
                                    ' so the next attempt polls again.
                                    If (ostep4.Data.documentSummary.Count = 0) Then
                                        sOutputLog.AppendLine("Get Submission get success response, but with empty document summary returned.")
                                        ' Continue For jumps past the exit check and the 3-second
                                        ' delay at the end of the loop, so the delay is awaited here
                                        ' and an empty summary still uses up an attempt. The Finally
                                        ' block below saves this attempt after the delay.
                                        Await Task.Delay(3000)
                                        Continue For
                                    End If

                                    sOutputLog.AppendLine("Get Submission get success response.")
                                    ' The log reports the status values as they now stand in mtm
                                    ' after all summaries were applied.
                                    sOutputLog.AppendLine($"Get Submission get success response: Document Status: {mtm.AcEInvoiceDocumentStatusID}; Document Overall Status: {mtm.AcEInvoiceDocumentOverallStatusID}")
                                Else
                                    ' A failed poll leaves the document status as it was, so a
                                    ' Submitted document is polled again on the next attempt.
                                    sOutputLog.AppendLine("Get Submission get failed response.")

                                    ' Each level of the error response is checked before use, so a
                                    ' failure without an error body only logs the generic line.
                                    If Not ostep4.ErrorResponse Is Nothing Then
                                        If Not ostep4.ErrorResponse.error Is Nothing Then
                                            sOutputLog.AppendLine($"Failed response with error code: {ostep4.ErrorResponse.error.code}; error message: {ostep4.ErrorResponse.error.message}")
                                            '//1d
                                            mtm.EInvoiceGetSubmissionResponseErrorCode = ostep4.ErrorResponse.error.code
                                            mtm.EInvoiceGetSubmissionResponseErrorMessage = ostep4.ErrorResponse.error.message

                                            If Not ostep4.ErrorResponse.error.details Is Nothing Then
                                                mtm.EInvoiceGetSubmissionResponseErrorTarget = String.Empty
                                                ' When details exist, the target is cleared and the
                                                ' details are stored as indented JSON text through
                                                ' Newtonsoft.
                                                mtm.EInvoiceGetSubmissionResponseErrorDetails = JsonConvert.SerializeObject(ostep4.ErrorResponse.error.details, Formatting.Indented)

                                                For Each y As MyInvoisStandardError In ostep4.ErrorResponse.error.details
                                                    sOutputLog.AppendLine($"Detail Error Code: {y.code} with Message: {y.message}")
                                                Next
                                            End If
                                        End If
                                    End If

                                End If


                            Catch ex As Exception
                                ' An exception ends just this attempt. The Finally still saves,
                                ' and the loop continues to its exit check and delay.
                                sOutputLog.AppendLine($"Get Submission error: {ex.Message}")
                            Finally
                                FuncLib.ShowWaitDialog("Updating response...", False, "")
                                ' The log is copied into mtm before saving, for the same reason as
                                ' in the submit step.
                                mtm.EInvoiceProcessLog = sOutputLog.ToString()

                                Dim isDone As Boolean = False
                                With mtm
                                    ' Each attempt that made a call is saved in full with the
                                    ' GetSubmission fields; attempts that skipped the call do not
                                    ' save.
                                    isDone = SmartConnectionLib.Instance().DoEInvoiceActions_GetSubmission_UpdateData(.AcEInvoiceTransactionMID, .AcEInvoiceDocumentFlowID, .AcEInvoiceDocumentStatusID, .AcEInvoiceDocumentOverallStatusID, .EInvoiceSubmissionUUID, .EInvoiceValidationUUID, .EInvoiceValidationDateTime.Value, .EInvoiceValidationDate.Value, .EInvoiceValidationLink, .EInvoiceGetSubmissionRequestDate.Value, .EInvoiceGetSubmissionRequestBy, .EInvoiceGetSubmissionRequestBody, .EInvoiceGetSubmissionResponseDate.Value, .EInvoiceGetSubmissionResponseBy, .EInvoiceGetSubmissionResponseBody, .EInvoiceGetSubmissionResponseIsError, .EInvoiceGetSubmissionResponseErrorHttpStatusCode, .EInvoiceGetSubmissionResponseErrorCode, .EInvoiceGetSubmissionResponseErrorMessage, .EInvoiceGetSubmissionResponseErrorTarget, .EInvoiceGetSubmissionResponseErrorDetails, .EInvoiceGetSubmissionOutputSubmissionUUID, .EInvoiceGetSubmissionOutputDocumentCount, .EInvoiceGetSubmissionOutputDateTimeReceived.Value, .EInvoiceGetSubmissionOutputOverallStatus, .EInvoiceGetSubmissionOutputDocumentUUID, .EInvoiceGetSubmissionOutputDocumentSubmissionUUID, .EInvoiceGetSubmissionOutputDocumentLongID, .EInvoiceGetSubmissionOutputDocumentInternalID, .EInvoiceGetSubmissionOutputDocumentTypeName, .EInvoiceGetSubmissionOutputDocumentTypeVersionName, .EInvoiceGetSubmissionOutputDocumentIssuerTIN, .EInvoiceGetSubmissionOutputDocumentIssuerName, .EInvoiceGetSubmissionOutputDocumentReceiverID, .EInvoiceGetSubmissionOutputDocumentReceiverName, .EInvoiceGetSubmissionOutputDocumentDateTimeIssued.Value, .EInvoiceGetSubmissionOutputDocumentDateTimeReceived.Value, .EInvoiceGetSubmissionOutputDocumentDateTimeValidated.Value, .EInvoiceGetSubmissionOutputDocumentTotalSales, .EInvoiceGetSubmissionOutputDocumentTotalDiscount, .EInvoiceGetSubmissionOutputDocumentNetAmount, .EInvoiceGetSubmissionOutputDocumentTotal, .EInvoiceGetSubmissionOutputDocumentStatus, .EInvoiceGetSubmissionOutputCancelDateTime.Value, .EInvoiceGetSubmissionOutputRejectRequestDateTime.Value, .EInvoiceGetSubmissionOutputDocumentStatusReason, .EInvoiceGetSubmissionOutputDocumentCreatedByUserID, .EInvoiceProcessLog, .EInvoiceProcessBy, .EInvoiceProcessName, .EInvoiceProcessStartDate.Value, .EInvoiceProcessEndDate.Value, olist)
                                End With

                                ' The form shows the state after each polling attempt, not only
                                ' the final one.
                                UpdateStatusandPrompt(mtm.AcEInvoiceDocumentFlowID, mtm.AcEInvoiceDocumentStatusID, mtm.AcEInvoiceDocumentOverallStatusID, mtm.EInvoiceProcessLog)

                            End Try

                        End If

                        ' Only Valid or Invalid end polling early. Statuses such as Cancelled or
                        ' Submitted keep the loop running to its 20th attempt.
                        If (mtm.AcEInvoiceDocumentStatusID = "Valid") Or (mtm.AcEInvoiceDocumentStatusID = "Invalid") Then
                            Exit For
                        End If

                        'wait 3s before retry
                        Await Task.Delay(3000)
                    Next


                    ' The polling dialog is closed once, after the last attempt or the early exit.
                    FuncLib.CloseWaitDialog(frmDialog)

                    ' This step runs for an Invalid status from any source: a rejection or failed
                    ' submit in the first step, or an Invalid summary while polling.
                    If mtm.AcEInvoiceDocumentStatusID = "Invalid" Then

                        Try
                            FuncLib.ShowWaitDialog("Getting Invalid Document reason...", False, "")

                            ' The document looked up is the one saved in EInvoiceValidationUUID,
                            ' which the accepted-document loop or the last summary set.
                            Dim ostep5 As MyInvoisApiResponse(Of MyInvoisGetDocumentDetailsResponse, MyInvoisStandardErrorResponse) = Await oMgr.myAPIClient.GetDocumentDetails(mtm.EInvoiceValidationUUID)

                            If ostep5.IsSuccessStatusCode() Then
                                ' A successful lookup replaces the whole log with the reasons,
                                ' including any reasons written during polling.
                                sOutputLog.Clear()

                                sOutputLog.AppendLine($"Invalid reasons:")

                                For Each y As ValidationStepResult In ostep5.Data.validationResults.validationSteps
                                    sOutputLog.AppendLine($"Validation Name: {y.name}")
                                    sOutputLog.AppendLine($"Validation Status: {y.status}")
                                    If Not y.error Is Nothing Then
                                        sOutputLog.AppendLine($"Validation Error Code: {y.error.code}")
                                        sOutputLog.AppendLine($"Validation Error Message: {y.error.message}")
                                    End If
                                Next

                            End If
                        Catch ex As Exception
                            sOutputLog.AppendLine($"Get Document Details error: {ex.Message}")
                        Finally
                            FuncLib.ShowWaitDialog("Updating response...", False, "")
                            mtm.EInvoiceProcessLog = sOutputLog.ToString()
                            Dim isdone2 As Boolean = False
                            With mtm
                                ' Only the log and the process fields are saved here; the status
                                ' fields were already stored by the earlier saves.
                                isdone2 = SmartConnectionLib.Instance().DoEInvoiceActions_GetDocumentDetails_UpdateData(.AcEInvoiceTransactionMID, .EInvoiceProcessLog, .EInvoiceProcessBy, .EInvoiceProcessName, .EInvoiceProcessStartDate.Value, .EInvoiceProcessEndDate.Value, olist)
                            End With

                            ' Unlike the earlier saves, the dialog is closed before the prompt
                            ' here.
                            FuncLib.CloseWaitDialog(frmDialog)
                            UpdateStatusandPrompt(mtm.AcEInvoiceDocumentFlowID, mtm.AcEInvoiceDocumentStatusID, mtm.AcEInvoiceDocumentOverallStatusID, mtm.EInvoiceProcessLog)
                        End Try
                    End If

                    ' This message is reached by every run that passed both login checks without
                    ' throwing, whatever the final status. Its True argument differs from the
                    ' False passed by all earlier wait-dialog calls.
                    FuncLib.ShowWaitDialog($"Submit Document process completed.", True, "")

                End If
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
#Enable Warning BC42105 ' Function doesn't return a value on all code paths

            End If
        End If

    End Function

End Class
