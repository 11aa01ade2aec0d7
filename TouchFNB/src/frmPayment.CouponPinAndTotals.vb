' Handles the in-card voucher check and the running totals on the payment form.
' CheckVerifyCouponList walks the coupon grid and asks SmartIncardManager to verify each voucher
' against the bill's gross amount. When the reply asks for a PIN, it calls VerifyCardPin, which
' keeps the PIN in the shared sInCardPassword and checks it through a balance query. A refused PIN
' or an empty reply strips the unredeemed Z007 voucher rows, rebuilds each item's Z007FixDiscAmt
' and recalculates the bill. The amount text boxes fill form fields that set lblTotal, and its
' change handler then refreshes the balance, the customer display and the payment buttons.
Imports DevExpress.XtraGrid.Views.Grid
Imports Newtonsoft.Json

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

#Region "Check Coupon Pin & Verify"

    ''' <summary>
    ''' Reads the coupons in gvCoupon through the grid's focused row, so it starts with MoveFirst
    ''' and steps with MoveNext. It sets bINCardVoucherVerify and bIsByPassIncardPin for the rest of
    ''' the form. It stops at the first passed PIN, refused PIN or empty reply.
    ''' </summary>
    Public Sub CheckVerifyCouponList()
        Dim iSmartIncardManager As New SmartIncardManager
        Dim iSmartIncardManagerDone As New SmartIncard
        Dim sCheckAPIResult As String
        Dim drv As DataRowView = frmMain.BSAccsm.Current
        Dim drCurrent As DataRow = drv.Row
        ' One document number is fetched once and sent with every VerifyVoucher call in the loop
        ' below.
        Dim strLastDocNoForVoucher As String = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")
        Dim bINCardPINVerify As Boolean = True
        frmMain.NewSmartInCard.CardNo = drCurrent("InCardNo")
        Dim dmDiscValueForIncardVoucher As Decimal = 0
        Dim drCoupon() As DataRow
        Dim drCoupon1() As DataRow
        ' Z007 and Z007Auto voucher discounts are added back, so the amount sent for verification
        ' is the bill before those vouchers were applied.
        drCoupon = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
        For Each dr1 As DataRow In drCoupon
            dmDiscValueForIncardVoucher += CDec(dr1.Item("DiscountValue"))
        Next
        drCoupon1 = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
        For Each dr1 As DataRow In drCoupon1
            If dr1.RowState <> DataRowState.Deleted Then
                dmDiscValueForIncardVoucher += CDec(dr1.Item("DiscountValue"))
            End If
        Next

        'For Over Slash Void
        Dim dmVoidDiscValueForIncardVoucher As Decimal = 0

        ' Negative ItemTotal lines are voids, and their sum is made positive and added back too.
        ' Compute returns DBNull when no line is negative, and its text is empty, so the value
        ' then stays 0.
        If frmMain.FNBDataSet.AcCSD.Rows.Count > 0 Then
            Dim amount As Object = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")

            If amount.ToString <> String.Empty Then
                dmVoidDiscValueForIncardVoucher = CDec(amount) * -1
            End If
        End If

        gvCoupon.MoveFirst()
        For CouponRow As Integer = 1 To gvCoupon.RowCount
            ' The amount checked is NetAmount + CentBalance + voucher discounts + voids. For
            ' example, 90 + 0.02 + 10 + 5 gives 105.02.
            sCheckAPIResult = iSmartIncardManager.VerifyVoucher(frmMain.NewSmartInCard, gvCoupon.GetFocusedRowCellValue("PromotionBatchID").ToString, strLastDocNoForVoucher, (CDec(drCurrent("NetAmount")) + CDec(drCurrent("CentBalance")) + dmDiscValueForIncardVoucher + dmVoidDiscValueForIncardVoucher))
            ' An empty reply is taken as the workstation being offline and goes to the removal
            ' branch below.
            If sCheckAPIResult <> "" Then
                Dim sCheckAPIResult1 = JsonConvert.DeserializeObject(sCheckAPIResult)
                ' Statuses other than BALANCE or COMPLETE leave this coupon unchanged, and the
                ' loop moves to the next row.
                If sCheckAPIResult1("Status") = "BALANCE" Or sCheckAPIResult1("Status") = "COMPLETE" Then
                    If sCheckAPIResult1("SkipCardPin").ToString = "0" Then 'If No Skip Card PIN, Show PIN Number Popup (According to Bank Management Comment)
                        bIsByPassIncardPin = False
                        ' Repeats until the PIN passes or the cashier declines a retry. Declining
                        ' clears bINCardPINVerify and leaves the outer For through Exit For.
                        Do While bINCardPINVerify = True
                            If VerifyCardPin() = False Then
                                If FuncLib.ShowConfirmDialog("PIN verification Failed, Try again? (Coupon/s will be Remove if 'NO')") = DialogResult.Yes Then
                                Else
                                    bINCardPINVerify = False
                                    Dim drCouponZ007() As DataRow

                                    ' Z007 rows already redeemed at sales (VoucherRedeemAtSales =
                                    ' "Y") are kept, and every other Z007 row is deleted.
                                    drCouponZ007 = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                                    If drCouponZ007.Length > 0 Then
                                        For Each dr As DataRow In drCouponZ007
                                            If dr.RowState <> DataRowState.Deleted Then
                                                If dr("VoucherRedeemAtSales").ToString <> "Y" Then
                                                    dr.BeginEdit()
                                                    dr.Delete()
                                                    dr.EndEdit()
                                                End If
                                            End If
                                        Next
                                        Dim dmTotalDiscAmt As Decimal = 0
                                        ' Each live item's Z007FixDiscAmt is rebuilt from the kept
                                        ' Z007 rows with its ItemNo, so an item with none goes
                                        ' back to 0. For example, two kept vouchers of 3 and 2
                                        ' give 5.
                                        For Each dr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                                            If dr.RowState <> DataRowState.Deleted Then
                                                dmTotalDiscAmt = 0
                                                Dim drVoucher() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherRedeemAtSales ='Y' And ItemNo='" & dr("ItemNo").ToString & "'")
                                                For Each dr1 As DataRow In drVoucher
                                                    dmTotalDiscAmt += CDec(dr1.Item("DiscountValue"))
                                                Next
                                                If dr.RowState <> DataRowState.Deleted Then
                                                    dr.BeginEdit()
                                                    dr("Z007FixDiscAmt") = dmTotalDiscAmt
                                                    dr.EndEdit()
                                                End If
                                            End If
                                        Next
                                        ' The grid is cleared and frmMain.CalAllDetail recomputes
                                        ' the bill before the display refresh. All of this runs
                                        ' only when at least one Z007 row was found.
                                        gvCoupon.SelectAll()
                                        gvCoupon.DeleteSelectedRows()
                                        frmMain.CalAllDetail()
                                        RefreshDisplay()
                                    End If
                                    Exit For
                                End If
                            Else
                                ' A passed PIN marks the vouchers as verified and starts
                                ' tmIncardPassword. Exit For means later coupons are not sent for
                                ' verification.
                                bINCardVoucherVerify = True
                                bINCardPINVerify = False
                                tmIncardPassword.Enabled = True
                                Exit For
                            End If
                        Loop
                    Else
                        ' When the reply allows skipping the PIN, the coupon counts as verified
                        ' and the loop goes on to the next row.
                        bIsByPassIncardPin = True
                        bINCardVoucherVerify = True
                    End If
                End If
            Else
                ' The offline path does the same removal and recalculation as a declined PIN
                ' retry.
                FuncLib.ShowWaitDialog("WorkStation offline, All Coupon/s will be Removed.")
                Dim drCouponZ007() As DataRow

                drCouponZ007 = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                If drCouponZ007.Length > 0 Then
                    For Each dr As DataRow In drCouponZ007
                        If dr.RowState <> DataRowState.Deleted Then
                            If dr("VoucherRedeemAtSales").ToString <> "Y" Then
                                dr.BeginEdit()
                                dr.Delete()
                                dr.EndEdit()
                            End If
                        End If
                    Next
                    Dim dmTotalDiscAmt As Decimal = 0
                    For Each dr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                        If dr.RowState <> DataRowState.Deleted Then
                            dmTotalDiscAmt = 0
                            Dim drVoucher() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherRedeemAtSales ='Y' And ItemNo='" & dr("ItemNo").ToString & "'")
                            For Each dr1 As DataRow In drVoucher
                                dmTotalDiscAmt += CDec(dr1.Item("DiscountValue"))
                            Next
                            If dr.RowState <> DataRowState.Deleted Then
                                dr.BeginEdit()
                                dr("Z007FixDiscAmt") = dmTotalDiscAmt
                                dr.EndEdit()
                            End If
                        End If
                    Next
                    gvCoupon.SelectAll()
                    gvCoupon.DeleteSelectedRows()
                    frmMain.CalAllDetail()
                    RefreshDisplay()
                End If
                Exit For
            End If
            gvCoupon.MoveNext()
        Next
    End Sub

    ''' <summary>
    ''' Returns True only when the service reports the PIN as verified. When VoucherCardPinEn is not
    ''' "1" or SesCode is empty, no Return runs, so the function yields Boolean's default False. The
    ''' caller's retry loop treats that as a failed PIN.
    ''' </summary>
    Private Function VerifyCardPin() As Boolean
        If frmMain.NewSmartInCard.VoucherCardPinEn = "1" Then
            ' The prompt shows only while no PIN is held, so a PIN kept from an earlier pass is
            ' reused without asking again.
            If sInCardPassword = "" Then
                InCardPasswordForm = New frmInCardPassword
                InCardPasswordForm.ShowPaymentIncardPassword(Me)
            End If

            Dim iSmartIncardManager As New SmartIncardManager
            Dim iSmartIncardManagerDone As New SmartIncard
            If frmMain.NewSmartInCard.SesCode <> "" Then ' If CardPin button is enable & need to key in card pin
                ' If the PIN is still empty after the prompt, none was given and the check fails
                ' at once.
                If sInCardPassword = "" Then
                    sInCardPassword = ""
                    Return False
                End If
                Dim sCheckAPIResult As String
                Dim drv As DataRowView = frmMain.BSAccsm.Current
                Dim drCurrent As DataRow = drv.Row
                ' The PIN is checked through CheckBalance, using the card number of the current
                ' bill row. The "2" and 0 arguments are passed unchanged.
                sCheckAPIResult = iSmartIncardManager.CheckBalance(drCurrent("InCardNo").ToString, sInCardPassword, "2", 0)
                If sCheckAPIResult <> "" Then
                    Dim GetCardPinAPIResult = JsonConvert.DeserializeObject(sCheckAPIResult)
                    ' Any CardPinVerified value other than "0" counts as a pass.
                    If GetCardPinAPIResult("CardPinVerified") <> "0" Then
                        Return True
                    Else
                        FuncLib.ShowWaitDialog("Pin verification Failed, Voucher could not be redeemed.")
                        ' Clearing the stored PIN on every failure makes the next attempt prompt
                        ' again.
                        sInCardPassword = ""
                        Return False
                    End If
                Else
                    sInCardPassword = ""
                    Return False
                End If
            Else

            End If
        Else
        End If

    End Function

