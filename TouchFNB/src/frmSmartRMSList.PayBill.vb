' Confirms a bill payment with the merchant service through SmartRMSManager, asks again while the
' reply code is "01", and then saves the outcome on drRMS through the table adapter. A "00" reply
' is stored as Success with its order id and instruction. Any other code, or an empty reply, is
' stored as Pending. In all three cases the cash tendered is then recorded through frmPayment, the
' change is shown on the main form and the customer display, and the buttons switch from Payment
' to Verify. The method returns True once all of this is done, and False if any step throws.
Imports DevExpress.XtraEditors
Imports BoostApiSDK
Imports DevExpress.XtraGrid.Views.Base
Imports TouchFNB.cConstantFNB
Imports TouchFNB.cConstant
Imports Vlc.DotNet.Core.Interops.Signatures
Imports TouchFNB.FNBDataSetTableAdapters
Imports SmartAccLibrary
Imports SmartAccLibrary.SmartXMLManager

Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three branches differ only in what they write to drRMS; from the change calculation down
    ''' they repeat the same steps, so a change to one branch usually belongs in all three.
    ''' </summary>
    Private Async Function ProcessPayBill() As Task(Of Boolean)
        Try
            Dim RMSMgr As New SmartRMSManager
            Dim tacSMRMS As New AcCSMRazerMerchantServicesTableAdapter
            Dim drAccsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' TrxDate is taken once, so every confirm call, including retries, and the stored
            ' TrxDateTime carry the same timestamp.
            Dim TrxDate As DateTime = Date.Now
            Dim TrxStatus As String

            ' An empty reply is treated as no answer and goes to the outer Else, which saves the
            ' row as Pending.
            TrxStatus = RMSMgr.DoConfirmPayBill(drRMS("ReferenceNo"), drRMS("RMSAuthToken"), TrxDate)

            If Not TrxStatus = "" Then
                ' The raw reply is logged before parsing, so it is kept even if deserialization
                ' throws.
                Call FuncLib.InsertTouchNGoTerminalLog("RESULT", drRMS("ReferenceNo"), TrxStatus, "RMS_BILL_CONFIRM")

                'Deserialize returned json format data
                Dim objs As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(TrxStatus)
                ' objs is late-bound, so objs("respCode") is looked up on the parsed JSON object
                ' at run time.
                Dim iTries As Integer = 0

                ' Only "01" is retried, at most three more times. For example, if every reply is
                ' "01", passes run with iTries 0, 1 and 2, and the loop stops at 3 after four
                ' confirm calls and about 15 seconds of waiting.
                While objs("respCode") = "01" And iTries < 3
                    ShowWaitDialog("Resubmit Tries " & iTries + 1, False, "")
                    TrxStatus = RMSMgr.DoConfirmPayBill(drRMS("ReferenceNo"), drRMS("RMSAuthToken"), TrxDate)
                    ' An empty retry reply leaves objs unchanged, so a "01" stays in place and the
                    ' loop keeps counting.
                    If Not TrxStatus = "" Then
                        Call FuncLib.InsertTouchNGoTerminalLog("RESULT", drRMS("ReferenceNo"), TrxStatus, "RMS_BILL_CONFIRM")

                        'Deserialize returned json format data
                        objs = Newtonsoft.Json.JsonConvert.DeserializeObject(TrxStatus)
                    End If
                    iTries = iTries + 1
                    ' The Await yields to the UI thread, so the form stays responsive during the
                    ' five-second pause.
                    Await Task.Delay(5000)
                    CloseWaitDialog(frmDialog)
                End While

                ' Every code except "00" falls to Pending, including a "01" still present after
                ' the retries.
                If objs("respCode") = "00" Then 'Status : Success
                    'Update Local SQL Database
                    drRMS.BeginEdit()
                    drRMS("RMSOrderID") = objs("orderId").ToString
                    drRMS("RMSInstruction") = objs("instruction").ToString
                    drRMS("TrxDateTime") = TrxDate
                    drRMS("TrxStatus") = "Success"
                    drRMS.EndEdit()
                    ' Rows.Add needs drRMS to be a detached row of this table; Update then writes
                    ' the pending insert to the database.
                    frmMain.FNBDataSet.AcCSMRazerMerchantServices.Rows.Add(drRMS)
                    tacSMRMS.Update(frmMain.FNBDataSet.AcCSMRazerMerchantServices)

                    ' The change is cash minus the bill amount, for example 50.00 − 42.30 = 7.70.
                    ' It is negative if too little cash was entered.
                    txtChange.Text = Decimal.Parse(txtCash.Text) - Decimal.Parse(Amount.Text)

                    'Show cash payment to record
                    ' Waits for frmPayment's Shown event before filling its fields and clicking
                    ' Add.
                    Dim Tcs As New TaskCompletionSource(Of Boolean)
                    ' The handler is attached before Show so the Shown event cannot be missed, and
                    ' the Await resumes only after frmPayment is visible.
                    AddHandler frmPayment.Shown, Sub(sender, e) Tcs.SetResult(True)
                    frmPayment.Show()
                    Await Tcs.Task

                    Try
                        ' IsRMSTrx is True only while Add runs. Finally clears it and closes
                        ' frmPayment even if Add fails; a failure goes on to the outer Catch, so no
                        ' change is shown.
                        frmMain.IsRMSTrx = True
                        frmPayment.txtPaymentAmount.Text = txtCash.Text
                        ' Index 0 selects the first payment type, and its text is copied to the
                        ' label the Add handler reads.
                        frmPayment.cboPaymentType.SelectedIndex = 0
                        frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
                        ' PerformClick runs the Add handler synchronously while IsRMSTrx is still
                        ' True.
                        frmPayment.btnAdd.PerformClick()
                    Finally
                        frmMain.IsRMSTrx = False
                        frmPayment.Close()
                    End Try

                    frmMain.lblTotal.Text = "Change: "
                    ' The change text from the earlier subtraction is shown to two decimal places.
                    frmMain.lblAmount.Text = FormatNumber(CDec(txtChange.Text), 2)
                    CustomerDisplay("Pay: " & FormatNumber(CDec(txtCash.Text), , , , ), "Change: " & FormatNumber(CDec(txtChange.Text), , , , ))

                    frmMain.EnableDisplay(True)

                    'Enable Verify Button, Disable Payment Button
                    btnVerify.Enabled = True
                    btnPayment.Enabled = False

                    'Clear data
                    txtAmount.Text = ""
                    txtAccount.Text = ""

                    Return True
                Else
                    'Update Local SQL Database
                    drRMS.BeginEdit()
                    drRMS("TrxDateTime") = TrxDate
                    ' A code other than "00" is saved as Pending with no order id or instruction.
                    drRMS("TrxStatus") = "Pending"
                    drRMS.EndEdit()
                    frmMain.FNBDataSet.AcCSMRazerMerchantServices.Rows.Add(drRMS)
                    tacSMRMS.Update(frmMain.FNBDataSet.AcCSMRazerMerchantServices)

                    txtChange.Text = Decimal.Parse(txtCash.Text) - Decimal.Parse(Amount.Text)

                    'Show cash payment to record
                    Dim Tcs As New TaskCompletionSource(Of Boolean)
                    AddHandler frmPayment.Shown, Sub(sender, e) Tcs.SetResult(True)
                    frmPayment.Show()
                    Await Tcs.Task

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
                    CustomerDisplay("Pay: " & FormatNumber(CDec(txtCash.Text), , , , ), "Change: " & FormatNumber(CDec(txtChange.Text), , , , ))

                    frmMain.EnableDisplay(True)

                    'Enable Verify Button, Disable Payment Button
                    btnVerify.Enabled = True
                    btnPayment.Enabled = False

                    'Clear data
                    txtAmount.Text = ""
                    txtAccount.Text = ""

                    Return True
                End If
            Else
                'Update Local SQL Database
                drRMS.BeginEdit()
                ' With no reply at all, the row is still saved, as Pending, before the cash is
                ' recorded.
                drRMS("TrxDateTime") = TrxDate
                drRMS("TrxStatus") = "Pending"
                drRMS.EndEdit()
                frmMain.FNBDataSet.AcCSMRazerMerchantServices.Rows.Add(drRMS)
                tacSMRMS.Update(frmMain.FNBDataSet.AcCSMRazerMerchantServices)

                txtChange.Text = Decimal.Parse(txtCash.Text) - Decimal.Parse(Amount.Text)

                'Show cash payment to record
                Dim Tcs As New TaskCompletionSource(Of Boolean)
                AddHandler frmPayment.Shown, Sub(sender, e) Tcs.SetResult(True)
                frmPayment.Show()
                Await Tcs.Task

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
                CustomerDisplay("Pay: " & FormatNumber(CDec(txtCash.Text), , , , ), "Change: " & FormatNumber(CDec(txtChange.Text), , , , ))

                frmMain.EnableDisplay(True)

                'Enable Verify Button, Disable Payment Button
                btnVerify.Enabled = True
                btnPayment.Enabled = False

                'Clear data
                txtAmount.Text = ""
                txtAccount.Text = ""

                Return True
            End If
        Catch ex As Exception
            ' If the exception occurs after tacSMRMS.Update, the row already saved stays in the
            ' database, and the method reports False.
            CatchError(70110, "RMS Error, Please Check with System Administrator.", "ProcessPayBill() - " & ex.Message)

            Return False
        End Try
    End Function

End Class
