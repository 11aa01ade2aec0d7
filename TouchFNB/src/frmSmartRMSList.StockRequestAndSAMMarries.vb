Imports DevComponents.DotNetBar
Imports DevExpress.XtraBars.Docking2010.Customization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Popup
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Text
Imports DevExpress.XtraRichEdit.Model
Imports System.Net.Http
Imports Newtonsoft.Json
Imports SmartAccLibrary.SmartAcc.Security
Imports System.Threading

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when the confirm reply has respCode "00" and the sale row is saved. A
    ''' failed, pending or empty reply writes an exceptional record and resets the transaction
    ''' first. Any exception is logged under 70100 and returns False, so the caller sees it the same
    ''' way as a failed sale.
    ''' </summary>
    Private Async Function ProcessStockRequest() As Task(Of Boolean)
        Try

            Dim objSmartRMS As New SmartRMSManager
            Dim objAdapter As New TouchFNB.FNBDataSetTableAdapters.AcCSMRazerMerchantServicesTableAdapter
            Dim objRow As DataRow

            objRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

            ' The time is taken once. Every resubmit and every saved row then carries the same
            ' timestamp.
            Dim strTrxDateTime = DateTime.Now
            ' The reply is a JSON string. An empty string is handled as a failed post by the outer
            ' Else branch.
            Dim objResponse = objSmartRMS.DoConfirmStockRequest(drRMS("ReferenceNo"), drRMS("RMSAuthToken"), strTrxDateTime)

            If objResponse <> "" Then
                ' The raw reply is logged before it is parsed, so the log still has it if
                ' deserializing throws.
                FuncLib.InsertTouchNGoTerminalLog("RESULT", drRMS("ReferenceNo"), objResponse, "RMS_PINREQ_CONFIRM")
                Dim objData = JsonConvert.DeserializeObject(Of SmartRMS.StockRequestResponse)(objResponse)

                Dim i As Integer = 0
                ' A "01" reply is resubmitted at most three times, each try followed by a
                ' five-second wait. For example, "01", "01", "01", "00" ends with "00" after three
                ' resubmits. A fourth "01" leaves the loop with i = 3 and goes to the Pending
                ' path.
                While objData.respCode = "01" And i < 3

                    FuncLib.ShowWaitDialog("Resubmit Tries " & i + 1, False, "")
                    objResponse = objSmartRMS.DoConfirmStockRequest(drRMS("ReferenceNo"), drRMS("RMSAuthToken"), strTrxDateTime)

                    ' An empty reply on a resubmit keeps the previous objData, so the loop tests
                    ' the last parsed respCode again.
                    If objResponse <> "" Then
                        FuncLib.InsertTouchNGoTerminalLog("RESULT", drRMS("ReferenceNo"), objResponse, "RMS_PINREQ_CONFIRM")
                        objData = JsonConvert.DeserializeObject(Of SmartRMS.StockRequestResponse)(objResponse)
                    End If

                    i += 1

                    Await Task.Delay(5000)
                    ' Closes the dialog opened for this try after the delay, so each pass shows
                    ' its own try number.
                    FuncLib.CloseWaitDialog(frmDialog)
                End While

                If objData.respCode = "00" Then
                    'Insert into DB
                    Dim objSec As SmartAccSecurity
                    ' The row is edited here but joins the table only after the loop, once all its
                    ' fields are set.
                    drRMS.BeginEdit()

                    drRMS("RMSOrderID") = objData.orderId.ToString
                    drRMS("RMSInstruction") = objData.instruction.ToString

                    drRMS("TrxDateTime") = strTrxDateTime

                    ' Each stock item writes to the same columns of drRMS. When the reply lists
                    ' several items, the row keeps the last item's serial, pin and expiry.
                    For Each item As SmartRMS.ReloadStockList In objData.stocks
                        drRMS("ReloadSerialNo") = item.serialNo1.ToString

                        Dim objRMS = New SmartRMS
                        ' The key and vector are base64-decoded from SmartRMS properties. pin1 is
                        ' base64 as well. The decrypted bytes are read as UTF-8 text before being
                        ' stored.
                        objSec = New SmartAccSecurity(Convert.FromBase64String(objRMS.TripleDESSecretKey), Convert.FromBase64String(objRMS.TripleDESVectorKey))
                        drRMS("ReloadEncryptedPin") = System.Text.Encoding.UTF8.GetString(objSec.Decrypt(Convert.FromBase64String(item.pin1.ToString)))

                        Dim dateFormats As String() = {"MM/dd/yyyy hh:mm:ss tt", "M/dd/yyyy hh:mm:ss tt", "MM/d/yyyy hh:mm:ss tt", "M/d/yyyy hh:mm:ss tt"}
                        Dim expDt As DateTime
                        ' The patterns allow a one- or two-digit month and day, a two-digit hour
                        ' and an AM/PM marker. If no pattern matches, TryParseExact leaves expDt
                        ' at DateTime.MinValue, and that value is stored.
                        DateTime.TryParseExact(item.expiryDate, dateFormats, System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, expDt)
                        drRMS("ExpiryDate") = expDt


                        drRMS("TrxStatus") = "Success"
                        drRMS.EndEdit()
                    Next


                    frmMain.FNBDataSet.AcCSMRazerMerchantServices.Rows.Add(drRMS)
                    ' Rows.Add marks drRMS as new, so Update inserts it into the database.
                    objAdapter.Update(frmMain.FNBDataSet.AcCSMRazerMerchantServices)

                    ' Change is cash minus amount, e.g. 100 - 45.50 = 54.50. A non-numeric box
                    ' makes Decimal.Parse throw into the outer Catch.
                    txtChange.Text = Decimal.Parse(txtCash.Text) - Decimal.Parse(Amount.Text)

                    'Show Payment Form

                    Dim taskCompletionSource = New TaskCompletionSource(Of Boolean)()
                    ' The fields below are filled only after frmPayment has been shown.
                    AddHandler frmPayment.Shown, Sub(sender, e) taskCompletionSource.SetResult(True)
                    frmPayment.Show()
                    Await taskCompletionSource.Task

                    ' IsRMSTrx is true only while the Add click runs. Finally clears it and closes
                    ' frmPayment. An exception still reaches the outer Catch, because there is no
                    ' inner Catch.
                    Try
                        frmMain.IsRMSTrx = True
                        frmPayment.txtPaymentAmount.Text = txtCash.Text
                        frmPayment.cboPaymentType.SelectedIndex = 0
                        frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
                        frmPayment.btnAdd.PerformClick()
                    Finally
                        frmMain.IsRMSTrx = False
                        frmPayment.Close()
                    End Try


                    frmMain.lblTotal.Text = "Change: "
                    frmMain.lblAmount.Text = FormatNumber(CDec(txtChange.Text), 2)
                    ' FormatNumber with -1 uses the regional default number of decimal places.
                    FuncLib.CustomerDisplay("Pay: " & FormatNumber(CDec(txtCash.Text), -1), "Change: " & FormatNumber(CDec(txtChange.Text), -1))

                    frmMain.EnableDisplay(True)


                    btnPayment.Enabled = False
                    Amount.Text = ""
                    txtAccount.Text = ""


                    Return True
                Else ' FAILED / PENDING TRX 

                    ' Non-success replies are kept in a separate table. The sale table gets no row
                    ' for them.
                    Dim objAdappter As New TouchFNB.FNBDataSetTableAdapters.AcRazerRMSExceptionalTrxRecordsTableAdapter
                    Dim objRows = frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords.NewRow


                    objRows.BeginEdit()
                    objRows("ReferenceNo") = drRMS("ReferenceNo")
                    objRows("RMSProductCode") = drRMS("RMSProductCode")
                    objRows("RMSAuthToken") = drRMS("RMSAuthToken")
                    ' The order id comes from the last parsed reply, which may be the result of a
                    ' resubmit.
                    objRows("RMSOrderID") = objData.orderId.ToString

                    objRows("TrxDateTime") = strTrxDateTime

                    ' "02" is stored as Failed and "01" as Pending; "01" only reaches here after
                    ' all retries. Any other code becomes Not Success.
                    If objData.respCode = "02" Then
                        objRows("TrxStatus") = "Failed"
                    ElseIf objData.respCode = "01" Then
                        objRows("TrxStatus") = "Pending"

                    Else
                        objRows("TrxStatus") = "Not Success"
                    End If

                    objRows.EndEdit()

                    frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords.Rows.Add(objRows)
                    objAdappter.Update(frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords)

                    frmSmartRMSProcess.Show()
                    frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "

                    ' The raw reply is shown with mode 0 and no response code. The failure
                    ' branches below pass 1 or 2 together with a code.
                    frmSmartRMSProcess.ProcessJsonResult(objResponse, 0, "")

                    ' Lets the shown form paint before the modal wait dialog appears.
                    Application.DoEvents()

                    FuncLib.ShowWaitDialog("Problem Connecting to the Server,Transaction will be Reset, Please try again. ", True, "")
                    ResetRMSTransaction(0)


                End If

                ' Reached only after the failed or pending branch, because the success branch
                ' returns True earlier.
                Return False


            Else ' POST FAILED

                ' With no reply there is no order id, so only the request fields and a Not Success
                ' status are stored.
                Dim objAdappter As New TouchFNB.FNBDataSetTableAdapters.AcRazerRMSExceptionalTrxRecordsTableAdapter
                Dim objRows = frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords.NewRow


                objRows.BeginEdit()
                objRows("ReferenceNo") = drRMS("ReferenceNo")
                objRows("RMSProductCode") = drRMS("RMSProductCode")
                objRows("RMSAuthToken") = drRMS("RMSAuthToken")
                objRows("TrxDateTime") = strTrxDateTime
                objRows("TrxStatus") = "Not Success"
                objRows.EndEdit()

                frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords.Rows.Add(objRows)
                objAdappter.Update(frmMain.FNBDataSet.AcRazerRMSExceptionalTrxRecords)

                FuncLib.ShowWaitDialog("Problem Connection with RMS Server, Please try again. ", True, "")
                ResetRMSTransaction(0)

                Return False
            End If

        Catch ex As Exception
            FuncLib.CatchError(70100, "RMS Error, Please Check with System Administrator.", "ProcessStockRequest() - " & ex.Message)
            Return False
        End Try

    End Function
    ''' <summary>
    ''' The pairing runs as a chain of states held in SAMMarriesResponse. Branches that send a
    ''' command to the card reader end after submitting. The next branch runs on a later call, once
    ''' that field holds the reader's reply code. As an Async Sub, callers cannot await it or see
    ''' its exceptions.
    ''' </summary>
    Public Async Sub ProcessSAMMarries()
        Dim objRMS As New SmartRMSManager
        Dim objManager As New TouchNGoManager
        Dim intRandom As Integer
        Dim strStockRequestCode, CardReaderString, SAMCryptogramString, CardReaderVerifyString, ResponseData As String

        ' An error state shows the reply together with the reader's response code. It then clears
        ' the state, so the next call starts again from the empty-state branch.
        If IsErrorOccurs Then
            FuncLib.CloseWaitDialog()
            Me.Enabled = True
            frmSmartRMSProcess.Show()
            frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
            frmSmartRMSProcess.ProcessJsonResult(SAMMarriesResponse & " - " & TouchNGoResponse.ResponseCode, 2, TouchNGoResponse.ResponseCode)
            Application.DoEvents()
            SAMMarriesResponse = ""
            IsErrorOccurs = False
            Me.IsDoneSamMaries = False
        Else


            If SAMMarriesResponse = "" Then
                FuncLib.ShowWaitDialog("Connecting Card Reader, Please Wait.....")
                Me.Enabled = False
                ' The flags are cleared at the start, so a pairing that stops midway leaves
                ' IsDoneSamMaries False.
                Me.IsDoneSamMaries = False
                Me.IsErrorOccurs = False

                intRandom = GetRandom(1, 9990)
                ' The reference is the terminal code, a hyphen and the current time to the second
                ' in yyyyMMddHHmmss form. Two starts within the same second get the same
                ' reference.
                strStockRequestCode = DefaultSetting.sTerminal & "-" & Now.ToString("yyyyMMddHHmmss")
                FReferenceDocumentNo = strStockRequestCode
                ' TrxDatetime is fixed here and passed to every reader and server call in the
                ' chain.
                TrxDatetime = DateTime.Now
                TouchNGoResponse = New TouchNGoCardReaderResponse

                ' On failure the form is re-enabled and the chain stops. On success the method
                ' calls itself, so the branch for whatever SAMMarriesResponse now holds runs.
                If GetTNGTerminalID(FReferenceDocumentNo) = False Then
                    Me.Enabled = True
                    Exit Sub
                Else
                    ProcessSAMMarries()
                End If

            ElseIf SAMMarriesResponse = "TA101" Then ' LINKING CARD READER
                FuncLib.CloseWaitDialog()
                FuncLib.ShowWaitDialog("Linking Card Reader......")
                TerminalTick()

                ' The linking command uses the terminal id and cap limit held in TNGLIB.
                CardReaderString = objManager.BuildLinkingCardReaderString(TNGLIB.TerminalID, TNGLIB.CapLimit, TrxDatetime)
                If CardReaderString <> "" Then
                    FuncLib.InsertTouchNGoTerminalLog("T700", FReferenceDocumentNo, CardReaderString, "TNG_CARD_RELOAD")
                    SubmitCardReaderRequest(CardReaderString)
                Else
                    FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                    SAMMarriesResponse = ""
                    Me.Enabled = True
                    Exit Sub
                End If


            ElseIf SAMMarriesResponse = "T701" Then ' DO HOST AUTHENTICATION WITH CARD RADER
                ' The three-second pause comes before the next reader command. Because of this
                ' Await, the caller regains control at this point.
                Await Task.Delay(3000)
                FuncLib.CloseWaitDialog()
                FuncLib.ShowWaitDialog("Host Authentication With Card Reader......")
                TerminalTick()

                SAMCryptogramString = objManager.BuildCardReaderHostAuthString(TrxDatetime)
                If SAMCryptogramString <> "" Then
                    FuncLib.InsertTouchNGoTerminalLog("T500", FReferenceDocumentNo, SAMCryptogramString, "TNG_CARD_RELOAD")
                    SubmitCardReaderRequest(SAMCryptogramString)
                Else
                    FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                    SAMMarriesResponse = ""
                    Me.Enabled = True
                    Exit Sub
                End If

            ElseIf SAMMarriesResponse = "T501" Then ' DO INITIALIZE HOST AUTHENTICATION
                FuncLib.CloseWaitDialog()
                FuncLib.ShowWaitDialog("Initiating Host Authentication......")
                NetworkTick()

                ' Sends the SAM balance, random and cryptogram from the reader's last reply to the
                ' server, with the stored auth token.
                ResponseData = objRMS.DoInitTNGHostAuth("TA200", FReferenceDocumentNo, TNGLIB.AuthToken, TouchNGoResponse.SAMPrePaidBalance, TouchNGoResponse.SAMRandom, TouchNGoResponse.SAMCryptogram, TrxDatetime)
                If ResponseData <> "" Then
                    'Insert into DB
                    FuncLib.InsertTouchNGoTerminalLog("TA201", FReferenceDocumentNo, ResponseData, "TNG_CARD_RELOAD")

                    StopTick() ' Stop Timer --> constantly updating terminal status
                    ' Untyped deserialization gives a JSON object read by key. A missing key fails
                    ' the comparison below, and the reply is then shown as an error.
                    Dim myResponse = JsonConvert.DeserializeObject(ResponseData)



                    'Transaction Success (Linked)
                    If myResponse("messageCode") = "TA201" And myResponse("respCode") = "00" Then
                        ' The challenge and cryptogram are kept in TNGLIB because the TA201 branch
                        ' builds the reader's verify command from them.
                        TNGLIB.AuthRefID = myResponse("referenceId")
                        TNGLIB.HostChallenge = myResponse("hostChallenge")
                        TNGLIB.HostCryptogram = myResponse("hostCryptogram")
                        TNGLIB.TrxDatetime = myResponse("transactionDateTime")

                        ' The state is set before the recursive call, so that call enters the
                        ' TA201 branch. The call is not awaited and returns at its first Await.
                        SAMMarriesResponse = "TA201"

                        ProcessSAMMarries() ' go back subroutine

                    Else
                        FuncLib.CloseWaitDialog()
                        Me.Enabled = True
                        frmSmartRMSProcess.Show()
                        frmSmartRMSProcess.lblfunction.Text = "Razer Merchant Service "
                        ' A rejected reply is shown with mode 1 and its respCode.
                        ' SAMMarriesResponse is not cleared here and stays at T501.
                        frmSmartRMSProcess.ProcessJsonResult(ResponseData, 1, myResponse("respCode"))

                        Application.DoEvents()
                    End If
                Else
                    FuncLib.ShowWaitDialog("Unable to Get Host Data, Please try again.", True)
                    Me.Enabled = True
                    ' Clearing the state makes the next call start a fresh pairing with a new
                    ' reference.
                    SAMMarriesResponse = ""

                    Exit Sub
                End If

            ElseIf SAMMarriesResponse = "TA201" Then ' DO HOST AUTHENTICATION WITH CARD RADER
                Await Task.Delay(3000)
                FuncLib.CloseWaitDialog()
                FuncLib.ShowWaitDialog("Verifying Host Authentication With Card Reader......")
                TerminalTick()

                ' The verify command passes the server's challenge and cryptogram back to the card
                ' reader.
                CardReaderVerifyString = objManager.BuildVerifyCardReaderHostAuthString(TNGLIB.HostChallenge, TNGLIB.HostCryptogram, TrxDatetime)
                If CardReaderVerifyString <> "" Then
                    FuncLib.InsertTouchNGoTerminalLog("T510", FReferenceDocumentNo, CardReaderVerifyString, "TNG_CARD_RELOAD")
                    SubmitCardReaderRequest(CardReaderVerifyString)
                Else
                    FuncLib.ShowWaitDialog("Card Reader String Building Failed, Please Contact Administrator.", True)
                    SAMMarriesResponse = ""
                    Me.Enabled = True
                    Exit Sub
                End If

            ElseIf SAMMarriesResponse = "T511" Then ' START CARD READER
                FuncLib.CloseWaitDialog()
                Me.Enabled = True
                ' Reaching T511 completes the pairing. The date is recorded, IsDoneSamMaries is
                ' set and the reader is shown as Ready.
                TNGLIB.UpdateSAMMariesDate()
                Me.IsDoneSamMaries = True
                Me.picTNG.Image = My.Resources.icons8_Online_50
                Me.lblTouchNGo1.Text = "Ready"
            End If

        End If

    End Sub

End Class