#End Region

#Region "Textbox Changed"


    ''' <summary>
    ''' One handler serves all the amount boxes. Any edit checks the tender fields, reloads the
    ''' discount, bank charge and tax fields, and resets lblTotal.
    ''' </summary>
    Private Sub txtCash_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCash.TextChanged, txtDiscount.TextChanged,
                                                                                                        txtOther.TextChanged, txtCard.TextChanged, txtEntertainment.TextChanged,
                                                                                                        txtBankCharges.TextChanged, txtTax1Amt.TextChanged

        If Not IsNumeric(txtCash.Text) And txtCash.Text <> "" Then
            FuncLib.ShowWaitDialog("Invalid Number, Please key in again.")
            ' Blanking an invalid box raises TextChanged again, and that second pass accepts the
            ' empty value.
            txtCash.Text = ""
        End If

        If Not IsNumeric(txtCard.Text) And txtCard.Text <> "" Then
            FuncLib.ShowWaitDialog("Invalid Number, Please key in again.")
            txtCard.Text = ""
        End If

        If Not IsNumeric(txtOther.Text) And txtOther.Text <> "" Then
            FuncLib.ShowWaitDialog("Invalid Number, Please key in again.")
            txtOther.Text = ""
        End If

        If Not IsNumeric(txtEntertainment.Text) And txtEntertainment.Text <> "" Then
            FuncLib.ShowWaitDialog("Invalid Number, Please key in again.")
            txtEntertainment.Text = ""
        End If

        ' A blank box counts as 0. Other text is converted implicitly when assigned to the field.
        If txtDiscount.Text = "" Then
            fDiscount = 0
        Else
            fDiscount = txtDiscount.Text
        End If

        If txtBankCharges.Text = "" Then
            fBankCharges = 0
        Else
            fBankCharges = txtBankCharges.Text
        End If

        If txtTaxAmt.Text = "" Then
            fTaxAmt = 0
        Else
            fTaxAmt = txtTaxAmt.Text
        End If

        If txtTax1Amt.Text = "" Then
            fTax1Amt = 0
        Else
            fTax1Amt = txtTax1Amt.Text
        End If

        Dim drCurrent As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row()

        ' The total is NetAmount plus bank charges. It is rounded by stRoundCent when cent
        ' rounding is on, and to 2 decimals otherwise; for example, 50.00 + 1.50 gives 51.50. The
        ' refund branch computes the same value.
        If DefaultSetting.sIsRoundCent = "Y" Then
            lblTotal.Text = FormatNumber(FuncLib.stRoundCent(FormatNumber(CDec(drCurrent("NetAmount")) + fBankCharges, -1)))

            If frmMain.bRefund = True Then
                lblTotal.Text = FormatNumber(FuncLib.stRoundCent(FormatNumber(CDec(drCurrent("NetAmount")) + fBankCharges, -1)))
            End If

        Else
            lblTotal.Text = FormatNumber(FuncLib.stRound(CDec(drCurrent("NetAmount")) + fBankCharges, 2))

            If frmMain.bRefund = True Then
                lblTotal.Text = FormatNumber(FuncLib.stRound(CDec(drCurrent("NetAmount")) + fBankCharges, 2))
            End If
        End If

        ' When the text changes, lblTotal's change handler has already run, so CalChange works
        ' from the new total.
        CalChange()

    End Sub

    ''' <summary>
    ''' Bank charges can be entered only after a card amount. Focus moves to the card number once
    ''' the dialog has set a charge.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If txtCard.Text = "" Then
            FuncLib.ShowWaitDialog("Credit Card Amount Cannot be Blank.")
            txtCard.Focus()
            Exit Sub
        End If
        frmBankCharges.ShowDialog()
        If txtBankCharges.Text <> "" Then txtCardNo.Focus()
    End Sub

    Private Sub lblTotal_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTotal.TextChanged
        ' Commits any pending edit in the focused control before the total is read.
        Me.Validate()

        If lblTotal.Text = "" Then Exit Sub
        Dim TotalRM As Decimal = lblTotal.Text
        Dim NetAmt As Decimal
        Dim drCurrent As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row()
        NetAmt = drCurrent("NetAmount")
        ' A zero total on a non-zero bill is not sent to the customer display. Every other total
        ' is shown there as the outstanding balance.
        If TotalRM = 0 And NetAmt <> 0 Then
        Else
            FuncLib.CustomerDisplay("Outstanding Balance :", FormatNumber(TotalRM) & "")
        End If


        ' The balance is the total less any deposit. For example, a total of 51.50 with a deposit
        ' of 20 shows 31.50.
        If drCurrent("Deposit") <> 0 Then txtBalance.Text = FormatNumber(TotalRM - CDec(drCurrent("Deposit")), 2) Else txtBalance.Text = FormatNumber(TotalRM, 2)

        ' The linked screen display mirrors the total, on the old or new display form as the
        ' setting chooses.
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                frmDisplay2.lblNetAmtWithCentBalance.Text = lblTotal.Text
            Else
                frmDisplay.lblNetAmtWithCentBalance.Text = lblTotal.Text
            End If
        End If

        ' The payment buttons are re-evaluated last, after the balance and displays reflect the
        ' new total.
        DisablePaymentButton()

    End Sub

#End Region

End Class
