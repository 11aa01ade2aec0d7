Imports iPay88API

''' <summary>
''' The payment screen's entry handlers: the payment-type buttons, the keypad, adding a payment
''' line, and the sums of the lines that the checkout (btnPaymentOK_Click, Payment) saves.
''' </summary>
Partial Public Class frmPayment

    ''' <summary>
    ''' Selects the button's payment type. A channel with its own terminal or host takes the
    ''' payment there and adds the line when it is approved; a type that needs card details opens
    ''' them; any other type adds the line at once. An empty amount is the amount still due.
    ''' </summary>
    Private Sub PaymentTypeButtonClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim btn As PaymentTypeButton = CType(sender, PaymentTypeButton)
        FSelectedPaymentType = btn.PaymentType
        FSelectedPaymentCode = btn.PaymentCode
        FSelectedPaymentValue = btn.PaymentValue
        FSelectedIsForceBankName = btn.IsForceBankName
        FSelectedIsForceCardNo = btn.IsForceCardNo
        FSelectedIsForceApprovalCode = btn.IsForceApprovalCode
        FIsForceCheckUniqueCardNo = btn.IsForceCheckUniqueCardNo
        cboPaymentType.SelectedValue = btn.PaymentCode
        lblPaymentType.Text = cboPaymentType.Text

        If btn.PaymentValue <> 0 Then
            txtPaymentAmount.Text = btn.PaymentValue.ToString("0.00")
        ElseIf txtPaymentAmount.Text = "" Then
            Dim due As Decimal = CDec(lblTotal.Text) - CalAccsmBalance()
            If due <> 0 Then txtPaymentAmount.Text = due.ToString("0.00")
        End If

        ' A deposit line is taken only when it passes the deposit checks (btnPayDeposit_Click),
        ' which mark the payment as a deposit; a refused line leaves that mark as it was.
        If btn.IsEnableDeposit = "Y" Then
            Dim bDeposit As Boolean = bPayDeposit
            bPayDeposit = False
            btnPayDeposit_Click(btn, e)
            If Not bPayDeposit Then
                bPayDeposit = bDeposit
                Exit Sub
            End If
        End If

        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Select Case btn.PaymentType.ToUpper
            Case "PAYSYS"
                PaySysPayment()
            Case "GHL"
                GHLCreditCardPayment()
            Case "REVENUE"
                RevenueTerminalPayment(btn.PaymentCode, "20")
            Case "BOOST"
                BoostPayment()
            Case "WECHAT", "WECHATPAY"
                WeChatPayment()
            Case "SARAWAKPAY"
                DoSarawakMerchantScanPayment()
            Case "88UNIFIED"
                DoAllEWalletUnifiedPayment()
            Case PaymentType.GetPaymentTypeNames().ToUpper
                DoiPay88MerchantScanPayment(PaymentType.PaymentTypesEnum.All)
            Case "TOUCHNGO"
                ' The reply timer takes the device's answer, as for a refund (frmPayment_Shown).
                WaitReplyTimer.Enabled = True
                ProcessTouchNGO(drAcsm("DocumentNo").ToString, btn.PaymentCode, 0, "", "SALES")
            Case "FASSPAY"
                FASSPAYPayment(btn.PaymentCode)
            Case "PINELABS"
                Using frm As New frmPineLabsTerminal
                    frm.POSPaymentCode = btn.PaymentCode
                    frm.TransactionCode = "4001"
                    frm.AmountTransaction = CDec(txtPaymentAmount.Text)
                    frm.TransactionID = drAcsm("DocumentNo").ToString
                    frm.TransactionIDToTerminal = drAcsm("DocumentNo").ToString
                    frm.ShowDialog()
                End Using
                If bIsPineLabsRequestSuccess Then
                    bIsPineLabsRequestSuccess = False
                    btnAdd.PerformClick()
                End If
            Case "INCARD"
                Using frm As New frmInCardRedeem
                    frm.ShowDialog()
                End Using
            Case "INCARDCR"
                Using frm As New frmInCardCRRedeem
                    frm.ShowDialog()
                End Using
            Case "INCARDVC"
                Using frm As New frmInCardVoucherRedeem
                    frm.ShowReDeem()
                End Using
            Case "RAZEREWALL"
                Using frm As New frmRazerPay
                    frm.ShowReDeem(CDec(txtPaymentAmount.Text))
                End Using
            Case Else
                IsCardPayment = btn.IsForceCardNo = "Y"
                If btn.IsForceCardNo = "Y" Or btn.IsForceApprovalCode = "Y" Or btn.IsForceBankName = "Y" Then
                    gbCreditCard.Visible = True
                    txtCardNo2.Focus()
                Else
                    btnAdd.PerformClick()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Adds the amount as a line of the selected payment type, with the card details when the type
    ''' asks for them. A second cash line overwrites the first. When the lines cover the bill the
    ''' sale is checked out.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click, btnEnter.Click
        If cboPaymentType.SelectedIndex = -1 Then
            ShowWaitDialog("Please select Payment Type!", True, "")
            Exit Sub
        End If
        If txtPaymentAmount.Text = "" Or Not IsNumeric(txtPaymentAmount.Text) Then
            ShowWaitDialog("Please key in the Payment Amount.", True, "")
            txtPaymentAmount.Focus()
            Exit Sub
        End If
        Dim drAcpm As DataRow = LookUpDataSet.AcPayment.Select("AcPaymentCode = " & stQuotedStr(cboPaymentType.SelectedValue.ToString))(0)
        Dim sPaymentCode As String = drAcpm("AcPaymentCode").ToString
        If (FSelectedIsForceCardNo = "Y" And txtCardNo2.Text = "") Or (FSelectedIsForceApprovalCode = "Y" And txtApprovalCode2.Text = "") Or
           (FSelectedIsForceBankName = "Y" And txtBankName.Text = "") Then
            ShowWaitDialog("Please key in the Card No., Approval Code and Bank Name.", True, "")
            gbCreditCard.Visible = True
            txtCardNo2.Focus()
            Exit Sub
        End If
        If FIsForceCheckUniqueCardNo = "Y" AndAlso CheckUniqueCardNo(sPaymentCode) Then
            ShowWaitDialog("Card No. already used for this Payment Type.", True, "")
            txtCardNo2.Focus()
            Exit Sub
        End If
        If drAcpm("PaymentType").ToString = "CASH" AndAlso CheckDuplicateCashPayment() Then Exit Sub

        Dim dBankCharges As Decimal = 0
        Decimal.TryParse(txtBankCharges2.Text, dBankCharges)
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dr As DataRow = FNBDataSet.AcCSMPayment.NewRow
        dr.BeginEdit()
        dr("DocumentNo") = drAcsm("DocumentNo").ToString
        dr("AcPaymentCode") = sPaymentCode
        dr("AcPaymentDesc") = drAcpm("AcPaymentDesc").ToString
        dr("PaymentType") = drAcpm("PaymentType").ToString
        dr("Amount") = CDec(txtPaymentAmount.Text) + dBankCharges
        dr("BankCharges") = dBankCharges
        dr("CardNo") = txtCardNo2.Text
        dr("ApprovalCode") = txtApprovalCode2.Text
        dr("BankName") = txtBankName.Text
        dr("DepositNo") = ""
        dr("CreateBy") = frmLogin.sCashier
        dr("Terminal") = DefaultSetting.sTerminal
        SetEWalletPaymentType(dr)
        dr.EndEdit()
        FNBDataSet.AcCSMPayment.Rows.Add(dr)
        BSAcCSMPayment.Position = BSAcCSMPayment.Count - 1
        ' A voucher line has its row in dtVoucher under its card number (btnDelete_ButtonClick
        ' drops it with the line); Payment records each one as used.
        If dr("PaymentType").ToString = "VOUCHER" Then
            Dim drVoucher As DataRow = dtVoucher.NewRow
            drVoucher("DocumentNo") = dr("DocumentNo")
            drVoucher("VoucherNo") = dr("CardNo")
            drVoucher("Amount") = dr("Amount")
            drVoucher("CreateBy") = frmLogin.sCashier
            dtVoucher.Rows.Add(drVoucher)
        End If

        txtPaymentAmount.Text = ""
        txtCardNo2.Text = ""
        txtApprovalCode2.Text = ""
        txtBankName.Text = ""
        txtBankCharges2.Text = "0"
        gbCreditCard.Visible = False
        IsCardPayment = False
        CalAcCSMPaymentAmount()
        cboPaymentType.SelectedIndex = -1
        FSelectedPaymentType = ""
        FSelectedPaymentCode = ""
        lblPaymentType.Text = ""

        Dim total As Decimal = CDec(lblTotal.Text)
        If IsEnableDeposit <> "Y" And Math.Abs(CalAccsmBalance()) >= Math.Abs(total) Then
            btnPaymentOK_Click(sender, e)
        End If
    End Sub

    ''' <summary>Sum of the amounts of the payment lines.</summary>
    Private Function CalAccsmBalance() As Decimal
        Dim balance As Decimal = 0
        For Each dr As DataRow In FNBDataSet.AcCSMPayment.Rows
            If dr.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(dr("Amount")) Then balance += CDec(dr("Amount"))
        Next
        Return balance
    End Function

    ''' <summary>
    ''' Sums the payment lines into cash, card and other (every type but CASH and CARD) and their
    ''' bank charges, which the total and the change follow.
    ''' </summary>
    Public Sub CalAcCSMPaymentAmount()
        Dim cash, card, other, charges As Decimal
        For Each dr As DataRow In FNBDataSet.AcCSMPayment.Rows
            If dr.RowState = DataRowState.Deleted OrElse IsDBNull(dr("Amount")) Then Continue For
            Select Case dr("PaymentType").ToString.ToUpper
                Case "CASH"
                    cash += CDec(dr("Amount"))
                Case "CARD"
                    card += CDec(dr("Amount"))
                Case Else
                    other += CDec(dr("Amount"))
            End Select
            If Not IsDBNull(dr("BankCharges")) Then charges += CDec(dr("BankCharges"))
        Next
        fCash = cash
        fCard = card
        fOther = other
        txtBankCharges.Text = charges.ToString
        txtCash.Text = cash.ToString
        txtCard.Text = card.ToString
        txtOther.Text = other.ToString
        CalChange()
    End Sub

    ''' <summary>True when a line was already confirmed by its channel (points, credits, card terminal, e-wallet) and so cannot be undone here.</summary>
    Private Function CheckPayTypeExist() As Boolean
        For Each dr As DataRow In FNBDataSet.AcCSMPayment.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            Select Case dr("PaymentType").ToString.ToUpper
                Case "INCARD", "INCARDCR", "INCARDVC", "PAYSYS", "RAZEREWALL"
                    Return True
            End Select
        Next
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Return FNBDataSet.AcCSMPayment.Rows.Count > 0 AndAlso
            FuncLib.OpenSql("Select 1 from AcCSMPaymentSettle where DocumentNo = " & FuncLib.stQuotedStr(drAcsm("DocumentNo").ToString)).Rows.Count > 0
    End Function

    ''' <summary>Keeps the sums in step when a line of the table is deleted.</summary>
    Private Sub AddHandlerForDatatable(ByVal ds As DataSet, ByVal sTableName As String)
        RemoveHandler ds.Tables(sTableName).RowDeleted, AddressOf PaymentRowDeleted
        AddHandler ds.Tables(sTableName).RowDeleted, AddressOf PaymentRowDeleted
    End Sub

    Private Sub PaymentRowDeleted(ByVal sender As Object, ByVal e As DataRowChangeEventArgs)
        CalAcCSMPaymentAmount()
    End Sub

    Private Sub GridControl1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.ButtonClick
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            e.Handled = True
            If BSAcCSMPayment.Count > 0 Then btnDelete_ButtonClick(sender, e)
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        Dim sKey As String = CType(sender, Control).Text
        If sKey = "." And txtPaymentAmount.Text.Contains(".") Then Exit Sub
        txtPaymentAmount.Text &= sKey
        txtPaymentAmount.Focus()
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        If Len(txtPaymentAmount.Text) > 0 Then txtPaymentAmount.Text = Mid(txtPaymentAmount.Text, 1, Len(txtPaymentAmount.Text) - 1)
        txtPaymentAmount.Focus()
    End Sub

    Private Sub buttonClear_Click(sender As Object, e As EventArgs) Handles buttonClear.Click
        txtPaymentAmount.Text = ""
        txtPaymentAmount.Focus()
    End Sub

    Private Sub txtPaymentAmount_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPaymentAmount.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            btnAdd.PerformClick()
        End If
    End Sub

    ''' <summary>The bank charge of a card line, worked out on the amount to pay.</summary>
    Private Sub btnBankCharges2_Click(sender As Object, e As EventArgs) Handles btnBankCharges2.Click
        If txtPaymentAmount.Text = "" Then
            FuncLib.ShowWaitDialog("Payment Amount Cannot be Blank.", True, "")
            txtPaymentAmount.Focus()
            Exit Sub
        End If
        frmBankCharges.ShowDialog()
    End Sub

    ''' <summary>The deposit's order details, as taken when deposit mode is chosen.</summary>
    Private Sub btnDepositRemark_Click(sender As Object, e As EventArgs) Handles btnDepositRemark.Click
        Dim drACCSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Using fOrderInfo As New frmOrderInfo(drACCSM)
            fOrderInfo.ShowDialog()
        End Using
    End Sub

    ''' <summary>The remark typed on the screen is the one Payment saves.</summary>
    Private Sub txtRemark2_TextChanged(sender As Object, e As EventArgs) Handles txtRemark2.TextChanged
        txtRemark.Text = txtRemark2.Text
    End Sub

    ''' <summary>Shows the balance or change on the customer display's payment panel.</summary>
    Private Sub lblChange_TextChanged(sender As Object, e As EventArgs) Handles lblChange.TextChanged
        If DefaultSetting.sIsLinkScreenDisplay <> "Y" Then Exit Sub
        If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
            frmDisplay2.lblBalanceOrChange.Text = lblPaymentBalance.Text.Replace(":", "").Trim
            frmDisplay2.lblBalanceOrChangeValue.Text = lblChange.Text
        Else
            frmDisplay.lblBalanceOrChange.Text = lblPaymentBalance.Text.Replace(":", "").Trim
            frmDisplay.lblBalanceOrChangeValue.Text = lblChange.Text
        End If
    End Sub

    ''' <summary>The customer display goes back to the sale lines once the payment screen is closed.</summary>
    Private Sub frmPayment_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        IsFormOpened = False
        If SerialPort1.IsOpen Then SerialPort1.Close()
    End Sub
End Class
