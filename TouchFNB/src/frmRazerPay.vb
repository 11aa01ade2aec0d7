' Takes an e-wallet payment through RazerPayManager for the amount shown on this form, using the
' scanned customer barcode and a reference built from the current document number. A "00" reply
' records the settlement and pushes a payment line into frmPayment. A "01" or "11" reply starts
' timer_PendingPay, which polls DoInquiry on the saved reference (sReferenceNO). If the poll still
' has no "00" by its sixth tick, the timer reverses the charge. Each raw reply is logged through
' InsertTouchNGoTerminalLog before its JSON is read.
Imports Newtonsoft.Json

Public Class frmRazerPay

    Private NewRazerpayManager As New RazerPayManager
    Private SmartRazerPay As New SmartRazerPay
    Private bPendingAuthorization As Boolean = False
    ''' <summary>
    ''' Captures whichever row of frmMain.BSAccsm is current when this form is created; later moves
    ''' of that binding source do not change it.
    ''' </summary>
    Dim mRow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

    ''' <summary>
    ''' Counts timer ticks since the pending state began; reset to zero each time a new pending
    ''' payment starts polling.
    ''' </summary>
    Private iTimerActiveCount As Integer = 0
    ''' <summary>
    ''' Holds the reference of the payment awaiting confirmation, so the timer's inquiry and
    ''' reversal target the same charge.
    ''' </summary>
    Private sReferenceNO As String = ""

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub LoadCustomTheme()
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnPayment.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub
    ''' <summary>
    ''' Puts the balance into lblAmount, which btnPayment_Click later sends as the charge amount,
    ''' then passes frmPayment and this form to FuncLib.ShowDialogWithSplash.
    ''' </summary>
    Sub ShowReDeem(ByVal dBalance As Decimal)
        lblAmount.Text = dBalance.ToString
        FuncLib.ShowDialogWithSplash(frmPayment, Me)
    End Sub
    Private Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
        If txtBarcode.Text = "" Then
            FuncLib.ShowWaitDialog("Please Scan Payment Barcode.")
            Exit Sub
        End If
        Dim sAmount As String = lblAmount.Text

        Try
            Dim sCurrDocNo As String
            ' In deposit mode the document number comes from the terminal's "RN" sequence via
            ' GetLastDocNo; otherwise it is the captured row's DocumentNo.
            If frmPayment.IsEnableDeposit = "Y" Then
                sCurrDocNo = GetLastDocNo(DefaultSetting.sTerminal, "RN")
            Else
                sCurrDocNo = mRow("DocumentNo").ToString
            End If


            Me.Cursor = Cursors.WaitCursor
            Dim iRandomNumber As Integer = GetRandom(1, 9990)

            ' The reference always uses the row's DocumentNo plus a random suffix, e.g. "INV001"
            ' and 42 give "INV001-42", so repeat attempts on one document get distinct references.
            Dim refNo As String = mRow("DocumentNo") + "-" + CStr(iRandomNumber)

            Dim sResult As String = ""

            sResult = NewRazerpayManager.DoPayment(txtBarcode.Text, refNo, sAmount, "MYR", sCurrDocNo)

            ' An empty reply skips all handling and leaves the form open for another try.
            If sResult <> "" Then
                InsertTouchNGoTerminalLog("RESULT", refNo, sResult, "RAZER_EWALLET_PAYMENT")
                Dim dsResult As Object = JsonConvert.DeserializeObject(sResult)

                'SUCCESSFUL 
                If dsResult("statusCode") = "00" Then
                    ProcessSuccessPay(dsResult, sCurrDocNo, refNo)
                    Dispose()
                ElseIf dsResult("statusCode") = "01" Or dsResult("statusCode") = "11" Then

                    frmRazerPayProgressPanel.Show()

                    timer_PendingPay.Enabled = True
                    iTimerActiveCount = 0
                    sReferenceNO = refNo

                    btnClose.Enabled = False
                    btnPayment.Visible = False
                Else
                    frmRazerPayProcess.Show()
                    frmRazerPayProcess.lblfunction.Text = "E-Wallet Payment Error"
                    frmRazerPayProcess.ProcessJsonResult(sResult)
                    Application.DoEvents()
                End If
            End If

        Catch ex As Exception
            FuncLib.CatchError(70001, "E-Wallet Process Error.", ex.Message)
        End Try
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Records a confirmed e-wallet payment in two independent steps: a settlement row, then a
    ''' payment line in frmPayment. Both the direct reply and the timer's successful inquiry use it.
    ''' </summary>
    Sub ProcessSuccessPay(dsResult As Object, CurrDocNo As String, MerchantOrderNo As String)
        Try
            ' Rows(0) throws when no active RAZEREWALL payment type exists. The Catch then skips
            ' the settlement, and the payment line is still added below.
            Dim drowFromAcPayment As DataRow = FuncLib.OpenSql("Select top 1 * from AcPayment where PaymentType = 'RAZEREWALL' and Active = 'Y'").Rows(0)

            ' Merchant and terminal IDs come from the SmartRazerPay settings object, not from the
            ' gateway reply.
            Dim mID As String = SmartRazerPay.MerChantID
            Dim sCardName As String = SmartRazerPay.GetPayChannelDescription(dsResult("channelId"))

            Dim sAuthorizationCode As String = dsResult("authorizationCodeType")
            Dim sAmount As String = dsResult("amount")

            Dim sPayerId As String = dsResult("payerId")
            Dim sMOLTransactionId As String = dsResult("molTransactionId")
            Dim sApprovalCode As String = dsResult("authorizationCodeType")
            Dim sStatusCode As String = dsResult("statusCode")

            Dim sTerminalID As String = SmartRazerPay.TerminalId

            Dim insertPaySettleParam As New InsertPaymentSettleParam(mID, CurrDocNo, drowFromAcPayment("AcPaymentCode").ToString, SmartRazerPay.GetPayChannelDescription(dsResult("channelId")), sCardName, sAuthorizationCode,
                                                                     sAmount, sPayerId, sMOLTransactionId, "", sApprovalCode, MerchantOrderNo, sStatusCode, sTerminalID,
                                                                     MerchantOrderNo, "SALES", mID, "N/A", "N/A", "False", "N/A", "", "", "")
            ' The settlement is written before the payment line is added. The line has its own
            ' Try, so a failure here still leaves frmPayment with the line for the charge taken.
            FuncLib.InsertPaymentSettle(insertPaySettleParam)
        Catch ex As Exception
            FuncLib.CatchError(70001, "E-Wallet Process Error.", ex.Message)
        End Try

        Try
            'do push to dgv
            frmPayment.txtCardNo2.Text = mRow("InCardNo").ToString 'CardNo
            frmPayment.txtApprovalCode2.Text = dsResult("molTransactionId") 'gettransacationId
            frmPayment.txtBankName.Text = SmartRazerPay.GetPayChannelDescription(dsResult("channelId"))
            frmPayment.SRazerPayCardName = SmartRazerPay.GetPayChannelDescription(dsResult("channelId"))
            frmPayment.SRazerPayChannelID = dsResult("channelId")
            frmPayment.btnAdd.PerformClick()

        Catch ex As Exception
            FuncLib.CatchError(70001, "E-Wallet Process Error.", ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The Static generator persists across calls on this form instance, so it is not reseeded each
    ''' time. Next's upper bound is exclusive, which gives 1 to 9989 for the arguments used here.
    ''' </summary>
    Public Function GetRandom(ByVal Min As Integer, ByVal Max As Integer) As Integer
        'Generate new random number every time
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

    ''' <summary>
    ''' Pressing Enter on the form runs the same path as clicking the pay button.
    ''' </summary>
    Private Sub frmRazerPay_KeyDown(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            btnPayment_Click(btnPayment, New EventArgs)
        End If
    End Sub

    Private Sub timer_PendingPay_Tick(sender As Object, e As EventArgs) Handles timer_PendingPay.Tick
        ' The counter rises before the Try, so ticks that throw still count toward the reversal
        ' limit.
        iTimerActiveCount += 1
        Try
            Dim sCurrDocNo As String
            ' The document number is recomputed on each tick the same way as in btnPayment_Click,
            ' so deposit mode reads GetLastDocNo again here.
            If frmPayment.IsEnableDeposit = "Y" Then
                sCurrDocNo = GetLastDocNo(DefaultSetting.sTerminal, "RN")
            Else
                sCurrDocNo = mRow("DocumentNo").ToString
            End If

            Dim sResult As String = NewRazerpayManager.DoInquiry(sReferenceNO)
            If sResult <> "" Then
                InsertTouchNGoTerminalLog("RESULT", sReferenceNO, sResult, "RAZER_EWALLET_INQUIRY")
                Dim dsResult As Object = JsonConvert.DeserializeObject(sResult)
                ' On confirmation the progress panel is closed first, then the payment is
                ' recorded, and the timer is stopped before the form is disposed.
                If dsResult("statusCode") = "00" Then
                    'Proceed FrmPayment done payment line.
                    frmRazerPayProgressPanel.Dispose()
                    ProcessSuccessPay(dsResult, sCurrDocNo, sReferenceNO)

                    timer_PendingPay.Enabled = False
                    Me.Dispose()
                    Exit Sub
                End If
            End If
            ' When the sixth tick passes without a "00" inquiry, polling stops and the charge is
            ' reversed. The inquiry on that tick still runs first and can succeed.
            If iTimerActiveCount >= 6 Then 'attempt inquiry for 1 min ( 10 sec interval )
                frmRazerPayProgressPanel.Dispose()
                timer_PendingPay.Enabled = False

                '---- Do REVERSAL ----


                Dim iRandomNumber As Integer = GetRandom(1, 9990)
                Dim refNo As String = mRow("DocumentNo") + "-" + CStr(iRandomNumber)

                sResult = NewRazerpayManager.DoReversal(refNo, sReferenceNO)
                If sResult <> "" Then
                    InsertTouchNGoTerminalLog("RESULT", refNo, sResult, "RAZER_EWALLET_REVERSAL")
                    Dim dsResult As Object = JsonConvert.DeserializeObject(sResult)

                    'SUCCESSFUL 
                    If dsResult("statusCode") = "00" Then
                        FuncLib.ShowWaitDialog("Maximum Retry time Reached, Payment Cancelled!")
                        Me.Dispose()
                    Else
                        frmRazerPayProcess.Show()
                        frmRazerPayProcess.lblfunction.Text = "E-wallet Payment Error"
                        frmRazerPayProcess.ProcessJsonResult(sResult)
                        Application.DoEvents()
                        Me.Dispose()
                    End If
                Else
                    'FAILED AUTO REVERSAL, UNCATCHED DANGEROUS ERROR
                    InsertError(70001, "Failed Auto Reversal Transaction", "DoReversal() - RefNo : " & refNo & ", RefundTrxRefNo : " & sReferenceNO)
                    FuncLib.ShowWaitDialog("Auto Void Ewallet Transaction Failed, Please Contact Admin.")
                    Me.Dispose()
                End If

            End If

        Catch ex As Exception
            frmRazerPayProgressPanel.Dispose()
            FuncLib.CatchError(70001, "E-wallet Process Error.", ex.Message)
        End Try
    End Sub

    Private Sub frmRazerPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Focus starts in the barcode box so a scan lands there directly.
        txtBarcode.Select()
    End Sub
End Class
