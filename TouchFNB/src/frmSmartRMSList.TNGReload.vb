' Runs a Touch 'n Go card reload as a state machine keyed on TouchNGoReloadResponse. Each call
' handles one step, then either sends a string to the card reader or calls the merchant service
' and re-enters itself. The order is: card validation (T600) to the reader; online validation
' TA300 on a T601 reply; reload request T200 to the reader; fund request TA400 on a T201 reply;
' the T300 reload string carrying the approval cryptogram; and finally T301 handling, which saves
' the drRMS row, posts payment through frmPayment, uploads TA500 and, when required, TA600. Most
' failure paths close the wait dialog, re-enable the form and clear TouchNGoReloadResponse, so the
' next call starts from the first step again.
Imports TouchFNB.CommanClass
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports TouchFNB.frmSmartRMSList
Imports System.Runtime.CompilerServices
Imports System.Threading.Tasks

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared Async Sub, so callers cannot await it. The recursive calls below run synchronously
    ''' until their first Await and then return, so the current call finishes while the next step
    ''' waits on its delay.
    ''' </summary>
    Async Sub ProcessTNGReload()
        Dim mRMSManager As New SmartRMSManager
        Dim objTouchNGoManager As New TouchNGoManager
        Dim strResponse As String

        ' An error flagged in any state other than T301 is shown on frmSmartRMSProcess in mode 2,
        ' as the state and the reader code joined by " - ". The flow then stops with state and
        ' error flag cleared. In T301 the error falls through, so the purse comparison and uploads
        ' further down still run.
        If IsErrorOccurs Then
            If TouchNGoReloadResponse <> "T301" Then
                frmSmartRMSProcess.Show()
                frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                frmSmartRMSProcess.ProcessJsonResult(TouchNGoReloadResponse + " - " + TouchNGoResponse.ResponseCode, 2, TouchNGoResponse.ResponseCode)
                FuncLib.CloseWaitDialog()
                StopTick()
                Me.Enabled = True
                TouchNGoReloadResponse = ""
                IsErrorOccurs = False
                Exit Sub
            End If
        End If

        ' An empty state is the start of a reload. The form is disabled until a terminal or
        ' failure path re-enables it.
        If TouchNGoReloadResponse = "" Then
            Await Task.Delay(3000)
            FuncLib.ShowWaitDialog("Processing Reload, Please Wait......")
            Me.Enabled = False
            TerminalTick()

            ' The amount goes to the reader without its decimal point, so "10.00" becomes "1000".
            ' Reader commands are logged under FReferenceDocumentNo before they are submitted.
            strResponse = objTouchNGoManager.BuildOnlineCardValidationString(Amount.Text.Replace(".", ""), TrxDatetime)
            ' An empty string means building the reader command failed. The state is cleared so a
            ' retry restarts at card validation.
            If strResponse <> "" Then
                FuncLib.InsertTouchNGoTerminalLog("T600", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                SubmitCardReaderRequest(strResponse)
            Else
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                TouchNGoReloadResponse = ""
                Exit Sub
            End If

        ElseIf TouchNGoReloadResponse = "T601" Then

            FuncLib.CloseWaitDialog()
            FuncLib.ShowWaitDialog("Validating Card......")
            ' The reader's purse balance is divided by 100 and formatted with two decimals, so
            ' "2550" is sent as "25.50". The same conversion is used for every balance below.
            NetworkTick()
            'Require Network Connection:()
            strResponse = mRMSManager.DoInitTNGOnlineCardValidation("TA300", FReferenceDocumentNo, TouchNGoResponse.CardNumber, TouchNGoResponse.SerialNumber, (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F"), Amount.Text, TouchNGoResponse.IssuerID, TouchNGoResponse.POSIssuingMachineCode, TouchNGoResponse.CSCTransactionNoSector, TouchNGoResponse.LastRefillMachineCode, TouchNGoResponse.MachineNo, "21", TrxDatetime)
            If strResponse <> "" Then
                FuncLib.InsertTouchNGoTerminalLog("TA301", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                StopTick()
                Dim result = Newtonsoft.Json.JsonConvert.DeserializeObject(strResponse)
                ' Only a TA301 reply is processed further. Each blacklist flag is normalised to 1
                ' or 0, so any other value counts as not listed.
                If result("messageCode") = "TA301" Then
                    TNGLIB.ResponseCode = result("respCode")
                    TNGLIB.cardNumberInCBLFlag = If(result("cardNumberInCBLFlag") = 1, 1, 0)
                    TNGLIB.refillMachineCodeInSBLKFlag = If(result("refillMachineCodeInSBLKFlag") = 1, 1, 0)
                    TNGLIB.issuringMachineCodeinSBLKFlag = If(result("issuingMachineCodeinSBLKFlag") = 1, 1, 0)
                    TNGLIB.IssuringIdNotInValidSPFlag = If(result("issuingIdNotInValidSPFlag") = 1, 1, 0)
                    TNGLIB.refillMachineCodeEffectiveDate = result("refillMachineCodeEffectiveDate")
                    TNGLIB.issuringMachineCodeEffectiveDate = result("issuringMachineCodeEffectiveDate")
                    ' The card transaction number is kept here because the TA600 blacklist upload
                    ' later reads it from TNGLIB.cardTransNumber.
                    TNGLIB.cardTransNumber = TouchNGoResponse.CSCTransactionNoSector
                    ' If any blacklist or invalid-issuer flag is set, the reload goes to
                    ' ProcessFailReload instead of requesting funds. The start purse is still
                    ' stored first.
                    If TNGLIB.cardNumberInCBLFlag = 1 Or TNGLIB.refillMachineCodeInSBLKFlag = 1 Or TNGLIB.issuringMachineCodeinSBLKFlag = 1 Or TNGLIB.IssuringIdNotInValidSPFlag = 1 Then
                        TouchNGoReloadResponse = "TA301"
                        drRMS.BeginEdit()
                        ' TNGStartPurse is recorded so the T301 step can tell whether the card
                        ' balance actually changed.
                        drRMS("TNGStartPurse") = (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F")
                        drRMS("ReferenceNo") = FReferenceDocumentNo
                        drRMS.EndEdit()
                        ProcessFailReload()
                    Else
                        ' Response code "00" advances to the reload request. Any other code shows
                        ' the raw server reply in mode 1 and abandons the reload.
                        If result("respCode") = "00" Then
                            TouchNGoReloadResponse = "TA301"
                            drRMS.BeginEdit()
                            drRMS("TNGStartPurse") = (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F")
                            drRMS("ReferenceNo") = FReferenceDocumentNo
                            drRMS.EndEdit()
                            ProcessTNGReload()
                        Else
                            FuncLib.CloseWaitDialog()
                            Me.Enabled = True
                            TouchNGoReloadResponse = ""
                            frmSmartRMSProcess.Show()
                            frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                            frmSmartRMSProcess.ProcessJsonResult(strResponse, 1, result("respCode"))
                            Application.DoEvents()
                        End If
                    End If
                Else
                    FuncLib.CloseWaitDialog()
                    Me.Enabled = True
                    TouchNGoReloadResponse = ""
                    frmSmartRMSProcess.Show()
                    frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                    frmSmartRMSProcess.ProcessJsonResult(strResponse, 1, result("respCode"))
                    Application.DoEvents()
                End If
            Else
                ' An empty reply means the server could not be reached or answered nothing.
                ' Nothing is written to drRMS.
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                FuncLib.ShowWaitDialog("Failed to Verify online, Please try again.", True)
                TouchNGoReloadResponse = ""
                Exit Sub
            End If

        ElseIf TouchNGoReloadResponse = "TA301" Then
            ' The TA301 state sends the reload request to the reader after a three-second pause.
            ' The reader's T201 reply drives the next step.
            Await Task.Delay(3000)
            FuncLib.CloseWaitDialog()
            FuncLib.ShowWaitDialog("Requesting Reload Fund......")
            TerminalTick()
            strResponse = objTouchNGoManager.BuildReloadRequestString(Amount.Text, TrxDatetime)
            If strResponse <> "" Then
                FuncLib.InsertTouchNGoTerminalLog("T200", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                SubmitCardReaderRequest(strResponse)
            Else
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                TouchNGoReloadResponse = ""
                Exit Sub
            End If

        ElseIf TouchNGoReloadResponse = "T201" Then
            ' This transaction number from the T201 reply is used later if the T300 reload times
            ' out.
            T200TransNo = TouchNGoResponse.CSCTransactionNoSector
            NetworkTick()
            'Require Network Connection:()
            strResponse = mRMSManager.DoInitTNGReloadFundRequest("TA400", FReferenceDocumentNo, TouchNGoResponse.CardNumber, TouchNGoResponse.SerialNumber, (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F"), Amount.Text, TouchNGoResponse.IssuerID, TouchNGoResponse.POSIssuingMachineCode, TouchNGoResponse.CSCTransactionNoSector, TouchNGoResponse.LastRefillMachineCode, TouchNGoResponse.MachineNo, "21", TrxDatetime, TouchNGoResponse.Cryptogram)
            If strResponse <> "" Then
                StopTick()
                FuncLib.InsertTouchNGoTerminalLog("TA401", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                Dim result = Newtonsoft.Json.JsonConvert.DeserializeObject(strResponse)
                ' Both the message code and response code "00" must match. Otherwise the server
                ' reply is shown and the state reset.
                If result("messageCode") = "TA401" And result("respCode") = "00" Then
                    ' The approval cryptogram stored here is written to the card in the TA401
                    ' step. The other TNGLIB fields keep the server's receipt details.
                    TNGLIB.receiptNo = result("receiptNo")
                    TNGLIB.transactionDateTime = result("transactionDateTime")
                    TNGLIB.approvalCryptogram = result("approvalCryptogram")
                    TNGLIB.cardTransNumber = result("cardTransNumber")
                    TNGLIB.cardMfgNumber = result("cardMfgNumber")
                    TNGLIB.requestedAmount = result("requestedAmount")
                    TNGLIB.productName = result("productName")
                    TNGLIB.denomination = result("denomination")
                    TNGLIB.serviceCharge = result("serviceCharge")
                    TNGLIB.gstAmount = result("gstAmount")
                    TNGLIB.instruction = result("instruction")

                    ' The server's instruction, card transaction number and manufacturing number
                    ' go into the pending drRMS row together with the card number read from the
                    ' reader.
                    drRMS.BeginEdit()
                    drRMS("RMSInstruction") = result("instruction")
                    drRMS("RMSOrderID") = result("cardTransNumber")
                    drRMS("BillReferenceNo1") = result("cardMfgNumber")
                    drRMS("BillReferenceNo2") = TouchNGoResponse.CardNumber
                    drRMS.EndEdit()

                    TouchNGoReloadResponse = "TA401"
                    ProcessTNGReload()
                Else
                    FuncLib.CloseWaitDialog()
                    Me.Enabled = True
                    TouchNGoReloadResponse = ""
                    frmSmartRMSProcess.Show()
                    frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                    frmSmartRMSProcess.ProcessJsonResult(strResponse, 1, result("respCode"))
                    Application.DoEvents()
                End If
            Else
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                FuncLib.ShowWaitDialog("Failed to Verify online, Please try again.", True)
                TouchNGoReloadResponse = ""
                Exit Sub
            End If

        ElseIf TouchNGoReloadResponse = "TA401" Then
            ' Sends the actual reload with the amount and the cryptogram approved in TA401. The
            ' reader's T301 reply is handled by the last two branches.
            Await Task.Delay(3000)
            FuncLib.CloseWaitDialog()
            FuncLib.ShowWaitDialog("Reloading Card......")
            TerminalTick()
            strResponse = objTouchNGoManager.BuildReloadString(Amount.Text, TNGLIB.approvalCryptogram, TrxDatetime)
            If strResponse <> "" Then
                FuncLib.InsertTouchNGoTerminalLog("T300", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                SubmitCardReaderRequest(strResponse)
            Else
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                TouchNGoReloadResponse = ""
                Exit Sub
            End If

        ElseIf TouchNGoReloadResponse = "T301" And TouchNGoResponse.ResponseCode <> "000" Then
            ' A T301 reply with a reader code other than "000" keeps that code in
            ' CurrentFailResponse and asks for a balance check. The balance then decides below
            ' whether the card was loaded.
            Await Task.Delay(3000)
            TerminalTick()

            'Process Balance Check
            CurrentFailResponse = TouchNGoResponse.ResponseCode
            ProcessCheckBalance()

        ElseIf TouchNGoReloadResponse = "T301" Then
            ' This branch handles T301 with code "000", or T301 reached again after the balance
            ' check. The payment button stays disabled from here on.
            Me.Enabled = True
            btnPayment.Enabled = False

            ' The purse saved before the reload is compared with the balance now reported. A
            ' difference means the card was written even if a step reported failure.
            If CDec(drRMS("TNGStartPurse").ToString) <> (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F") Then
                'Start Purse <> End Purse

                If IsTimeOutT300 = True Then
                    ' When the T300 reload timed out but the balance changed, the upload fields
                    ' are overwritten with fixed values. The transaction number becomes one below
                    ' the T200 number, so "45" becomes "44".
                    TouchNGoResponse.CSCTransactionNoSector = (CDec(T200TransNo) - 1).ToString
                    TouchNGoResponse.Cryptogram = "0000000000000000"
                    TouchNGoResponse.CardType = "R"
                    TouchNGoResponse.UserCategory = "0"
                    TouchNGoResponse.OBU = "00000000"
                    TouchNGoResponse.BatchRandom = "00000000"
                End If

            ElseIf CDec(drRMS("TNGStartPurse").ToString) = (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F") Then

                ' If the balance is unchanged and T300 timed out, the reload is aborted and the
                ' transaction reset. The form closes without any upload.
                If IsTimeOutT300 = True Then
                    FuncLib.ShowWaitDialog("Reload Failed, Transaction Abort!", True)
                    ResetRMSTransaction(0)
                    btnClose.PerformClick()
                    Exit Sub
                Else
                    'Start Purse = End Purse
                    TouchNGoResponse.ResponseCode = CurrentFailResponse
                    ' ResponseCode was just set back to the code kept from the failing T301, so
                    ' the result screen shows that code rather than the balance check's code.
                    frmSmartRMSProcess.Show()
                    frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                    frmSmartRMSProcess.ProcessJsonResult(TouchNGoReloadResponse + " - " + TouchNGoResponse.ResponseCode, 2, TouchNGoResponse.ResponseCode)
                End If

            End If

            ' Only code "000" saves the record and posts payment. Other codes skip straight to the
            ' TA500 upload, which reports the code and its error description.
            If TouchNGoResponse.ResponseCode = "000" Then

                Try
                    ' The completed drRMS row is added to frmMain's dataset and written through
                    ' the table adapter. A failure is logged as error 70020, and the payment and
                    ' uploads still continue.
                    Dim tasRMSTrx As New FNBDataSetTableAdapters.AcCSMRazerMerchantServicesTableAdapter

                    drRMS.BeginEdit()
                    drRMS("TrxDateTime") = TrxDatetime
                    drRMS("TrxStatus") = "Success"
                    drRMS("IsPrinted") = "N"
                    drRMS("TNGEndPurse") = (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F")
                    drRMS.EndEdit()

                    frmMain.FNBDataSet.AcCSMRazerMerchantServices.Rows.Add(drRMS)
                    tasRMSTrx.Update(frmMain.FNBDataSet.AcCSMRazerMerchantServices)
                Catch ex As Exception
                    FuncLib.CatchError(70020, " Error Adding RMS Reload Record", ex.ToString)
                End Try

                ' Change is cash minus reload amount, so cash 50.00 and amount 30.00 give 20.
                txtChange.Text = Decimal.Parse(txtCash.Text) - Decimal.Parse(Amount.Text)

                'TNG card no need prompt PaymentType form
                ' Waits until frmPayment has been shown before filling its fields and clicking
                ' Add.
                Dim source As New TaskCompletionSource(Of Boolean)
                ' TrySetResult tolerates the Shown event being raised more than once, so later
                ' raises do nothing.
                AddHandler frmPayment.Shown, Sub() source.TrySetResult(True)

                frmPayment.Show()
                Await source.Task 'continue after Shown

                ' isPaymentAdded turns true only if every field assignment and the Add click
                ' complete without an exception. The Finally block clears IsRMSTrx and closes
                ' frmPayment either way.
                Dim isPaymentAdded As Boolean = False
                Try
                    'Call frmMain to simulate the POS fucntion.
                    frmMain.IsRMSTrx = True
                    frmPayment.txtPaymentAmount.Text = txtCash.Text
                    frmPayment.cboPaymentType.SelectedIndex = 0
                    frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
                    frmPayment.btnAdd.PerformClick()
                    isPaymentAdded = True
                Catch ex As Exception
                    FuncLib.ShowWaitDialog("Adding Payment Failed, " + ex.Message, True)
                Finally
                    frmMain.IsRMSTrx = False
                    frmPayment.Close()
                End Try

                ' The main screen and customer display show the change only when the payment was
                ' added. The customer display uses FormatNumber with -1, which takes the regional
                ' default digit count.
                If isPaymentAdded Then
                    frmMain.lblTotal.Text = "Change: "
                    frmMain.lblAmount.Text = FormatNumber(CDec(txtChange.Text), 2)

                    FuncLib.CustomerDisplay("Pay: " + FormatNumber(CDec(txtCash.Text), -1), "Change: " + FormatNumber(CDec(txtChange.Text), -1))
                    frmMain.EnableDisplay(True)
                End If
                btnPayment.Enabled = False
                ' The last transaction date is updated and the wait dialog closed even when adding
                ' the payment failed.
                TNGLIB.UpdateLastTransactionDate(TrxDatetime)
                FuncLib.CloseWaitDialog()
            End If

            'Submit TA500
            strResponse = mRMSManager.DoUploadTNGCardTrx("TA500", FReferenceDocumentNo, TouchNGoResponse.CardNumber, TouchNGoResponse.SerialNumber, (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F"), Amount.Text, TouchNGoResponse.IssuerID, TouchNGoResponse.POSIssuingMachineCode, TouchNGoResponse.CSCTransactionNoSector, TouchNGoResponse.LastRefillMachineCode, TouchNGoResponse.MachineNo, TouchNGoResponse.ResponseCode, TouchNGoLib.GetErrorCodeInfo(TouchNGoResponse.ResponseCode), TouchNGoResponse.CardType, TouchNGoResponse.UserCategory, TouchNGoResponse.OBU, TouchNGoResponse.BatchRandom, "21", TrxDatetime, TouchNGoResponse.Cryptogram)
            ' Any reply other than TA501 with "00", including no reply, queues the transaction
            ' through InsertTNGUploadRecords and marks the record Pending. The state is cleared in
            ' every case.
            If strResponse <> "" Then
                FuncLib.InsertTouchNGoTerminalLog("TA501", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                Dim result = Newtonsoft.Json.JsonConvert.DeserializeObject(strResponse)
                If result("messageCode") = "TA501" And result("respCode") = "00" Then
                    ' Status updates match the record by FDocumentNo, while logs and uploads use
                    ' FReferenceDocumentNo.
                    FuncLib.OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Success' where Documentno = " + FuncLib.stQuotedStr(FDocumentNo))
                    TouchNGoReloadResponse = ""
                Else
                    InsertTNGUploadRecords("TA500")
                    FuncLib.OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Pending' where Documentno = " + FuncLib.stQuotedStr(FDocumentNo))
                    TouchNGoReloadResponse = ""
                End If
            Else
                InsertTNGUploadRecords("TA500")
                FuncLib.OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Pending' where Documentno = " + FuncLib.stQuotedStr(FDocumentNo))
                TouchNGoReloadResponse = ""
            End If

            ' The blacklist upload uses the card transaction number kept at TA300 and the current
            ' clock time instead of TrxDatetime.
            If IsSubmitTA600 = True Then
                strResponse = mRMSManager.DoUploadTNGBlackList("TA600", FReferenceDocumentNo, TouchNGoResponse.CardNumber, TouchNGoResponse.AccountCode, (Convert.ToDecimal(TouchNGoResponse.PurseBalance) / 100).ToString("F"), Amount.Text, TouchNGoResponse.IssuerID, TouchNGoResponse.POSIssuingMachineCode, TNGLIB.cardTransNumber, TouchNGoResponse.LastRefillMachineCode, TouchNGoResponse.MachineNo, TouchNGoResponse.BlacklistCode, "21", Date.Now)
                If strResponse <> "" Then
                    FuncLib.InsertTouchNGoTerminalLog("TA601", FReferenceDocumentNo, strResponse, "TNG_CARD_RELOAD")
                    Dim result = Newtonsoft.Json.JsonConvert.DeserializeObject(strResponse)
                    ' On success the TA600 upload record is inserted and marked Success, and the
                    ' transaction marked Success. Otherwise it stays queued with status Pending
                    ' Upload.
                    If result("messageCode") = "TA601" And result("respCode") = "00" Then
                        InsertTNGUploadRecords("TA600")
                        FuncLib.OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Success' where Documentno = " + FuncLib.stQuotedStr(FDocumentNo))
                        FuncLib.OpenSql("Update AcRazerRMSUploadTNGTrxRecords set SubmitStatus = 'Success' where RefereceID = " + FuncLib.stQuotedStr(FReferenceDocumentNo))
                        TouchNGoReloadResponse = ""
                    Else
                        InsertTNGUploadRecords("TA600")
                        FuncLib.OpenSql("Update AcCSMRazerMerchantServices set TrxStatus = 'Pending Upload' where Documentno = " + FuncLib.stQuotedStr(FDocumentNo))
                        TouchNGoReloadResponse = ""
                    End If
                Else
                    ' With no reply, the method exits before the reset and close below, so the
                    ' form stays open.
                    FuncLib.CloseWaitDialog()
                    Me.Enabled = True
                    FuncLib.ShowWaitDialog("Failed to Blacklist Card, Please try again.", True)
                    TouchNGoReloadResponse = ""
                    Exit Sub
                End If
            End If

            If IsErrorOccurs = True Then
                FuncLib.CloseWaitDialog()
            End If
            ' Every T301 path that does not exit earlier ends here by resetting the transaction
            ' and closing the form.
            ResetRMSTransaction(0)
            btnClose.PerformClick()
        End If
    End Sub

End Class
