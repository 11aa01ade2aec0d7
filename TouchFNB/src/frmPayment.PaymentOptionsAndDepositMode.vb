' Saves and restores payment state for one document, and handles coupon removal, PIN expiry,
' payment versus deposit mode, card number entry and the payment screen's totals. Flag sets are
' written as comma-separated text, and tables as XML, into a folder named after the DocumentNo
' under RestoreFile in the application startup folder. RemoveRestoreFile deletes that folder.
' Coupon changes delete Z007 rows from frmMain's AcCSDPromotionType and recompute Z007FixDiscAmt
' on each AcCSD row. They then call frmMain.CalAllDetail and RefreshDisplay, in that order, so the
' labels show the recalculated totals. RefreshCouponList rebuilds the coupon grid and rewrites the
' restore files.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.IO
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraBars
Imports System.Text

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Action 0 stores the flags and any other Action reads them back. OptionSet 0 uses
    ''' PaymentOptions.txt with four fields, and any other OptionSet uses PaymentOptions_OnLoad.txt
    ''' with eight. Fields are positional, so the write order must match the read indices. Booleans
    ''' are written as their text form and converted back on assignment. Only a successful retrieve
    ''' returns True.
    ''' </summary>
    Public Function PaymentOptions(ByVal DocumentNo As String, ByVal Action As String, Optional ByVal OptionSet As Integer = 0) As Boolean 'Action = 0 (Store) and 1 (Retrieve)
        Dim restorePath As String = Application.StartupPath & "\RestoreFile\"
        Dim ExportFile As String = restorePath & "\" & DocumentNo & "\"
        If Action = 0 Then
            Dim dataline As String = ""
            If OptionSet = 0 Then
                ' bINCardVoucherVerify fills both field 0 and field 3. On reading, field 3 is
                ' assigned last, so its value is the one kept.
                dataline = bINCardVoucherVerify & "," & frmMain.isInCardPrepaidTopup & "," & frmMain.isInCardPrepaidTopupRefund & "," & bINCardVoucherVerify

                If Not Directory.Exists(ExportFile) Then
                    Directory.CreateDirectory(ExportFile)
                End If
                File.WriteAllText(ExportFile & "PaymentOptions.txt", dataline)
            Else
                ' The order of these eight values must match indices 0 to 7 in the retrieve branch
                ' below.
                dataline = frmMain.bIsSmartInCardRenew & "," & frmMain.bIsSmartInCardRenewRefund & "," & frmRefund.isINCardStampRedeemRefund & "," &
                    frmMain.IsStampRedeem & "," & frmRefund.isINCardPointRedeemRefund & "," & frmRefund.isINCardCreditRedeemRefund & "," &
                    frmMain.sInDoc & "," & frmMain.bRefund

                If Not Directory.Exists(ExportFile) Then
                    Directory.CreateDirectory(ExportFile)
                End If

                File.WriteAllText(ExportFile & "PaymentOptions_OnLoad.txt", dataline)
            End If


        Else
            ' A missing file or folder, too few fields, or text that cannot convert makes this
            ' return False. Any assignments made before the failing one stay applied.
            Try
                If OptionSet = 0 Then
                    Dim xFile As String = File.ReadAllText(ExportFile & "PaymentOptions.txt")
                    Dim xfileStr As Array = xFile.Split(","c)
                    bINCardVoucherVerify = xfileStr(0)
                    frmMain.isInCardPrepaidTopup = xfileStr(1)
                    frmMain.isInCardPrepaidTopupRefund = xfileStr(2)
                    bINCardVoucherVerify = xfileStr(3)
                Else
                    Dim xFile As String = File.ReadAllText(ExportFile & "PaymentOptions_OnLoad.txt")
                    Dim xfileStr As Array = xFile.Split(","c)
                    frmMain.bIsSmartInCardRenew = xfileStr(0)
                    frmMain.bIsSmartInCardRenewRefund = xfileStr(1)
                    frmRefund.isINCardStampRedeemRefund = xfileStr(2)
                    frmMain.IsStampRedeem = xfileStr(3)
                    frmRefund.isINCardPointRedeemRefund = xfileStr(4)
                    frmRefund.isINCardCreditRedeemRefund = xfileStr(5)
                    ' Field 6 is restored into sInDocRecovery, not sInDoc, so the live document
                    ' number is left as it is.
                    frmMain.sInDocRecovery = xfileStr(6)
                    frmMain.bRefund = xfileStr(7)
                End If
                Return True
            Catch
                Return False
            End Try

        End If
        ' The store branch always ends here, so callers can rely on the return value only after a
        ' retrieve.
        Return False
    End Function

    Private Sub txtCardNo2_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtCardNo2.KeyPress
        If IsCardPayment = True Then
        End If
    End Sub

    Private Sub LabelControl5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl5.Click
        btnAutoClose.PerformClick()
    End Sub

    ''' <summary>
    ''' Removes the focused coupon from the dataset and the grid, then recalculates each item's
    ''' fixed coupon discount and the totals.
    ''' </summary>
    Private Sub btnDelCoupon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelCoupon.Click
        ' With no focused coupon row there is nothing to remove.
        If gvCoupon.GetFocusedRowCellValue("PromotionBatchID") Is Nothing Then
            Exit Sub
        End If
        Dim PromotionBatchID As String = gvCoupon.GetFocusedRowCellValue("PromotionBatchID").ToString
        Dim VoucherItemNo As String = gvCoupon.GetFocusedRowCellValue("VoucherItemNo").ToString
        ' A coupon is identified by the Z007 setting plus its batch ID and voucher item number.
        ' One coupon can span several promotion rows.
        Dim drr As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionBatchID=" & stQuotedStr(PromotionBatchID) &
                                                                            " And VoucherItemNo=" & stQuotedStr(VoucherItemNo))
        ' Deletes every row of the focused coupon. Any confirmed row (VoucherRedeemAtSales =
        ' "Y") stops the removal with a message before any row is deleted.
        If drr.Length > 0 Then
            For Each dr As DataRow In drr
                If dr.RowState <> DataRowState.Deleted AndAlso dr("VoucherRedeemAtSales").ToString = "Y" Then
                    ShowWaitDialog("Confirmed Coupon cannot be Removed!", True, "")
                    Exit Sub
                End If
            Next
            ' Rows are deleted only after the check loop above has found no confirmed row, so a
            ' coupon is removed either entirely or not at all.
            For Each dr As DataRow In drr

                If dr.RowState <> DataRowState.Deleted Then
                    dr.BeginEdit()
                    dr.Delete()
                    dr.EndEdit()
                End If
            Next

            ' The grid is bound to the separate table built by RefreshCouponList, so its row has
            ' to be removed as well as the dataset rows.
            gvCoupon.DeleteSelectedRows()

            ' Each item's Z007FixDiscAmt is rebuilt as the sum of DiscountValue over the Z007 rows
            ' left for its ItemNo. Select skips deleted rows. For example, coupons worth 5 and 3
            ' on one item give 8, and removing the 3 coupon leaves 5.
            Dim Z007FixDiscAmt As Decimal = 0
            For Each AcCSDdr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                If AcCSDdr.RowState <> DataRowState.Deleted Then
                    Z007FixDiscAmt = 0
                    Dim Z0007AcPromotionSetting As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And ItemNo='" & AcCSDdr("ItemNo").ToString & "'")
                    For Each item As DataRow In Z0007AcPromotionSetting
                        Z007FixDiscAmt = Z007FixDiscAmt + CDec(item("DiscountValue"))
                    Next
                    If AcCSDdr.RowState <> DataRowState.Deleted Then
                        AcCSDdr.BeginEdit()
                        AcCSDdr("Z007FixDiscAmt") = Z007FixDiscAmt
                        AcCSDdr.EndEdit()
                    End If
                End If

            Next
            ' Recalculates the detail totals before RefreshDisplay reads them into the labels.
            frmMain.CalAllDetail()
            RefreshDisplay()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the member PIN times out. The timer is stopped and the PIN cleared, then
    ''' verification repeats until it succeeds or the user answers No. A No removes the unconfirmed
    ''' Z007 coupons and leaves the timer off.
    ''' </summary>
    Private Sub tmIncardPassword_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmIncardPassword.Tick
        ShowWaitDialog("Member Pin Expired, Please key in again", True, "")
        tmIncardPassword.Enabled = False
        sInCardPassword = ""
        Dim bInCardPINCont As Boolean = True

        While bInCardPINCont = True
            If VerifyCardPin() = False Then
                If ShowConfirmDialog("PIN verification Failed, Try again? (Coupon/s will be Remove if 'NO')") = Windows.Forms.DialogResult.Yes Then
                Else
                    bInCardPINCont = False
                    ' Confirmed coupons (VoucherRedeemAtSales = "Y") are kept. Only the
                    ' unconfirmed ones are deleted.
                    Dim drr As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")
                    If drr.Length > 0 Then
                        For Each dr As DataRow In drr
                            If dr.RowState <> DataRowState.Deleted Then
                                If dr("VoucherRedeemAtSales").ToString <> "Y" Then
                                    dr.BeginEdit()
                                    dr.Delete()
                                    dr.EndEdit()
                                End If
                            End If
                        Next

                        Dim Z007FixDiscAmt As Decimal = 0
                        For Each AcCSDdr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                            If AcCSDdr.RowState <> DataRowState.Deleted Then
                                Z007FixDiscAmt = 0
                                ' Only confirmed Z007 rows count toward the recalculated discount.
                                ' This matches the deletion rule above.
                                Dim Z0007AcPromotionSetting As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherRedeemAtSales ='Y' And ItemNo='" & AcCSDdr("ItemNo").ToString & "'")
                                For Each item As DataRow In Z0007AcPromotionSetting
                                    Z007FixDiscAmt = Z007FixDiscAmt + CDec(item("DiscountValue"))
                                Next
                                If AcCSDdr.RowState <> DataRowState.Deleted Then
                                    AcCSDdr.BeginEdit()
                                    AcCSDdr("Z007FixDiscAmt") = Z007FixDiscAmt
                                    AcCSDdr.EndEdit()
                                End If
                            End If
                        Next

                        ' Empties the whole coupon grid table. It is filled again only by
                        ' RefreshCouponList.
                        gvCoupon.SelectAll()
                        gvCoupon.DeleteSelectedRows()
                        frmMain.CalAllDetail()
                        RefreshDisplay()
                    End If
                End If
            Else
                ' A verified PIN marks the vouchers as verified and restarts the timer, so the PIN
                ' expires again after the next interval.
                bINCardVoucherVerify = True
                bInCardPINCont = False
                tmIncardPassword.Enabled = True
            End If

        End While

    End Sub

    Private Sub rdPayment_CheckedChanged(sender As Object, e As EventArgs) Handles rdDeposit.CheckedChanged, rdPayment.CheckedChanged
        If BSAcCSMPayment.Count > 0 Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Greys both mode labels. The caller then turns the chosen one black.
    ''' </summary>
    Private Sub ResetRBFontColor()
        rdPayment.ForeColor = Color.FromArgb(188, 195, 213)
        rdDeposit.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub
    ''' <summary>
    ''' Switches to deposit mode, which is allowed only while no payment line exists. Otherwise the
    ''' mode is forced back to rdPayment.
    ''' </summary>
    Private Sub rdDeposit_Click(sender As Object, e As EventArgs) Handles rdDeposit.Click
        If BSAcCSMPayment.Count > 0 Then
            ShowWaitDialog("Please Clear Payment Method before Changing Payment Mode!", True, "")
            rdPayment.Checked = True
        Else
            ResetRBFontColor()

            cboPaymentType.SelectedIndex = -1
            lblPaymentType.Text = ""
            ' frmOrderInfo is shown for the current sales header row. Cancelling it runs
            ' rdPayment_Click, which finds no payment lines here and so restores payment mode.
            Dim drACCSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            Dim fAccServer = New frmOrderInfo(drACCSM)
            fAccServer.ShowDialog()
            If fAccServer.DialogResult = Windows.Forms.DialogResult.Cancel Then
                rdPayment.PerformClick()
                Exit Sub
            End If
            ' Tab page 1 is the deposit payment-type page. IsEnableDeposit "Y" records the mode
            ' for the rest of the form.
            tbPaymentType.SelectedTabPageIndex = 1
            rdDeposit.ForeColor = Color.Black
            txtPaymentAmount.Properties.AdvancedModeOptions.Label = "Deposit Amount"
            IsEnableDeposit = "Y"
        End If
    End Sub

    ''' <summary>
    ''' Returns to normal payment mode, also blocked while payment lines exist. It clears
    ''' bPayDeposit as well as the deposit flag.
    ''' </summary>
    Private Sub rdPayment_Click(sender As Object, e As EventArgs) Handles rdPayment.Click
        If BSAcCSMPayment.Count > 0 Then
            ShowWaitDialog("Please Clear Payment Method before Changing Payment Mode!", True, "")
            Exit Sub
        End If
        ResetRBFontColor()
        cboPaymentType.SelectedIndex = -1
        lblPaymentType.Text = ""
        tbPaymentType.SelectedTabPageIndex = 0
        rdPayment.ForeColor = Color.Black
        txtPaymentAmount.Properties.AdvancedModeOptions.Label = "Amount"
        IsEnableDeposit = "N"
        bPayDeposit = False
    End Sub

    Public Sub RemoveRestoreFile(ByVal DocumentNo As String)
        Dim restorePath As String = Application.StartupPath & "\RestoreFile\"
        Dim ExportFile As String = restorePath & "\" & DocumentNo
        ' An empty DocumentNo would point at the RestoreFile root itself, so it is skipped. A
        ' non-empty one deletes that document's folder and everything in it.
        If Directory.Exists(ExportFile) And DocumentNo <> "" Then
            Directory.Delete(ExportFile, True)
        End If
    End Sub

    ''' <summary>
    ''' For card payments, only digits, Backspace and Ctrl with C, X, A, V, Backspace or a digit
    ''' reach the box. Non-card payments are not filtered.
    ''' </summary>
    Private Sub txtCardNo2_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCardNo2.KeyDown
        If IsCardPayment = True Then

            If e.Control Then
                If e.KeyCode = Keys.C Then
                ElseIf e.KeyCode = Keys.V Then
                    ' Ctrl+V replaces the whole text with only the clipboard's digits and
                    ' suppresses the normal paste. For example, "4111-1111 1111" becomes
                    ' "411111111111".
                    Dim ctlFormats As String = Clipboard.GetText
                    Dim real As String = FilterNonNumeric(ctlFormats)
                    txtCardNo2.Text = real
                    e.SuppressKeyPress = True
                ElseIf e.KeyCode = Keys.X Then
                ElseIf e.KeyCode = Keys.A Then
                ElseIf e.KeyCode = Keys.Back Then
                ElseIf (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) Then
                Else
                    e.SuppressKeyPress = True
                End If

            Else
                If e.KeyCode = Keys.Back Then
                ElseIf (e.KeyCode >= Keys.D0 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad0 And e.KeyCode <= Keys.NumPad9) Then
                Else
                    e.SuppressKeyPress = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps only characters that Char.IsDigit accepts, which includes non-ASCII decimal digits.
    ''' Empty input returns "".
    ''' </summary>
    Private Function FilterNonNumeric(input As String) As String
        Dim result As String = ""
        For Each character As Char In input
            If Char.IsDigit(character) Then
                result = result & character
            End If
        Next
        Return result
    End Function
    ''' <summary>
    ''' Action True reads FileName.xml from the document's folder, and False writes a copy of dtInfo
    ''' there. Either way, the first table of the DataSet is returned. The folder is created even on
    ''' a read.
    ''' </summary>
    Public Function XMLDataTableConvert(ByVal DocumentNo As String, ByVal dtInfo As DataTable, ByVal FileName As String, ByVal Action As Boolean) As DataTable
        Dim restorePath As String = Application.StartupPath & "\RestoreFile\"
        Dim ExportFile As String = restorePath & "\" & DocumentNo & "\"
        If Not Directory.Exists(ExportFile) Then
            Directory.CreateDirectory(ExportFile)
        End If
        Dim dts As New DataSet()
        dts.Clear()


        If Action = True Then 'Read
            ' The file is written without a schema, so reading it back infers the columns,
            ' normally as strings. A missing file throws here, and a file with no table throws at
            ' Tables(0).
            dts.ReadXml(ExportFile & FileName & ".xml")
        Else
            dts.Tables.Add(dtInfo.Copy)
            dts.WriteXml(ExportFile & FileName & ".xml")
        End If
        Return dts.Tables(0)
    End Function

    ''' <summary>
    ''' Recomputes the header's net and cent-rounding values, updates the amount labels, then
    ''' recalculates the change.
    ''' </summary>
    Public Sub RefreshDisplay()
        Dim drACCSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        If DefaultSetting.sIsRoundCent = "Y" Then
            drACCSM("NetAmount") = FormatNumber(CDec(drACCSM("NetAmount")))
            ' CentBalance is the rounded-to-cent NetAmount minus the actual NetAmount, rounded to
            ' 2 places. It is taken before the recompute below.
            drACCSM("CentBalance") = stRound(stRoundCent(drACCSM("NetAmount").ToString) - CDec(drACCSM("NetAmount")), 2)
        End If
        ' When a deposit and a discount both exist outside a refund, NetAmount is rebuilt from its
        ' parts without subtracting Deposit. For example, Amount 100, Discount 10 and Tax 6, with
        ' the other charges 0, give 96.
        If CType(drACCSM("Deposit"), Decimal) > 0 And CType(drACCSM("Discount"), Decimal) > 0 And frmMain.bRefund = False Then
            drACCSM.BeginEdit()
            drACCSM("NetAmount") = FormatNumber(CType(drACCSM("Amount"), Decimal) - CType(drACCSM("Discount"), Decimal) + CType(drACCSM("Tax"), Decimal) + CType(drACCSM("Tax1WGst"), Decimal) + CType(drACCSM("fGSTAmt"), Decimal) + CType(drACCSM("BankCharges"), Decimal))
            drACCSM.EndEdit()
        End If

        If DefaultSetting.sIsRoundCent = "Y" Then
            lblAmount.Text = FormatNumber(CDec(FormatNumber(stRoundCent(FormatNumber(drACCSM("Amount").ToString)))), 2)
            lblTotal.Text = FormatNumber(CDec(FormatNumber(stRoundCent(FormatNumber(drACCSM("NetAmount").ToString)))))
        Else
            lblAmount.Text = FormatNumber(CDec(drACCSM("Amount")), 2)
            lblTotal.Text = FormatNumber(CDec(drACCSM("NetAmount")))
        End If
        CalChange()
    End Sub

    ''' <summary>
    ''' Builds one grid row per distinct PromotionPlanID and VoucherItemNo among the Z007 rows. Rows
    ''' with a blank VoucherItemNo are dropped, and DiscountValue is summed per pair. If no Z007
    ''' rows exist, the grid keeps its previous source.
    ''' </summary>
    Public Sub RefreshCouponList()
        Using dv As New DataView(frmMain.FNBDataSet.AcCSDPromotionType)
            dv.RowFilter = "AcPromotionSettingID='Z007'"
            If dv.Count > 0 Then
                Dim d_gridList As DataTable = dv.ToTable(True, "PromotionPlanID", "VoucherItemNo")
                d_gridList.Columns.Add("Value", GetType(Decimal))
                d_gridList.Columns.Add("Description", GetType(String))
                d_gridList.Columns.Add("PromotionBatchID", GetType(String))
                d_gridList.Columns("PromotionBatchID").Caption = "Coupon Number"

                Dim drr As DataRow() = d_gridList.Select("")
                For Each dr As DataRow In drr
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr("VoucherItemNo").ToString = String.Empty Then
                            dr.BeginEdit()
                            dr.Delete()
                            dr.EndEdit()
                        End If
                    End If
                Next

                For Each drr1 As DataRow In d_gridList.Rows
                    If drr1.RowState <> DataRowState.Deleted Then
                        Dim dr As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & drr1("PromotionPlanID").ToString & "' And VoucherItemNo = '" & drr1("VoucherItemNo").ToString & "'")
                        'Check Matches List for add value
                        For Each drr2 As DataRow In dr
                            If drr2.RowState <> DataRowState.Deleted Then
                                drr1.BeginEdit()
                                ' The new Value column starts empty, so it is set to 0 before the
                                ' first addition.
                                If drr1("Value").ToString = String.Empty Then
                                    drr1("Value") = 0
                                End If
                                drr1("Value") = CDec(drr1("Value")) + CDec(drr2("DiscountValue"))
                                drr1("Description") = drr2("PromotionSchID").ToString
                                drr1("PromotionBatchID") = drr2("PromotionBatchID").ToString
                                drr1.EndEdit()
                            End If
                        Next
                    End If
                Next
                ' Clearing the DataSource first makes the grid rebind to the new table.
                grdCoupon.DataSource = Nothing
                grdCoupon.DataSource = d_gridList

            End If

        End Using

        Dim drACCSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' Both restore files are rewritten on every call, with or without coupons: option 0 for
        ' frmMain's dataset and 1 for this form's dataset.
        CreateRestoreFile(drACCSM("DocumentNo").ToString, frmMain.FNBDataSet, 0)
        CreateRestoreFile(drACCSM("DocumentNo").ToString, FNBDataSet, 1)
    End Sub

    ''' <summary>
    ''' Logs every pending change in AcCSMPayment on each list change. The same row can be logged
    ''' repeatedly until its changes are accepted.
    ''' </summary>
    Private Sub BSAcCSMPayment_ListChanged(sender As Object, e As ListChangedEventArgs) Handles BSAcCSMPayment.ListChanged

        Dim dt As New DataTable
        dt = Me.FNBDataSet.AcCSMPayment.GetChanges

        If Not dt Is Nothing Then

            For Each dr As DataRow In dt.Rows
                Dim sbDetail As New StringBuilder()
                Dim sCardNo As String = dr("CardNo").ToString
                ' Keeps only the last four characters of the card number, so "1234567890" is
                ' logged as "******7890". Four characters or fewer are logged unmasked.
                If sCardNo.Length > 4 Then
                    sCardNo = New String("*"c, sCardNo.Length - 4) & sCardNo.Substring(sCardNo.Length - 4)
                End If
                sbDetail.Append("DocumentNo:" & dr("DocumentNo").ToString)
                sbDetail.Append(",ItemNo:" & dr("ItemNo").ToString)
                sbDetail.Append(",AcPaymentCode:" & dr("AcPaymentCode").ToString)
                sbDetail.Append(",Amount:" & dr("Amount").ToString)
                sbDetail.Append(",CardNo:" & sCardNo)
                sbDetail.Append(",ApprovalCode:" & dr("ApprovalCode").ToString)
                sbDetail.Append(",PaymentType:" & dr("PaymentType").ToString)
                sbDetail.Append(",AcPaymentDesc:" & dr("AcPaymentDesc").ToString)
                sbDetail.Append(",DepositNo:" & dr("DepositNo").ToString)
                sbDetail.Append(",DepositTime:" & dr("DepositTime").ToString)
                sbDetail.Append(",Createby:" & dr("Createby").ToString)
                sbDetail.Append(",EwalletPaymentType:" & dr("EwalletPaymentType").ToString)
                sbDetail.Append(",AcStockIDVoucher:" & dr("AcStockIDVoucher").ToString)
                sbDetail.Append(",AcStockUOMIDVoucher:" & dr("AcStockUOMIDVoucher").ToString)
                sbDetail.Append(",PaymentInfoDesc:" & dr("PaymentInfoDesc").ToString)
                sbDetail.Append(",DataRowState:" & dr.RowState.ToString)
                WriteLog(sbDetail.ToString)
            Next

        Else
            WriteLog("AccsmPayment - Nothing Changes")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when AcCSD has at least one positive and one negative ItemTotal. Zero
    ''' totals count as neither, and deleted rows are excluded by Select.
    ''' </summary>
    Public Function CheckisExchange() As Boolean
        Dim dt As DataTable = frmMain.FNBDataSet.AcCSD
        Dim bIsExchanegeAmtExist As Boolean = False
        Dim bIsExchanegeQtyExist As Boolean = False

        If dt.Select("ItemTotal > 0").Length > 0 Then
            bIsExchanegeAmtExist = True
        End If
        If dt.Select("ItemTotal < 0").Length > 0 Then
            bIsExchanegeQtyExist = True
        End If

        If bIsExchanegeAmtExist = True And bIsExchanegeQtyExist = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Looks up INCardStampEnable for the current header's member card code. A null value becomes
    ''' 0, and no matching card also returns 0.
    ''' </summary>
    Public Function GetIsMemberStampEnabled() As Integer
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dtMemberType As DataTable = OpenSql("Select IsNUll(INCardStampEnable,0) as INCardStampEnable from Accard where Code =  " + stQuotedStr(dr("IncardNo").ToString))
        If dtMemberType.Rows.Count > 0 Then
            ' The text value is converted implicitly to the Integer return type.
            Return dtMemberType.Rows(0)("INCardStampEnable").ToString
        End If
        Return 0
    End Function
End Class
