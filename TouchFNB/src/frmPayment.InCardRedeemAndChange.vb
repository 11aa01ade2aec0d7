' Handles the member-card and payment steps of the payment form: it redeems in-card vouchers and
' promotion coupons through SmartIncardManager with retries, replaces an existing cash payment,
' works out change or balance, checks whether a card number is already used, and filters the
' payment-type buttons. Most methods read the current document header from frmMain.BSAccsm and the
' payment rows in FNBDataSet.AcCSMPayment. They also parse lblTotal and lblChange as numbers. Both
' redemption functions log in first when frmMain.NewSmartInCard has no session code, and they
' share that session and sInCardPassword.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Web
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports iFS.ImageFunc
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraEditors
Imports System.Data.Common
Imports RockeyMyKadDLL
Imports Newtonsoft.Json
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json.Linq
Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when there are no INCARDVC payment rows, or when the last card it processes is
    ''' accepted. The first card the service rejects, or answers with an empty result, ends the scan
    ''' and returns False.
    ''' </summary>
    Private Function IncardVoucherRedeem() As Boolean
        Try

            Dim MyclsIncard As New SmartIncardManager
            Dim MyIncard As New SmartIncard
            Dim sRedeemResult As String

            Dim drMain As DataRow
            drMain = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

            ' Logs in only when no session code is held. If the login still leaves SesCode empty,
            ' no Return is reached, so the function yields Boolean's default, False.
            If frmMain.NewSmartInCard.SesCode = "" Then
                MyclsIncard.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drMain!InCardNo
                Dim bExit As Boolean = False
                ' Having no in-card voucher payment at all counts as success.
                Dim drAcCSVCash() As DataRow = FNBDataSet.AcCSMPayment.Select("PaymentType = " & stQuotedStr("INCARDVC"))
                If drAcCSVCash.Length = 0 Then bExit = True

                For Each dr As DataRow In FNBDataSet.AcCSMPayment.Rows
                    If dr.RowState = DataRowState.Deleted Then Continue For
                    ' Only cards that have no approval code yet are redeemed, so running this
                    ' again after a partial success skips the cards that were already approved.
                    If dr("PaymentType") = "INCARDVC" And Not IsDBNull(dr("CardNo")) And IsDBNull(dr("ApprovalCode")) Then
                        Dim Loopflag As Boolean = True
                        Dim retryno As Integer = 0
                        Do While Loopflag

                            ' "NotFound" means nothing is stored under this document and card key.
                            ' A stored result is reused instead of calling the service again. If
                            ' the header already has an ApprovalCode, the card is treated as
                            ' finished without redeeming.
                            If LoadSuccessResult(drMain!documentNO, "IncardVoucherRedeem-" & dr("CardNo").ToString) <> "NotFound" Then
                                If drMain!ApprovalCode = "" Then
                                    sRedeemResult = LoadSuccessResult(drMain!documentNO, "IncardVoucherRedeem-" & dr("CardNo").ToString)
                                Else
                                    CloseWaitDialog(Nothing)
                                    bINCardVoucherVerify = False
                                    bExit = True
                                    Loopflag = False
                                    Exit Do
                                End If
                            Else
                                ' The amount sent is the net amount plus the cent balance, e.g.
                                ' 48.95 + 0.05 = 49.00.
                                sRedeemResult = MyclsIncard.RedeemVoucher(frmMain.NewSmartInCard, dr("CardNo"), drMain!DocumentNo, (drMain!NetAmount + drMain!CentBalance), sInCardPassword)
                            End If
                            If sRedeemResult <> "" Then
                                Dim jObject As Object
                                jObject = JsonConvert.DeserializeObject(sRedeemResult)
                                If jObject("Status") = "BALANCE" Or jObject("Status") = "COMPLETE" Then
                                    ' The raw JSON is stored before the row is updated, so a rerun
                                    ' for this document and card replays it rather than redeeming
                                    ' twice.
                                    StoreSuccessResult(drMain!documentNO, sRedeemResult, "IncardVoucherRedeem-" & dr("CardNo").ToString)
                                    CloseWaitDialog(Nothing)
                                    dr.BeginEdit()
                                    dr("ApprovalCode") = jObject("approvalNo")
                                    dr.EndEdit()
                                    ' The log row is only updated when it already exists; no log
                                    ' row is inserted here.
                                    If FuncLib.OpenSql("Select 1 from AcCSMPaymentLog Where DocumentNo=" & stQuotedStr(drMain!DocumentNo.ToString) & " and PaymentType='INCARDVC' and CardNo=" & stQuotedStr(dr("CardNo").ToString)).Rows.Count > 0 Then

                                        ExecSQL("Update AcCSMPaymentLog Set ApprovalCode=" & stQuotedStr(jObject("approvalNo").ToString) & " Where DocumentNo=" & stQuotedStr(drMain!DocumentNo.ToString) & " and PaymentType='INCARDVC' and CardNo=" & stQuotedStr(dr("CardNo").ToString))
                                    End If

                                    bINCardVoucherVerify = False
                                    bExit = True
                                    Loopflag = False
                                Else
                                    frmIncardProcess.Show()
                                    frmIncardProcess.lblfunction.Text = "Member Redeem Voucher"
                                    frmIncardProcess.ProcessJsonResult(sRedeemResult)
                                    Application.DoEvents()
                                    bExit = False
                                    ' Exit For leaves both the retry loop and the For Each, so a
                                    ' rejected card stops every later card from being processed.
                                    Exit For
                                End If
                            Else
                                ShowWaitDialog("Not Able to redeem Voucher(" & dr("CardNo").ToString & "), Please try again.", True, "")
                                bExit = False
                                Exit For
                            End If
                            If bExit = False Then
                                If retryno = 3 Then
                                    CloseWaitDialog(Nothing)
                                    Loopflag = False
                                Else
                                    CloseWaitDialog(Nothing)
                                    ShowWaitDialog("Retring Redeem Coupon(" & retryno & ").......", False, "")
                                End If

                            End If
                            retryno = retryno + 1
                        Loop
                    End If


                Next
                ' bExit holds the outcome of the last card handled. If every INCARDVC row already
                ' carries an approval code, no row is processed and this returns False.
                Return bExit
            End If
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "IncardVoucherRedeem() - " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Redeems each distinct Z007 coupon batch not already redeemed at sales. It returns False if
    ''' any batch still fails after its retries, and True otherwise, including when there is nothing
    ''' to redeem.
    ''' </summary>
    Private Function IncardCouponRedeem() As Boolean
        Dim sRedeemResult As String
        Try
            Dim MyclsIncard As New SmartIncardManager
            Dim MyIncard As New SmartIncard


            Dim drMain As DataRow
            drMain = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

            If frmMain.NewSmartInCard.SesCode = "" Then
                MyclsIncard.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drMain!InCardNo
                Dim bExit As Boolean = False
                Using dvMain As New DataView(frmMain.FNBDataSet.AcCSDPromotionType)
                    dvMain.RowFilter = "AcPromotionSettingID='Z007' And VoucherRedeemAtSales<>'Y'"
                    ' The distinct projection gives one redemption call per plan, batch and item
                    ' combination, even when several promotion rows share it.
                    Dim dt As DataTable = dvMain.ToTable(True, "PromotionPlanID", "PromotionBatchID", "VoucherItemNo")
                    If dt.Rows.Count = 0 Then bExit = True
                    Dim bAllRedeemed As Boolean = True
                    Dim total_redeemvalue As Decimal
                    total_redeemvalue = 0
                    ' The total covers every Z007 row, including those filtered out above, plus
                    ' every Z007Auto row.
                    Dim drOPandAutoCoupon() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                    For Each dr As DataRow In drOPandAutoCoupon
                        total_redeemvalue = total_redeemvalue + CDec(dr("DiscountValue"))
                    Next

                    Dim drAutoCoupon() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                    For Each dr As DataRow In drAutoCoupon
                        total_redeemvalue = total_redeemvalue + CDec(dr("DiscountValue"))
                    Next

                    ' Compute returns DBNull when no item has a negative total, and that prints as
                    ' empty. Subtracting the negative sum raises the total: discounts 5 + 3 with
                    ' items totalling -2 give 5 + 3 + 2 = 10.
                    Dim dtTotalPaidAmount As Object = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")
                    If dtTotalPaidAmount.ToString <> String.Empty Then total_redeemvalue = total_redeemvalue - CDec(dtTotalPaidAmount)
                    For Each dr As DataRow In dt.Rows
                        If dr("VoucherItemNo").ToString = String.Empty Then
                            Continue For
                        End If
                        Dim Loopflag As Boolean = True
                        Dim retryno As Integer = 0
                        Do While Loopflag
                            ' The batch ID is sent as the card number. The amount is net + coupon
                            ' total + cents, e.g. 40 + 10 + 0 = 50.
                            sRedeemResult = MyclsIncard.RedeemVoucher(frmMain.NewSmartInCard, dr("PromotionBatchID"), drMain!DocumentNo, (CDec(drMain!NetAmount) + total_redeemvalue + CDec(drMain!CentBalance)), sInCardPassword)

                            If sRedeemResult <> "" Then
                                Dim jObject As Object
                                jObject = JsonConvert.DeserializeObject(sRedeemResult)
                                If jObject("Status") = "BALANCE" Or jObject("Status") = "COMPLETE" Then
                                    CloseWaitDialog(Nothing)
                                    bINCardVoucherVerify = False
                                    bExit = True
                                    Loopflag = False
                                Else
                                    frmIncardProcess.Show()
                                    frmIncardProcess.lblfunction.Text = "Member Redeem Coupon"
                                    frmIncardProcess.ProcessJsonResult(sRedeemResult)

                                    Application.DoEvents()

                                    bExit = False
                                End If
                            Else
                                bExit = False
                            End If
                            If bExit = False Then
                                ' retryno runs 0 to 3, so each coupon gets at most four attempts.
                                ' A coupon that fails them all fails the whole redemption.
                                If retryno = 3 Then
                                    CloseWaitDialog(Nothing)
                                    Loopflag = False
                                Else
                                    CloseWaitDialog(Nothing)
                                    ShowWaitDialog("Retring Redeem Coupon(" & retryno & ").......", False, "")
                                End If

                            End If
                            retryno = retryno + 1
                        Loop
                        ' A failed coupon does not stop the remaining coupons from being tried.
                        If bExit = False Then bAllRedeemed = False

                    Next
                    Return bAllRedeemed
                End Using
            End If
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "IncardCouponRedeem() - " & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns a boxed Boolean. True means an existing cash row was overwritten and the payment is
    ''' complete or still partial, so the caller need not add a new cash row.
    ''' </summary>
    Private Function CheckDuplicateCashPayment() As Object

        For Each dr As DataRow In FNBDataSet.AcCSMPayment.Rows
            If dr.RowState = DataRowState.Deleted Then Continue For
            ' Only undeposited cash rows qualify for replacement.
            If dr!PaymentType = "CASH" And dr!DepositNo = "" Then
                If ShowConfirmDialog("Do You want to Overwrite the Previous Cash Payment?") = DialogResult.Yes Then
                    ' The typed amount replaces the old cash amount, and the restore file is
                    ' written after the change. The amount box is cleared before any call to the
                    ' OK handler.
                    dr!Amount = txtPaymentAmount.Text
                    CreateRestoreFile(dr!DocumentNo.ToString, FNBDataSet, 1)
                    CalAcCSMPaymentAmount()
                    txtPaymentAmount.Text = ""

                    ' With a direct payment link, the payment is finished only when the
                    ' recalculated balance equals the total. Either way it reports True.
                    If RazerDirectPaymentLinkContainer_frmPayment.GetInstance.IsCheckRazerDirectPaymentLink Then
                        If CalAccsmBalance() = CDec(lblTotal.Text) Then
                            btnPaymentOK_Click(txtPaymentAmount, Nothing)
                        End If

                        Return True
                    Else

                        If CheckIsAllowExceedPayment() = False Then
                            If CalAccsmBalance() = CDec(lblTotal.Text) Then
                                btnPaymentOK_Click(txtPaymentAmount, Nothing)
                            End If

                            Return True
                        Else

                            ' A partial payment (balance still below the total in magnitude)
                            ' returns True without finishing.
                            If Math.Abs(CalAccsmBalance()) < Math.Abs(CDec(lblTotal.Text)) Then
                                Return True
                            ElseIf CDec(lblTotal.Text) < 0 Then
                                If CDec(lblChange.Text) = 0 Then
                                    btnPaymentOK_Click(txtPaymentAmount, Nothing)
                                    Return True
                                End If
                            Else
                                btnPaymentOK_Click(txtPaymentAmount, Nothing)
                                Return True
                            End If
                        End If
                    End If
                Else
                    ' Declining the overwrite discards the typed amount and keeps scanning.
                    txtPaymentAmount.Text = ""
                End If
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Computes the signed change (positive is change due, negative is balance owed), writes it to
    ''' lblPaymentBalance and lblChange, and returns it. It returns 0 without touching the labels
    ''' when lblTotal is not a number.
    ''' </summary>
    Private Function CalChange() As Decimal
        If txtBankCharges2.Text = "" Then txtBankCharges2.Text = "0"
        If String.IsNullOrEmpty(FSelectedPaymentType) Then FSelectedPaymentType = ""

        Dim decChange As Decimal
        Dim drMain As DataRow
        drMain = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
        Dim deout As Decimal = 0D
        Dim res As Boolean = Decimal.TryParse(lblTotal.Text, deout)
        If Not res Then
            Return 0
        End If

        ' Other tenders already cover a non-negative total, so the whole cash, card and
        ' entertainment amount is change: total 50, fOther 50, fCash 20 gives 20.
        If fOther >= CDec(lblTotal.Text) And CDec(lblTotal.Text) >= 0 Then
            If fCash + fCard = 0 Then
                decChange = CDec(FormatNumber(0, 2))
            Else
                decChange = CDec(FormatNumber(fCash + fCard + fEntertainment, 2))
            End If
        ElseIf fOther < CDec(lblTotal.Text) And CDec(lblTotal.Text) < 0 Then
            decChange = CDec(FormatNumber(0, 2))
        Else

            ' An empty amount or a lone sign or point is not yet a number, so only the recorded
            ' payments are compared with the total.
            If txtPaymentAmount.Text = "" Or txtPaymentAmount.Text = "-" Or txtPaymentAmount.Text = "." Then
                decChange = CDec(FormatNumber(stRound(CalAccsmBalance(), 2) - CDec(lblTotal.Text), -1))
            ElseIf frmMain.bRefund = True And FSelectedPaymentType <> "" And (CDec(txtPaymentAmount.Text) <= CDec(lblTotal.Text)) Then
                decChange = CDec(FormatNumber(0, 2))
            Else
                ' Worked case: balance 30 + typed 25 + bank charges 1 - total 50 = 6 change.
                ' FormatNumber with -1 uses the regional default digits.
                decChange = CDec(FormatNumber(stRound((CalAccsmBalance() + CDec(txtPaymentAmount.Text)), 2) + CDec(txtBankCharges2.Text) - CDec(lblTotal.Text), -1))
            End If
        End If

        ' This path reverses the sign, so total 50 and balance 30 give 20.
        If RazerDirectPaymentLinkContainer_frmPayment.GetInstance.IsCheckRazerDirectPaymentLink Then
            decChange = CDec(lblTotal.Text) - stRound(CalAccsmBalance(), 2)
        End If

        ' When exceeding the total is not allowed on a sale, GetChangeAmount has the final say
        ' over every value above.
        If CheckIsAllowExceedPayment() = False And frmMain.bRefund = False Then
            decChange = GetChangeAmount()
        End If

        ' A refund total always shows "Change" with the magnitude. Otherwise a negative result
        ' shows as "Balance", e.g. -6 becomes "Balance : 6".
        If CDec(lblTotal.Text) < 0 Then
            lblPaymentBalance.Text = "Change : "
            lblChange.Text = CStr(Math.Abs(decChange))
        Else
            If Not decChange < 0 Then
                lblPaymentBalance.Text = "Change : "
                lblChange.Text = CStr(decChange)
            Else
                lblPaymentBalance.Text = "Balance : "
                lblChange.Text = CStr(Math.Abs(decChange))
            End If
        End If
        Return decChange
    End Function
    ''' <summary>
    ''' True means the card number is already in use with this payment code. It checks the unsaved
    ''' rows first, then the local database, then the remote one.
    ''' </summary>
    Private Function CheckUniqueCardNo(ByVal sPaymentCode As String) As Boolean
        Try
            If FNBDataSet.AcCSMPayment.Select("AcPaymentCode = " & stQuotedStr(sPaymentCode) & " and CardNo = " & stQuotedStr(txtCardNo2.Text)).Length > 0 Then
                Return True
            ElseIf OpenSql("Select (Count(CardNo) % 2) as iCount from AcCSMPayment Where AcPaymentCode = " & stQuotedStr(sPaymentCode) & " and CardNo = " & stQuotedStr(txtCardNo2.Text)).Rows(0)("iCount") = 1 Then
                Return True
            ElseIf OpenRemoteSql("Select (Count(CardNo) % 2) as iCount  from AcCSMPayment Where AcPaymentCode = " & stQuotedStr(sPaymentCode) & " and CardNo = " & stQuotedStr(txtCardNo2.Text)).Rows(0)("iCount") = 1 Then
                Return True
            Else
                Return False
            End If
        Catch
            ' Any error, such as a failed query, reports the card as not in use.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The payment-type buttons are rebuilt on every keystroke from the filter text.
    ''' </summary>
    Private Sub txtPaymentFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaymentFilter.TextChanged
        LoadPaymentTypeButton(txtPaymentFilter.Text)
    End Sub

End Class
