' Loads a smart in-card's vouchers into this form's grids and checks a single voucher against the
' current bill. LoadVoucherTables makes sure the session in frmMain.NewSmartInCard has a session
' code, logging in when it is empty. It then asks the server for the card balance, sets the
' password and retype-button state from the PIN result, and binds the available, used and expired
' lists, plus a birthday set that also has a fully-redeemed list, to grids. IncardVerifyVoucher
' reuses the same session, totals the bill amount from frmMain's datasets and returns the server's
' parsed reply. The key and close handlers dispose this form or frmInCardPassword.
Imports Newtonsoft.Json
Imports TouchFNB.LookUpDataSet

Partial Public Class frmInCardVoucherRedeemList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call builds new tables and rebinds the grids, so a reload replaces what was shown.
    ''' Failures are reported by dialog. No session, or an empty reply, shows the connection
    ''' message. A status other than BALANCE or COMPLETE is passed to frmIncardProcess. Any
    ''' exception shows its message in a MsgBox.
    ''' </summary>
    Private Sub LoadVoucherTables()
        Try
            Dim newIncard As New SmartIncardManager
            Dim _incard As New SmartIncard
            ' frmMain.NewSmartInCard is the session shared with IncardVerifyVoucher; logging in
            ' only when SesCode is empty reuses a session that already exists.
            If frmMain.NewSmartInCard.SesCode = "" Then
                newIncard.DoLogin(frmMain.NewSmartInCard)
            End If
            ' This is checked again rather than handled by an Else, because DoLogin may leave
            ' SesCode empty; in that case nothing is queried and the connection-failure dialog
            ' below is shown.
            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' The reply is JSON text, and an empty string is treated as a failed connection.
                Dim result As String = newIncard.CheckBalance(IncardNo, sInCardPassword, "2", 0)
                If result <> "" Then
                    Dim dynJson As Object = JsonConvert.DeserializeObject(result)
                    ' Only these two statuses load the grids; any other status is handed to
                    ' frmIncardProcess below for display.
                    If dynJson("Status") = "BALANCE" Or dynJson("Status") = "COMPLETE" Then
                        ' The branches are tried in order. An unverified PIN in view-only mode
                        ' clears the password and shows the retype buttons. An unverified PIN when
                        ' bShowOnly is False does the same and also warns that vouchers will be
                        ' masked. A verified PIN with no password held stores a fixed value. Every
                        ' other case clears ViewOnly, including an unverified PIN with ViewOnly
                        ' False and bShowOnly True. The last two branches both copy the password
                        ' to frmPayment and start its tmIncardPassword timer.
                        If dynJson("CardPinVerified") = "0" And ViewOnly = True Then
                            'view purpose
                            '-----------------------
                            sInCardPassword = ""
                            btnRetype.Visible = True
                            btnRetype_bdc.Visible = True
                        ElseIf dynJson("CardPinVerified") = "0" And bShowOnly = False Then
                            FuncLib.ShowWaitDialog("Pin verification Failed, Masked Voucher will be display.", True, "")
                            sInCardPassword = ""
                            btnRetype.Visible = True
                            btnRetype_bdc.Visible = True
                        ElseIf dynJson("CardPinVerified") = "1" And sInCardPassword = "" Then
                            btnRetype.Visible = False
                            btnRetype_bdc.Visible = False
                            sInCardPassword = "123456"
                            frmPayment.sInCardPassword = sInCardPassword
                            frmPayment.tmIncardPassword.Enabled = True
                        Else
                            ViewOnly = False
                            btnRetype.Visible = False
                            btnRetype_bdc.Visible = False
                            frmPayment.sInCardPassword = sInCardPassword
                            frmPayment.tmIncardPassword.Enabled = True

                        End If

                        ' The same reply is parsed a second time into the typed INCardCheckBalance
                        ' so the voucher lists can be read through named properties; the untyped
                        ' parse above is used only for Status and CardPinVerified.
                        Dim dynCheck = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardCheckBalance)(result)

                        Dim vouClass As SmartIncardManager.INCardVoucher  'this is for Payment return use
                        vouClass = dynCheck.voucher

                        Dim avaTable As New IncardVoucherListDataTable 'this for display Tables
                        Dim usedTable As New IncardVoucherListDataTable
                        Dim expTable As New IncardVoucherListDataTable
                        Dim dr As DataRow

                        avaTable.Clear()
                        ' When bIsMainScreenCoupon is True, entries whose Type is VOUCHER are left
                        ' out of the available grid; the used and expired lists below are not
                        ' filtered this way.
                        For Each _tbCode In vouClass.voucher
                            If bIsMainScreenCoupon = True And _tbCode.Type.ToString = "VOUCHER" Then
                            Else
                                dr = avaTable.NewRow
                                dr.BeginEdit()
                                dr("VoucherNo") = _tbCode.VoucherNo
                                dr("ValidDate") = _tbCode.ValidDate
                                dr("ExpiryDate") = _tbCode.ExpiryDate
                                dr("Type") = _tbCode.Type
                                dr("Value") = _tbCode.Value
                                dr("Unit") = _tbCode.Unit
                                dr("MinSpdAmt") = _tbCode.MinSpdAmt
                                dr("MaxDisAmt") = _tbCode.MaxDisAmt
                                dr("Status") = _tbCode.Status
                                dr("RewardTitle") = _tbCode.RewardTitle
                                ' Only the value 1 maps to Yes; 0 or any other value shows Not
                                ' Applicable.
                                If _tbCode.ThisOutletRedeemable = 1 Then
                                    dr("ThisOutletRedeemable") = "Yes"
                                Else
                                    dr("ThisOutletRedeemable") = "Not Applicable"
                                End If
                                dr.EndEdit()
                                avaTable.Rows.Add(dr)

                            End If
                        Next

                        gcAvailable.DataSource = avaTable

                        usedTable.Clear()
                        ' Used rows also carry the InvoiceNo and TerminalID of the redemption,
                        ' which the available and expired rows do not set.
                        For Each _tbUCode In vouClass.voucher_complete
                            dr = usedTable.NewRow
                            dr.BeginEdit()
                            dr("VoucherNo") = _tbUCode.VoucherNo
                            dr("ValidDate") = _tbUCode.ValidDate
                            dr("ExpiryDate") = _tbUCode.ExpiryDate
                            dr("Type") = _tbUCode.Type
                            dr("Value") = _tbUCode.Value
                            dr("Unit") = _tbUCode.Unit
                            dr("MinSpdAmt") = _tbUCode.MinSpdAmt
                            dr("MaxDisAmt") = _tbUCode.MaxDisAmt
                            dr("Status") = _tbUCode.Status
                            dr("InvoiceNo") = _tbUCode.InvoiceNo
                            dr("TerminalID") = _tbUCode.TerminalID
                            dr("RewardTitle") = _tbUCode.RewardTitle
                            dr.EndEdit()
                            usedTable.Rows.Add(dr)
                        Next

                        gcUsed.DataSource = usedTable

                        expTable.Clear()
                        For Each _tbEXPCode In vouClass.voucher_expired
                            dr = expTable.NewRow
                            dr.BeginEdit()
                            dr("VoucherNo") = _tbEXPCode.VoucherNo
                            dr("ValidDate") = _tbEXPCode.ValidDate
                            dr("ExpiryDate") = _tbEXPCode.ExpiryDate
                            dr("Type") = _tbEXPCode.Type
                            dr("Value") = _tbEXPCode.Value
                            dr("Unit") = _tbEXPCode.Unit
                            dr("MinSpdAmt") = _tbEXPCode.MinSpdAmt
                            dr("MaxDisAmt") = _tbEXPCode.MaxDisAmt
                            dr("Status") = _tbEXPCode.Status
                            dr("RewardTitle") = _tbEXPCode.RewardTitle
                            dr.EndEdit()
                            expTable.Rows.Add(dr)
                        Next
                        gcExpired.DataSource = expTable


                        'birthday
                        If dynCheck.voucher_bdc IsNot Nothing Then
                            ' The birthday set is processed only when the reply contains it;
                            ' otherwise the _bdc grids keep whatever they were bound to before.
                            Dim vouClass_bdc = dynCheck.voucher_bdc

                            Dim avaTable_bdc As New IncardVoucherListDataTable 'this for display Tables
                            Dim usedTable_bdc As New IncardVoucherListDataTable
                            Dim expTable_bdc As New IncardVoucherListDataTable
                            Dim fullyredeemTable_bdc As New IncardVoucherListDataTable
                            Dim dr_bdc As DataRow

                            avaTable_bdc.Clear()
                            ' Unlike the main available list, birthday vouchers are not filtered
                            ' by bIsMainScreenCoupon.
                            For Each _tbCode In vouClass_bdc.voucher
                                dr_bdc = avaTable_bdc.NewRow
                                dr_bdc.BeginEdit()
                                dr_bdc("VoucherNo") = _tbCode.VoucherNo
                                dr_bdc("ValidDate") = _tbCode.ValidDate
                                dr_bdc("ExpiryDate") = _tbCode.ExpiryDate
                                dr_bdc("Type") = _tbCode.Type
                                dr_bdc("Value") = _tbCode.Value
                                dr_bdc("Unit") = _tbCode.Unit
                                dr_bdc("MinSpdAmt") = _tbCode.MinSpdAmt
                                dr_bdc("MaxDisAmt") = _tbCode.MaxDisAmt
                                dr_bdc("Status") = _tbCode.Status
                                dr_bdc("RewardTitle") = _tbCode.RewardTitle
                                If _tbCode.ThisOutletRedeemable = 1 Then
                                    dr_bdc("ThisOutletRedeemable") = "Yes"
                                Else
                                    dr_bdc("ThisOutletRedeemable") = "Not Applicable"
                                End If
                                dr_bdc.EndEdit()
                                avaTable_bdc.Rows.Add(dr_bdc)
                            Next

                            gcAvailable_bdc.DataSource = avaTable_bdc

                            usedTable_bdc.Clear()
                            For Each _tbUCode In vouClass_bdc.voucher_complete
                                dr_bdc = usedTable_bdc.NewRow
                                dr_bdc.BeginEdit()
                                dr_bdc("VoucherNo") = _tbUCode.VoucherNo
                                dr_bdc("ValidDate") = _tbUCode.ValidDate
                                dr_bdc("ExpiryDate") = _tbUCode.ExpiryDate
                                dr_bdc("Type") = _tbUCode.Type
                                dr_bdc("Value") = _tbUCode.Value
                                dr_bdc("Unit") = _tbUCode.Unit
                                dr_bdc("MinSpdAmt") = _tbUCode.MinSpdAmt
                                dr_bdc("MaxDisAmt") = _tbUCode.MaxDisAmt
                                dr_bdc("Status") = _tbUCode.Status
                                dr_bdc("InvoiceNo") = _tbUCode.InvoiceNo
                                dr_bdc("TerminalID") = _tbUCode.TerminalID
                                dr_bdc("RewardTitle") = _tbUCode.RewardTitle
                                dr_bdc.EndEdit()
                                usedTable_bdc.Rows.Add(dr_bdc)
                            Next

                            gcUsed_bdc.DataSource = usedTable_bdc

                            expTable_bdc.Clear()
                            For Each _tbEXPCode In vouClass_bdc.voucher_expired
                                dr_bdc = expTable_bdc.NewRow
                                dr_bdc.BeginEdit()
                                dr_bdc("VoucherNo") = _tbEXPCode.VoucherNo
                                dr_bdc("ValidDate") = _tbEXPCode.ValidDate
                                dr_bdc("ExpiryDate") = _tbEXPCode.ExpiryDate
                                dr_bdc("Type") = _tbEXPCode.Type
                                dr_bdc("Value") = _tbEXPCode.Value
                                dr_bdc("Unit") = _tbEXPCode.Unit
                                dr_bdc("MinSpdAmt") = _tbEXPCode.MinSpdAmt
                                dr_bdc("MaxDisAmt") = _tbEXPCode.MaxDisAmt
                                dr_bdc("Status") = _tbEXPCode.Status
                                dr_bdc("RewardTitle") = _tbEXPCode.RewardTitle
                                dr_bdc.EndEdit()
                                expTable_bdc.Rows.Add(dr_bdc)
                            Next
                            gcExpired_bdc.DataSource = expTable_bdc

                            fullyredeemTable_bdc.Clear()
                            ' Fully-redeemed vouchers appear only in the birthday set, and they
                            ' get their own grid.
                            For Each _tbfullyredeem In vouClass_bdc.voucher_full_redeem
                                dr_bdc = fullyredeemTable_bdc.NewRow
                                dr_bdc.BeginEdit()
                                dr_bdc("VoucherNo") = _tbfullyredeem.VoucherNo
                                dr_bdc("ValidDate") = _tbfullyredeem.ValidDate
                                dr_bdc("ExpiryDate") = _tbfullyredeem.ExpiryDate
                                dr_bdc("Type") = _tbfullyredeem.Type
                                dr_bdc("Value") = _tbfullyredeem.Value
                                dr_bdc("Unit") = _tbfullyredeem.Unit
                                dr_bdc("MinSpdAmt") = _tbfullyredeem.MinSpdAmt
                                dr_bdc("MaxDisAmt") = _tbfullyredeem.MaxDisAmt
                                dr_bdc("Status") = _tbfullyredeem.Status
                                dr_bdc("RewardTitle") = _tbfullyredeem.RewardTitle
                                dr_bdc.EndEdit()
                                fullyredeemTable_bdc.Rows.Add(dr_bdc)
                            Next
                            gcFullyRedeemed_bdc.DataSource = fullyredeemTable_bdc
                        End If

                    Else
                        ' For other statuses, frmIncardProcess is shown and labelled before it
                        ' receives the raw reply; DoEvents lets it repaint before this method
                        ' returns.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Retrieve Voucher/Coupon List"
                        frmIncardProcess.ProcessJsonResult(result)
                        Application.DoEvents()

                    End If
                Else
                    ' Reached when the server returned an empty reply.
                    FuncLib.ShowWaitDialog("Not Able to connect to the server, Voucher/Coupon List Loading Failed.", True, "")
                End If
            Else
                ' Reached when login left no session code.
                FuncLib.ShowWaitDialog("Not Able to connect to the server, Voucher/Coupon List Loading Failed.", True, "")
            End If
        Catch ex As Exception
            ' Any exception, such as a null voucher list in the typed reply, ends the load here
            ' with only its message shown; grids already bound earlier in the same call stay
            ' bound.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Escape disposes the form; other keys have no effect.
    ''' </summary>
    Private Sub frmInCardRedeem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Dispose()
            Case Keys.Enter, Keys.Return
                If Control.ModifierKeys = Keys.Control Then
                End If
        End Select

    End Sub
    ''' <summary>
    ''' When the link-screen setting is Y, the password form is disposed along with this one.
    ''' </summary>
    Private Sub frmInCardRedeem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
            frmInCardPassword.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Returns the parsed JSON reply of VerifyVoucher as an Object. It returns Nothing when no
    ''' session code is obtained, or when an exception is caught and logged with code 99004. Spaces
    ''' are stripped from the voucher number first, so a number typed with spaces is sent as one
    ''' unbroken run of characters.
    ''' </summary>
    Private Function IncardVerifyVoucher(voucherno As String)
        Try
            voucherno = voucherno.Replace(" ", "")
            Dim newIncard As New SmartIncardManager
            Dim _incard As New SmartIncard
            ' The current row of frmMain.BSAccsm supplies the card number and the bill's NetAmount
            ' and CentBalance; if nothing is current, reading Row throws and the error is logged
            ' below.
            Dim dr = DirectCast(frmMain.BSAccsm.Current, System.Data.DataRowView).Row
            ' The document number sent with the verification comes from FuncLib.GetLastDocNo for
            ' this terminal and the ARCSH code; it is fetched before the session check.
            Dim invno As String = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSH")

            If frmMain.NewSmartInCard.SesCode = "" Then
                newIncard.DoLogin(frmMain.NewSmartInCard)
            End If

            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' The shared session object is pointed at this bill's card before being passed to
                ' VerifyVoucher.
                frmMain.NewSmartInCard.CardNo = dr("InCardNo")

                'for those coupon valid for minimum spend, we need minus the 'Lucky Draw/Discount/Promotion' value
                Dim deductTotal As Decimal = 0
                Dim tmpRws() As DataRow
                Dim tmpR As DataRow
                ' Discounts already applied under settings Z007 and Z007Auto are summed and added
                ' back, so the minimum-spend check sees the amount before those deductions.
                tmpRws = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")

                For Each tmpR In tmpRws
                    deductTotal = deductTotal + CDec(tmpR("DiscountValue"))
                Next

                'find out those auto RM TGH applied from Coupon
                tmpRws = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
                For Each tmpR In tmpRws
                    deductTotal = deductTotal + CDec(tmpR("DiscountValue"))
                Next

                ' Example: NetAmount 50.00, CentBalance 0.02, a Z007 discount of 5.00 and negative
                ' item lines of -2.00 and -1.00 give 50.00 + 0.02 + 5.00 + 3.00 = 58.02 as the
                ' amount sent to VerifyVoucher.
                Dim totalValue As Decimal = 0
                If frmMain.FNBDataSet.AcCSD.Rows.Count > 0 Then
                    ' Compute returns DBNull when no row has a negative ItemTotal, and its string
                    ' form is empty, so totalValue stays 0; otherwise the negative sum is made
                    ' positive.
                    Dim negativeItemTotal As Object = (frmMain.FNBDataSet.AcCSD.Compute("Sum(ItemTotal)", "ItemTotal<0"))
                    If Not negativeItemTotal.ToString = String.Empty Then
                        totalValue = CDec(negativeItemTotal) * -1
                    End If
                End If

                'present balance is including the deduct TGH
                Dim result As String = newIncard.VerifyVoucher(frmMain.NewSmartInCard, voucherno, invno, CDec(dr("NetAmount")) + CDec(dr("CentBalance")) + deductTotal + totalValue)

                ' The reply is parsed without a type, so callers read the result by key.
                Dim dynJson As Object = JsonConvert.DeserializeObject(result)
                Return dynJson
            End If

        Catch ex As Exception
            FuncLib.CatchError(99004, "Voucher Verify Process Error", ex.Message)
        End Try
    End Function
End Class
