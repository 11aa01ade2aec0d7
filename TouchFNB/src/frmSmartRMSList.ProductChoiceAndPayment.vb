' Handles picking a product button and then paying for it. ThirdLayerButton_Click reads the
' button's TriggerAPI to prepare the form: it sets up biller reference fields, starts
' stock-request verification, or readies the Touch 'n Go reload terminal. It then stores the
' choice in CurrentActiveAPI. btnPayment_Click later reads CurrentActiveAPI to send the cash
' payment to the matching process, so a product click must come first. When the payment reports
' success, it resets the transaction, releases the serial port and hands focus back to the main
' form.
Imports System.IO.Ports
Imports System.Net.Sockets
Imports System.Threading.Thread
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout
Imports DevExpress.XtraLayout.Utils
Imports UltimateZip
Imports Stimulsoft.Report
Imports Newtonsoft.Json
Imports DevComponents
Imports DevComponents.DotNetBar
Partial Public Class frmSmartRMSList
    Inherits System.Windows.Forms.Form

    Private Async Sub ThirdLayerButton_Click(sender As Object, e As EventArgs)
        Dim mButton As RMSButtonList = CType(sender, RMSButtonList)
        Dim objSmartRMS As SmartRMS

        ' The biller branch clears all reference fields, then enables and labels fields 2 to 4
        ' only when the button supplies a non-empty label; the trailing asterisk marks them as
        ' required.
        If mButton.TriggerAPI = "BILLER" Then
            pnlFillInfo.Visible = True
            txtReference2.Text = ""
            txtReference2.Enabled = False
            txtReference2.Properties.AdvancedModeOptions.Label = ""
            txtReference3.Enabled = False
            txtReference3.Properties.AdvancedModeOptions.Label = ""
            txtReference4.Enabled = False
            txtReference4.Properties.AdvancedModeOptions.Label = ""
            txtReference1.Text = ""
            txtReference1Conf.Text = ""
            txtReference2.Text = ""
            txtReference3.Text = ""
            txtReference4.Text = ""
            txtAmount.Text = ""
            ' Payment starts disabled so that only Verify can be used after a biller is chosen.
            btnVerify.Enabled = True
            btnPayment.Enabled = False
            If mButton.BillReferenceNo1.ToString <> "" Then
                txtReference1.Properties.AdvancedModeOptions.Label = mButton.BillReferenceNo1.ToString & "*"
                txtReference1Conf.Properties.AdvancedModeOptions.Label = mButton.BillReferenceNo1.ToString & "(Confirm)*"
            End If

            If mButton.BillReferenceNo2.ToString <> "" Then
                txtReference2.Enabled = True
                txtReference2.Properties.AdvancedModeOptions.Label = mButton.BillReferenceNo2.ToString & "*"
            End If

            If mButton.BillReferenceNo3.ToString <> "" Then
                txtReference3.Enabled = True
                txtReference3.Properties.AdvancedModeOptions.Label = mButton.BillReferenceNo3.ToString & "*"
            End If

            If mButton.BillReferenceNo4.ToString <> "" Then
                txtReference4.Enabled = True
                txtReference4.Properties.AdvancedModeOptions.Label = mButton.BillReferenceNo4.ToString & "*"
            End If

            lblMinAmount.Text = mButton.BillMinAmount.ToString
            lblMaxAmount.Text = mButton.BillMaxAmount.ToString
            txtProductCode.Text = mButton.CodeValue.ToString
            ' Tag carries the merchant service ID next to the displayed product code.
            txtProductCode.Tag = mButton.MerchantServiceID.ToString
            txtProductCode.Enabled = False
        ElseIf mButton.TriggerAPI = "StockReq" Then
            Amount.Text = mButton.ItemPriceValue
            TriggerStockReqVerify(mButton.CodeValue)
        ElseIf mButton.TriggerAPI = "TNGReload" Then
            objSmartRMS = New SmartRMS
            ' Or evaluates both sides, and an empty terminal ID or an empty secret key aborts the
            ' reload.
            If objSmartRMS.TNGMerchantTerminalId = "" Or objSmartRMS.TNGMerchantSecretKey = "" Then
                FuncLib.ShowWaitDialog("TouchNGo Reload Setting not configured! Please Contact Administrator for more info.", True, "")
                Exit Sub
            End If

            If CheckPortConnection() = False Then
                Exit Sub
            End If

            ProcessSAMMarries()

            ' Polls every two seconds until the SAM response is "T511" or the error flag is set;
            ' there is no timeout, and Await keeps the UI responsive while waiting.
            Do Until SAMMarriesResponse = "T511" Or IsErrorOccurs
                If IsErrorOccurs = True Then
                    Exit Do
                End If

                Await Task.Delay(2000)
            Loop

            pnlTouchNGoStatus.Visible = True
            Amount.Text = mButton.ItemPriceValue

            If IsDoneSamMaries = False Then
                FuncLib.ShowWaitDialog("TouchNGo Reload Terminal not Initialised. Process Abort!", True, "")
                Exit Sub
            End If

            ' Any lines already pending in the main form's sale are undone before the reload
            ' product is inserted.
            If frmMain.BSAccsD.Count > 0 Then frmMain.UndoNewSales()

            FDocumentNo = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")
            Dim rndRef = GetRandom(1, 9990)
            ' The reference is the document number plus a random suffix, so "CS001" with 57 gives
            ' "CS001-57".
            FReferenceDocumentNo = FDocumentNo & "-" & rndRef
            InsertTouchNGoProduct(mButton.CodeValue)
        Else
            FuncLib.ShowWaitDialog("Service not Supported! Please Contact Administrator for more info.", True, "")
            Exit Sub
        End If

        ' Only branches that finish without Exit Sub reach this line, so a failed or unsupported
        ' choice leaves the previous API in place.
        CurrentActiveAPI = mButton.TriggerAPI
    End Sub

    Private Async Sub btnPayment_Click(sender As Object, e As EventArgs) Handles btnPayment.Click
        FuncLib.ShowDialogWithSplash(Me, frmRMSCashInput)

        Dim FStatus As Boolean = False

        ' An empty cash box means the dialog produced no amount, so nothing is processed.
        If txtCash.Text = "" Then Exit Sub

        ' For example, 50 cash against a 52.30 amount is rejected here; CDec throws if either text
        ' is not numeric.
        If CDec(txtCash.Text) < CDec(Amount.Text) Then
            FuncLib.ShowWaitDialog("Payment Amount Is Less Than Bill Amount! Please Try Again.", True, "")
            Exit Sub
        End If

        If CurrentActiveAPI = "BILLER" Then
            FStatus = Await ProcessPayBill()
        ElseIf CurrentActiveAPI = "StockReq" Then
            FStatus = Await ProcessStockRequest()
        ElseIf CurrentActiveAPI = "TNGReload" Then
            ' A new reference is generated on each payment attempt, so retries do not reuse the
            ' suffix.
            Dim rndRef = GetRandom(1, 9990)
            FReferenceDocumentNo = FDocumentNo & "-" & rndRef
            TrxDatetime = Date.Now
            ' This call is not awaited and does not set FStatus, so this branch falls through to
            ' the else path and leaves the form open.
            ProcessTNGReload()
        End If

        If FStatus = True Then
            ResetRMSTransaction(0)
            If SerialPort1.IsOpen = True Then
                SerialPort1.Close()
                SerialPort1.Dispose()
            End If
            frmMain.txtBarcode.Select()
            frmMain.Timer1.Enabled = True
            Me.Close()
            Me.Dispose()
        Else
            Exit Sub
        End If

    End Sub


End Class
