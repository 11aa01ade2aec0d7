' Applies the vouchers selected in the available-voucher grid to the current sale, either as
' coupon discounts or as payment rows. A first pass takes each selected voucher number, rejects it
' if it was already entered, verifies it through IncardVerifyVoucher, checks its status and
' minimum spend, values it, and keeps every verified result in one array. Only after the
' total-value confirmation, the status and minimum-spend report, and the per-sale and
' repeated-coupon checks all pass does a second pass send coupons to DoCoupon and add the other
' vouchers as payment rows in frmPayment's data set. The sale header comes from the current row of
' frmMain's BSAccsm and the payment method from the current row of frmPayment's BsAcPayment, so
' both must be positioned first. The form disposes itself once the second pass ends.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data.Helpers


Partial Public Class frmInCardVoucherRedeemList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every check that fails shows a message and leaves through Exit Sub, and any exception is
    ''' reported through CatchError, so the voucher form stays open for a retry unless the apply
    ''' loop finishes.
    ''' </summary>
    Private Sub btnApply_bdc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnApply_bdc.Click

        ' Current sale header; its NetAmount and CentBalance drive the minimum-spend test and the
        ' percentage voucher value.
        Dim rowAccsm As DataRow = CType(My.Forms.frmMain.BSAccsm.Current, DataRowView).Row
        ' An empty password means the vouchers were listed without the user PIN, so redemption is
        ' refused by the final Else.
        If sInCardPassword <> "" Then
            If Me.gvAvailable_bdc.SelectedRowsCount > 0 Then
                Dim intRow As Integer() = Me.gvAvailable_bdc.GetSelectedRows
                Dim sVoucherNo As String
                Try
                    ' Holds one verification result per selected row, in selection order; the
                    ' elements are late-bound objects indexed by field name.
                    Dim VouArray(gvAvailable_bdc.SelectedRowsCount - 1)

                    Dim intCount As Integer = 0
                    Dim HasMinSpendError As New ArrayList
                    Dim totalDisc As Decimal = 0.0
                    For Each intSelectRow As Integer In intRow
                        sVoucherNo = Me.gvAvailable_bdc.GetRowCellValue(intSelectRow, "VoucherNo").ToString


                        Dim sCardNo As String = sVoucherNo
                        Dim drCSMPayment() As DataRow


                        ' A voucher number already stored as the CardNo of a SERIAL payment stops
                        ' the whole selection here, before any voucher of this click is applied.
                        If My.Forms.frmPayment.FNBDataSet.AcCSMPayment.Count > 0 Then
                            drCSMPayment = My.Forms.frmPayment.FNBDataSet.AcCSMPayment.Select("CardNo =" & stQuotedStr(sCardNo) & "and VType = 'SERIAL'")
                            If drCSMPayment.Length > 0 Then
                                ShowWaitDialog(sCardNo & " is repeated, Please try again.", True, "")
                                Exit Sub
                            End If
                        End If

                        ' The verification result supplies every field used below: Status,
                        ' voucherType, minSpendAmount, voucherUnit, voucherValue, maxDisAmount,
                        ' RedeemLimitPerTrx, BatchID and others.
                        VouArray(intCount) = IncardVerifyVoucher(sVoucherNo)

                        ' Only BALANCE or COMPLETE vouchers are tested for minimum spend; any
                        ' other status is reported together with the message that verification
                        ' returned.
                        If VouArray(intCount)("Status") = "BALANCE" Or VouArray(intCount)("Status") = "COMPLETE" Then
                            If VouArray(intCount)("voucherType").ToString = "COUPON" Then
                                ' For coupons, discounts already given are added back, so the
                                ' minimum spend is measured against the sale before discounts:
                                ' Z007 and Z007Auto promotion values (deleted rows skipped) plus
                                ' the negated sum of negative item totals.
                                Dim totalDisAccValue As Decimal = 0.0
                                For Each drAcCSD As DataRow In My.Forms.frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                                    If Not drAcCSD.RowState = DataRowState.Deleted Then
                                        totalDisAccValue += drAcCSD("DiscountValue")
                                    End If
                                Next

                                For Each drAcCSD As DataRow In My.Forms.frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                                    If Not drAcCSD.RowState = DataRowState.Deleted Then
                                        totalDisAccValue += drAcCSD("DiscountValue")
                                    End If
                                Next

                                Dim totalDiscAmount As Decimal = 0.0
                                If My.Forms.frmMain.FNBDataSet.AcCSD.Rows.Count > 0 Then
                                    ' Compute returns DBNull when no item total is negative; its
                                    ' empty string form leaves totalDiscAmount at zero.
                                    Dim objVal = My.Forms.frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0")

                                    If objVal.ToString <> String.Empty Then
                                        totalDiscAmount = CDec(objVal) * -1
                                    End If
                                End If

                                ' Example: NetAmount 40, CentBalance 0, Z007 discounts 5, negative
                                ' item totals summing to -8; a coupon with minSpendAmount 50 fails
                                ' because 50 > 53 is false, so it passes, while 55 would fail.
                                If VouArray(intCount)("minSpendAmount") > rowAccsm("NetAmount") + rowAccsm("CentBalance") + totalDisAccValue + totalDiscAmount Then
                                    HasMinSpendError.Add(sVoucherNo)
                                End If
                            Else
                                ' Non-coupon vouchers are tested against the discounted sale, with
                                ' no discounts added back.
                                If VouArray(intCount)("minSpendAmount") > rowAccsm("NetAmount") + rowAccsm("CentBalance") Then
                                    HasMinSpendError.Add(sVoucherNo)
                                End If
                            End If
                        Else
                            HasMinSpendError.Add(sVoucherNo & " - " & VouArray(intCount)("statusMsg"))
                        End If

                        ' Values the voucher only for the total-value confirmation; the stored
                        ' payment amount is computed again in the apply loop.
                        Dim dVouAmount As Decimal
                        If VouArray(intCount)("voucherUnit") = "RM" Then
                            dVouAmount = VouArray(intCount)("voucherValue")
                        Else
                            ' Percentage vouchers take voucherValue percent of NetAmount, capped
                            ' at maxDisAmount; for example 10 on 85.50 gives 8.55, but with
                            ' maxDisAmount 5 the value becomes 5.
                            If stRound((VouArray(intCount)("voucherValue") * rowAccsm("NetAmount")) / 100, 2) > VouArray(intCount)("maxDisAmount") Then
                                dVouAmount = VouArray(intCount)("maxDisAmount")
                            Else
                                dVouAmount = stRound(stRoundCent((Convert.ToDecimal(VouArray(intCount)("voucherValue") * rowAccsm("NetAmount")) / 100).ToString("F")), 2)
                            End If
                        End If

                        totalDisc += dVouAmount
                        intCount += 1
                    Next


                    ' The confirmation comes before the minimum-spend report, so the user may
                    ' confirm and still be stopped by errors at the next step.
                    If totalDisc > rowAccsm("NetAmount") Then
                        If ShowConfirmDialog("Total purchase value is less than total voucher value, Continue?") <> Windows.Forms.DialogResult.Yes Then
                            Exit Sub
                        End If

                    End If


                    ' Any minimum-spend or status failure rejects the whole selection, and the
                    ' vouchers are listed one per line on the InCard process form.
                    If HasMinSpendError.Count > 0 Then

                        Dim status As String = ""
                        My.Forms.frmIncardProcess.Show()
                        My.Forms.frmIncardProcess.lblfunction.Text = "Redeem Voucher"
                        My.Forms.frmIncardProcess.lblStatus.Text = "FAILED"
                        My.Forms.frmIncardProcess.lblStatus.ForeColor = Color.Red
                        'Loop multitext
                        For Each errorSerial As String In HasMinSpendError
                            If status = "" Then
                                status = errorSerial.ToString
                            Else
                                status = status & vbNewLine & errorSerial.ToString
                            End If
                        Next
                        My.Forms.frmIncardProcess.rtbMessage.Text = status

                        ' Exits before the apply loop, so no voucher in the selection is applied.
                        Exit Sub

                    End If

                    ' The per-sale limit and repeated serial coupons are checked for the whole
                    ' selection before any voucher is applied, counting earlier vouchers of the same
                    ' batch in this selection.
                    Dim intChecked As Integer = 0
                    For Each objChk As Object In VouArray
                        If objChk("voucherType").ToString <> "COUPON" AndAlso CInt(objChk("RedeemLimitPerTrx")) <> 0 Then
                            Dim CntChk As Integer = 0
                            For Each drPayment As DataRow In My.Forms.frmPayment.FNBDataSet.AcCSMPayment.Rows
                                If drPayment("BatchID").ToString = objChk("BatchID").ToString Then
                                    CntChk += 1
                                End If
                            Next
                            ' Earlier non-coupon vouchers of the same batch in this selection are
                            ' counted as if already redeemed. For example, with a limit of 2, one
                            ' existing payment of batch B and two selected B vouchers, the first
                            ' counts 1 and passes, and the second counts 2 and stops the whole
                            ' selection.
                            For intPrev As Integer = 0 To intChecked - 1
                                If VouArray(intPrev)("voucherType").ToString <> "COUPON" AndAlso VouArray(intPrev)("BatchID").ToString = objChk("BatchID").ToString Then
                                    CntChk += 1
                                End If
                            Next
                            If CntChk >= CInt(objChk("RedeemLimitPerTrx")) Then
                                ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                Exit Sub
                            End If
                        End If
                        ' A serial coupon whose plan and number already appear on a Z007 promotion
                        ' row was already redeemed on this sale; single quotes are doubled so the
                        ' values stay literal inside the DataTable filter.
                        If objChk("voucherType").ToString = "COUPON" AndAlso objChk("VType").ToString = "SERIAL" AndAlso My.Forms.frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & objChk("BonusBuyNumber").ToString.Replace("'", "''") & "' And PromotionBatchID='" & objChk("voucherNo").ToString.Replace("'", "''") & "'").Length > 0 Then
                            ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                            Exit Sub
                        End If
                        intChecked += 1
                    Next

                    ' Apply pass. Payment rows added by earlier iterations raise Cnt, so the limit
                    ' and duplicate checks are repeated against the updated data.
                    For Each obj As Object In VouArray

                        Dim Cnt As Integer = 0
                        For Each drPayment As DataRow In My.Forms.frmPayment.FNBDataSet.AcCSMPayment.Rows
                            If drPayment("BatchID").ToString = obj("BatchID").ToString Then
                                Cnt += 1
                            End If
                        Next

                        ' Coupons are checked for a repeated serial number only; other voucher
                        ' types are checked only against RedeemLimitPerTrx, where 0 means no
                        ' limit.
                        If obj("voucherType").ToString = "COUPON" Then
                            If obj("VType").ToString = "SERIAL" Then
                                If My.Forms.frmMain.FNBDataSet.AcCSDPromotionType.Count > 0 Then
                                    Dim drCoupon() As DataRow = My.Forms.frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & obj("BonusBuyNumber").ToString.Replace("'", "''") & "' And PromotionBatchID='" & obj("voucherNo").ToString.Replace("'", "''") & "'")
                                    If drCoupon.Length > 0 Then
                                        ShowWaitDialog("Cannot Redeem Same Coupon Number.", True, "")
                                        Exit Sub
                                    End If
                                End If
                            End If
                        Else
                            If CInt(obj("RedeemLimitPerTrx")) <> 0 Then
                                If Cnt >= CInt(obj("RedeemLimitPerTrx")) Then
                                    ShowWaitDialog("Redeemed Voucher Exceeded Max Redemption Limit.", True, "")
                                    Exit Sub
                                End If
                            End If
                        End If



                        If obj("voucherType").ToString = "COUPON" Then

                            ' Coupons become promotions through DoCoupon rather than payment rows,
                            ' so the rest of the loop body is skipped for them.
                            DoCoupon(obj("BonusBuyNumber").ToString, obj("voucherValue"), obj("voucherNo").ToString, obj("AcStockID").ToString, obj("AcStockUOMID").ToString, obj("VType").ToString, obj("BatchID").ToString, Convert.ToString(obj("maxDisAmount")))

                            Continue For
                        End If


                        Dim drAcCSMPayment As DataRow = My.Forms.frmPayment.FNBDataSet.AcCSMPayment.NewRow
                        drAcCSMPayment.BeginEdit()
                        ' The payment code, description and type of the new row come from whatever
                        ' payment method is current on frmPayment.
                        Dim rowAcPayment As DataRow = CType(My.Forms.frmPayment.BsAcPayment.Current, DataRowView).Row
                        drAcCSMPayment.BeginEdit()
                        drAcCSMPayment("DocumentNo") = rowAccsm("DocumentNo").ToString
                        drAcCSMPayment("AcPaymentCode") = rowAcPayment("AcPaymentCode").ToString
                        drAcCSMPayment("AcPaymentDesc") = rowAcPayment("DisplayButtonText").ToString
                        drAcCSMPayment("PaymentType") = rowAcPayment("PaymentType").ToString
                        If obj("voucherUnit") = "RM" Then
                            drAcCSMPayment("Amount") = obj("voucherValue")

                        Else

                            ' Same percentage rule as the first pass, but a capped value also
                            ' tells the user the maximum voucher value.
                            If stRound((obj("voucherValue") * rowAccsm("NetAmount")) / 100, 2) > obj("maxDisAmount") Then
                                ShowWaitDialog("Maximum Voucher Value is " & obj("maxDisAmount").ToString, True, "")
                                drAcCSMPayment("Amount") = obj("maxDisAmount")
                            Else
                                drAcCSMPayment("Amount") = stRound(stRoundCent((obj("voucherValue") * rowAccsm("NetAmount")) / 100), 2)
                            End If
                        End If

                        drAcCSMPayment("CreateBy") = My.Forms.frmLogin.sCashier
                        ' CardNo receives voucherCode from the verification result, not the grid's
                        ' VoucherNo.
                        drAcCSMPayment("CardNo") = obj("voucherCode")

                        ' CardName carries the external voucher number only while Xilnex
                        ' submission is active; otherwise it keeps the new row's default.
                        If IsXilnexSubmitActive() Then
                            drAcCSMPayment("CardName") = obj("XilnexVoucherNo").ToString
                        End If

                        drAcCSMPayment("AcStockIDVoucher") = obj("AcStockID").ToString
                        drAcCSMPayment("AcStockUOMIDVoucher") = obj("AcStockUOMID").ToString
                        drAcCSMPayment("PaymentInfoDesc") = obj("title").ToString
                        drAcCSMPayment("VType") = obj("VType").ToString
                        drAcCSMPayment("BatchID") = obj("BatchID").ToString
                        drAcCSMPayment("Terminal") = sTerminal
                        drAcCSMPayment.EndEdit()

                        My.Forms.frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(drAcCSMPayment)
                        ' Moves the payment binding to its last entry before the payment totals
                        ' are recalculated and the display is refreshed.
                        My.Forms.frmPayment.BSAcCSMPayment.Position = My.Forms.frmPayment.BSAcCSMPayment.Count - 1
                        My.Forms.frmPayment.CalAcCSMPaymentAmount()
                        My.Forms.frmPayment.RefreshDisplay()
                        My.Forms.frmPayment.bINCardVoucherVerify = True
                        ' Marks the payment as InCard-verified and passes on the password, so
                        ' frmPayment holds both after each applied voucher.
                        My.Forms.frmPayment.sInCardPassword = sInCardPassword
                    Next
                    ' Reached only after every selected voucher has been processed; it closes this
                    ' list form.
                    Me.Dispose()


                Catch ex As Exception
                    ' Any error during verification or applying is reported under code 99004. Rows
                    ' added before the error stay in the payment table.
                    CatchError(99004, "InCard Voucher Process Error", ex.Message)
                End Try
            Else
                ' Nothing was selected in the available-voucher grid.
                ShowWaitDialog("Please Select Voucher To Apply.", True, "")
            End If
        Else
            ShowWaitDialog("Masked Voucher Cannot be Redeem, Please Retry with User Pin.", True, "")
        End If

    End Sub

End Class
