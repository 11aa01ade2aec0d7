' Applies the in-card vouchers selected in the gvAvailable grid to the current bill, and lets the
' user re-enter the PIN and reload the voucher list. btnApply_Click makes two passes over the
' selection. The first pass verifies each voucher through IncardVerifyVoucher, checks for
' duplicates, minimum spend and per-transaction limits, and totals the expected discount. The
' second pass runs only when no voucher failed, and turns each voucher into a coupon promotion
' through DoCoupon or into a payment row in frmPayment's AcCSMPayment table. State is shared with
' frmMain (the current bill row and the promotion table) and with frmPayment (payment rows, the
' current payment method and the PIN).
Partial Public Class frmInCardVoucherRedeemList
    Inherits System.Windows.Forms.Form

    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        ' dr is the bill being paid. Its NetAmount and CentBalance drive the minimum-spend tests
        ' and percentage discounts, and its DocumentNo is stamped on each new payment row.
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        ' An empty sInCardPassword means the vouchers were listed without the user PIN, so nothing
        ' may be redeemed.
        If sInCardPassword <> "" Then
            If gvAvailable.SelectedRowsCount > 0 Then
                Dim selRow() As Integer = gvAvailable.GetSelectedRows

                Dim vouchercode As String
                Dim voucherdisValue As Decimal

                Try
                    ' validVoucher holds one verification result per selected row, in selection
                    ' order. count is both the slot being filled and the number of vouchers
                    ' already checked, which the batch-limit loop below relies on.
                    Dim validVoucher(gvAvailable.SelectedRowsCount - 1)
                    Dim count As Integer = 0
                    ' Any code collected in statusMsg blocks the second pass entirely, so a single
                    ' failed voucher stops all of them from being applied.
                    Dim statusMsg As New ArrayList
                    Dim totalDisAmount As Decimal = 0

                    For Each c In selRow
                        vouchercode = gvAvailable.GetRowCellValue(c, "VoucherNo").ToString

                        Dim expression As String = vouchercode

                        ' REPEATED Serial Check
                        If frmPayment.FNBDataSet.AcCSMPayment.Count > 0 Then
                            ' A serial voucher that already appears as a payment line with the
                            ' same CardNo is refused at once, before verification, and nothing
                            ' from the selection is applied.
                            If frmPayment.FNBDataSet.AcCSMPayment.Select("CardNo =" & stQuotedStr(expression) & "and VType = 'SERIAL'").Length > 0 Then
                                ShowWaitDialog(expression & " is repeated, Please try again.", True, "")
                                Exit Sub
                            End If
                        End If

                        ' The verification result supplies every field read later: Status,
                        ' voucherType, VType, minSpendAmount, voucherValue, voucherUnit,
                        ' maxDisAmount, BatchID and RedeemLimitPerTrx.
                        validVoucher(count) = IncardVerifyVoucher(vouchercode)

                        ' Only BALANCE and COMPLETE count as usable. Any other status records the
                        ' code together with the verifier's own statusMsg.
                        If validVoucher(count)("Status") = "BALANCE" Or validVoucher(count)("Status") = "COMPLETE" Then
                            If validVoucher(count)("voucherType").ToString = "COUPON" Then
                                ' A serial coupon already on the bill is refused before anything is applied.
                                If validVoucher(count)("VType").ToString = "SERIAL" AndAlso frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & validVoucher(count)("BonusBuyNumber").ToString.Replace("'", "''") & "' And PromotionBatchID='" & validVoucher(count)("voucherNo").ToString.Replace("'", "''") & "'").Length > 0 Then
                                    ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                                    Exit Sub
                                End If
                                ' totalAddAmount adds back the discounts of coupons already on the
                                ' bill (Z007 and Z007Auto promotion rows), so the minimum-spend
                                ' test compares against the spend before those coupons lowered
                                ' NetAmount.
                                Dim totalAddAmount As Decimal = 0

                                Dim dr3() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                                For Each drX As DataRow In dr3
                                    If Not drX.RowState = DataRowState.Deleted Then
                                        totalAddAmount += CDec(drX.Item("DiscountValue"))
                                    End If
                                Next

                                Dim dr3c() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                                For Each drX As DataRow In dr3c
                                    If Not drX.RowState = DataRowState.Deleted Then
                                        totalAddAmount += CDec(drX.Item("DiscountValue"))
                                    End If
                                Next

                                'NetAmount here might be -ve (eg refund), exclude the -ve amount from minSpendAmount
                                Dim totalRefundAmount As Decimal = 0

                                If frmMain.FNBDataSet.AcCSD.Rows.Count > 0 Then
                                    Dim refundAmount As Object
                                    ' Compute returns DBNull when no ItemTotal is negative, and
                                    ' its string form is empty, so the refund total stays 0.
                                    ' Otherwise the negative sum is flipped, so lines of -8 and -2
                                    ' give 10.
                                    refundAmount = frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")
                                    If refundAmount.ToString <> String.Empty Then
                                        totalRefundAmount = CDec(refundAmount) * -1
                                    End If
                                End If

                                ' Example: NetAmount 40, CentBalance 0, existing coupon discounts
                                ' 5 and refunds 10 give 55. A minSpendAmount of 50 passes, while
                                ' 60 marks the coupon as failed.
                                If validVoucher(count)("minSpendAmount") > (dr!NetAmount + dr!CentBalance + totalAddAmount + totalRefundAmount) Then
                                    statusMsg.Add(vouchercode)
                                End If
                            Else
                                'incard adjusted with total value includes coupon voucher
                                If (validVoucher(count)("minSpendAmount") > (dr!NetAmount + dr!CentBalance)) Then
                                    ' Non-coupon vouchers are tested against NetAmount plus
                                    ' CentBalance only, with no coupon discounts or refunds added
                                    ' back.
                                    statusMsg.Add(vouchercode)
                                End If

                                ' The per-transaction batch limit is checked here too, counting existing
                                ' payment lines and earlier selections, so nothing is applied when exceeded.
                                If CInt(validVoucher(count)("RedeemLimitPerTrx")) <> 0 Then
                                    ' A RedeemLimitPerTrx of 0 means no limit. Otherwise
                                    ' batchCount counts payment lines already in the same BatchID.
                                    Dim batchCount As Integer = 0
                                    For Each drP As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Rows
                                        If drP("BatchID").ToString = validVoucher(count)("BatchID").ToString Then
                                            batchCount = batchCount + 1
                                        End If
                                    Next
                                    ' Earlier selections count only if they were usable,
                                    ' non-coupon and in the same batch. Example: with a limit of
                                    ' 2, one existing payment line plus one earlier selection
                                    ' gives batchCount 2, so this voucher is refused.
                                    For i As Integer = 0 To count - 1
                                        If (validVoucher(i)("Status") = "BALANCE" Or validVoucher(i)("Status") = "COMPLETE") AndAlso validVoucher(i)("voucherType").ToString <> "COUPON" AndAlso validVoucher(i)("BatchID").ToString = validVoucher(count)("BatchID").ToString Then
                                            batchCount = batchCount + 1
                                        End If
                                    Next
                                    If batchCount >= CInt(validVoucher(count)("RedeemLimitPerTrx")) Then
                                        ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                        Exit Sub
                                    End If
                                End If
                            End If
                        Else
                            statusMsg.Add(vouchercode & " - " & validVoucher(count)("statusMsg"))
                        End If

                        ' A unit of "RM" takes voucherValue as the amount. Any other unit is a
                        ' percentage of NetAmount, capped at maxDisAmount. Example: 10 on a
                        ' NetAmount of 55.50 gives 5.55, and a maxDisAmount of 5 caps it to 5.
                        If validVoucher(count)("voucherUnit") = "RM" Then
                            voucherdisValue = validVoucher(count)("voucherValue")
                        Else
                            If stRound((validVoucher(count)("voucherValue") * dr!NetAmount) / 100, 2) > validVoucher(count)("maxDisAmount") Then
                                voucherdisValue = validVoucher(count)("maxDisAmount")
                            Else
                                voucherdisValue = stRound(CDec(stRoundCent((Convert.ToDecimal(validVoucher(count)("voucherValue") * dr!NetAmount) / 100).ToString("F"))), 2)
                            End If
                        End If

                        ' Every selected voucher adds to this total, failed ones included. The
                        ' total feeds only the over-value prompt below.
                        totalDisAmount = totalDisAmount + voucherdisValue

                        count = count + 1
                    Next

                    ' When the vouchers are worth more than the bill, the user must confirm. Any
                    ' answer other than Yes leaves the bill unchanged.
                    If totalDisAmount > dr!NetAmount Then
                        If ShowConfirmDialog("Total purchase value is less than total voucher value, Continue?") <> Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If
                    End If

                    ' Failures are shown in frmIncardProcess, one entry per line, and the method
                    ' returns before applying anything.
                    If statusMsg.Count > 0 Then
                        Dim msg As String = ""
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Redeem Voucher"
                        frmIncardProcess.lblStatus.Text = "FAILED"
                        frmIncardProcess.lblStatus.ForeColor = Color.Red

                        For Each x As String In statusMsg
                            If msg = "" Then
                                msg = x.ToString
                            Else
                                msg = msg & vbNewLine & x.ToString
                            End If
                        Next

                        frmIncardProcess.rtbMessage.Text = msg

                        Exit Sub
                    End If

                    ' Second pass. count2 is recounted for each voucher from the current payment
                    ' rows, so lines added by earlier vouchers in this pass count toward the
                    ' limit. An exit here leaves the vouchers already handled in this pass
                    ' applied.
                    For Each c In validVoucher
                        Dim count2 As Integer = 0

                        For Each dr2 As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Rows
                            If dr2("BatchID").ToString = c("BatchID").ToString Then
                                count2 = count2 + 1
                            End If
                        Next

                        If c("voucherType").ToString = "COUPON" Then
                            If c("VType").ToString = "SERIAL" Then
                                If frmMain.FNBDataSet.AcCSDPromotionType.Count > 0 Then
                                    ' The serial coupon check is repeated because DoCoupon, run
                                    ' for an earlier voucher in this pass, may have added the same
                                    ' plan and number.
                                    If frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & c("BonusBuyNumber").ToString.Replace("'", "''") & "' And PromotionBatchID='" & c("voucherNo").ToString.Replace("'", "''") & "'").Length > 0 Then
                                        ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                                        Exit Sub
                                    End If
                                End If
                            End If
                        ElseIf CInt(c("RedeemLimitPerTrx")) <> 0 Then
                            If count2 >= CInt(c("RedeemLimitPerTrx")) Then
                                ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                Exit Sub
                            End If
                        End If

                        If c("voucherType").ToString = "COUPON" Then
                            ' Coupons do not become payment rows. DoCoupon receives the plan,
                            ' value, number, stock, batch and maxDisAmount as a string.
                            DoCoupon(c("BonusBuyNumber").ToString, c("voucherValue"), c("voucherNo").ToString, c("AcStockID").ToString, c("AcStockUOMID").ToString, c("VType").ToString, c("BatchID").ToString, Convert.ToString(c("maxDisAmount")))
                        Else

                            Dim mNewRow As DataRow
                            mNewRow = frmPayment.FNBDataSet.AcCSMPayment.NewRow
                            mNewRow.BeginEdit()

                            ' dr1 is the payment method currently selected in frmPayment. Its
                            ' code, button text and type label the voucher line.
                            Dim dr1 As DataRow = CType(frmPayment.BsAcPayment.Current, DataRowView).Row

                            mNewRow.BeginEdit()
                            mNewRow("DocumentNo") = dr!DocumentNo.ToString
                            mNewRow("AcPaymentCode") = dr1!AcPaymentCode.ToString
                            mNewRow("AcPaymentDesc") = dr1!DisplayButtonText.ToString
                            mNewRow("PaymentType") = dr1!PaymentType.ToString

                            If c("voucherUnit") = "RM" Then
                                mNewRow("Amount") = c("voucherValue")
                            Else
                                ' This is the same percentage rule as the first pass, but here a
                                ' capped amount also shows the user the maximum value.
                                If stRound((c("voucherValue") * dr!NetAmount) / 100, 2) > c("maxDisAmount") Then
                                    ShowWaitDialog("Maximum Voucher Value is " & c("maxDisAmount").ToString, True, "")
                                    mNewRow("Amount") = c("maxDisAmount")
                                Else
                                    mNewRow("Amount") = stRound(CDec(stRoundCent((c("voucherValue") * dr!NetAmount) / 100)), 2)
                                End If
                            End If

                            mNewRow("CreateBy") = frmLogin.sCashier
                            ' CardNo is the field the repeated-serial check at the top compares
                            ' against on later applies.
                            mNewRow("CardNo") = c("voucherCode")

                            ' CardName is filled only when IsXilnexSubmitActive returns True.
                            If IsXilnexSubmitActive() = True Then
                                mNewRow("CardName") = c("XilnexVoucherNo").ToString
                            End If

                            mNewRow("AcStockIDVoucher") = c("AcStockID").ToString
                            mNewRow("AcStockUOMIDVoucher") = c("AcStockUOMID").ToString
                            mNewRow("PaymentInfoDesc") = c("title").ToString
                            mNewRow("VType") = c("VType").ToString
                            mNewRow("BatchID") = c("BatchID").ToString
                            mNewRow("Terminal") = sTerminal
                            mNewRow.EndEdit()

                            frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(mNewRow)
                            ' Moving to the last position selects the new line before the payment
                            ' totals are recalculated and redisplayed.
                            frmPayment.BSAcCSMPayment.Position = frmPayment.BSAcCSMPayment.Count - 1

                            frmPayment.CalAcCSMPaymentAmount()
                            frmPayment.RefreshDisplay()
                            ' frmPayment keeps the verify flag and the PIN used here for later
                            ' steps of the payment.
                            frmPayment.bINCardVoucherVerify = True
                            frmPayment.sInCardPassword = sInCardPassword

                        End If
                    Next

                    ' The form closes only after every selected voucher has been applied.
                    Dispose()

                Catch ex As Exception
                    ' Any exception is reported under code 99004. Vouchers applied earlier in the
                    ' second pass are not removed.
                    CatchError(99004, "InCard Voucher Process Error", ex.Message)
                End Try
            Else
                ShowWaitDialog("Please Select Voucher To Apply.", True, "")
            End If
        Else
            ShowWaitDialog("Masked Voucher Cannot be Redeem, Please Retry with User Pin.", True, "")
        End If

    End Sub

    ''' <summary>
    ''' Both retype buttons ask for the PIN again through a new frmInCardPassword that is given this
    ''' form, and then reload the voucher tables.
    ''' </summary>
    Private Sub btnRetype_Click(sender As Object, e As EventArgs) Handles btnRetype.Click, btnRetype_bdc.Click
        InCardPasswordForm = New frmInCardPassword

        InCardPasswordForm.ShowIncardVocherPassword(Me)

        LoadVoucherTables()

    End Sub
End Class
