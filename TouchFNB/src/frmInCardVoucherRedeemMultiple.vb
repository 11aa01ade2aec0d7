''' <summary>
''' Lets the cashier redeem several in-card vouchers against the current bill, listing the voucher
''' payments taken so far and the coupon discounts linked to them. Each entered number is copied
''' into frmInCardVoucherRedeem's txtVoucherNumber before its IncardVerifyVoucher is called. Both
''' grids are then rebuilt: vouchers from frmPayment's AcCSMPayment rows of type INCARDVC, coupons
''' from frmMain's AcCSDPromotionType rows with setting Z007. Deleting either kind changes those
''' tables, then asks frmMain and frmPayment to recalculate before CalBalance runs. Loading needs
''' frmMain.BSAccsm to have a current row and frmPayment.lblTotal to hold a number.
''' </summary>
Public Class frmInCardVoucherRedeemMultiple
    Public Sub New()
        InitializeComponent()

        ' The custom colours are applied only for a theme other than "Default"; otherwise the
        ' designer colours stay.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlInfo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnVerify.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    ''' <summary>
    ''' Builds one coupon row per distinct PromotionPlanID and VoucherItemNo pair. Pairs with no
    ''' voucher item are dropped, and the DiscountValue of every matching source row is summed into
    ''' Value. Example: two source rows for one pair with discounts 5 and 3 give Value 8, while
    ''' Description and PromotionBatchID come from the last matching row.
    ''' </summary>
    Private Sub RefreshCouponList()
        Using dvCoupon As New DataView(frmMain.FNBDataSet.AcCSDPromotionType)
            dvCoupon.RowFilter = "AcPromotionSettingID='Z007'"
            If dvCoupon.Count > 0 Then
                ' ToTable with True keeps only distinct pairs, so the extra columns start empty
                ' and are filled below.
                Dim dtCoupon As DataTable = dvCoupon.ToTable(True, "PromotionPlanID", "VoucherItemNo")
                dtCoupon.Columns.Add("Value", GetType(System.Decimal))
                dtCoupon.Columns.Add("Description", GetType(System.String))
                dtCoupon.Columns.Add("PromotionBatchID", GetType(System.String))
                dtCoupon.Columns("PromotionBatchID").Caption = "Coupon Number"


                ' Looping over the array returned by Select rather than over Rows lets rows be
                ' deleted inside the loop.
                For Each dr As DataRow In dtCoupon.Select("")
                    If Not dr.RowState = DataRowState.Deleted Then
                        If dr("VoucherItemNo").ToString = String.Empty Then
                            dr.BeginEdit()
                            dr.Delete()
                            dr.EndEdit()
                        End If
                    End If
                Next

                For Each row As DataRow In dtCoupon.Rows
                    If Not row.RowState = DataRowState.Deleted Then
                        For Each dr As DataRow In frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionPlanID='" & row("PromotionPlanID").ToString & "' And VoucherItemNo = '" & row("VoucherItemNo").ToString & "'")
                            If Not dr.RowState = DataRowState.Deleted Then
                                row.BeginEdit()
                                ' A new Value cell is DBNull, whose text is empty, so it is set to
                                ' 0 before the first addition.
                                If row("Value").ToString = String.Empty Then row("Value") = 0
                                row("Value") = Decimal.Add(row("Value"), dr("DiscountValue"))
                                row("Description") = dr("PromotionSchID").ToString
                                row("PromotionBatchID") = dr("PromotionBatchID").ToString
                                row.EndEdit()
                            End If
                        Next
                    End If
                Next

                ' Clearing the data source first makes the grid bind afresh to the new table.
                grdCoupon.DataSource = Nothing
                grdCoupon.DataSource = dtCoupon

            End If
        End Using
        ' The bill total is re-read even when there are no Z007 rows, because coupon changes alter
        ' frmPayment's total.
        lblAmount.Text = FormatNumber(frmPayment.lblTotal.Text)
    End Sub

    ''' <summary>
    ''' Lists one row per distinct CardNo and ItemNo among INCARDVC payments. Matching is done on
    ''' ItemNo alone, and Amount is overwritten rather than summed, so with several payment rows for
    ''' one ItemNo the grid shows the last row's amount.
    ''' </summary>
    Private Sub RefreshVoucherList()
        Using dvVoucher As New DataView(frmPayment.FNBDataSet.AcCSMPayment)
            dvVoucher.RowFilter = "PaymentType='INCARDVC'"
            If dvVoucher.Count > 0 Then
                Dim dt As DataTable = dvVoucher.ToTable(True, "CardNo", "ItemNo")
                dt.Columns.Add("Amount", GetType(System.Decimal))
                dt.Columns.Add("PaymentInfoDesc", GetType(System.String))
                dt.Columns.Add("PaymentType", GetType(System.String))

                For Each row As DataRow In dt.Rows
                    For Each dr As DataRow In frmPayment.FNBDataSet.AcCSMPayment.Select("PaymentType='INCARDVC' and ItemNo=" & FuncLib.stQuotedStr(row("ItemNo")))
                        row.BeginEdit()
                        If row("Amount").ToString = String.Empty Then row("Amount") = 0
                        row("Amount") = dr("Amount")
                        row("PaymentInfoDesc") = dr("PaymentInfoDesc").ToString
                        row("PaymentType") = dr("PaymentType").ToString
                        row.EndEdit()
                    Next
                Next
                GridControl1.DataSource = Nothing
                GridControl1.DataSource = dt
            End If
        End Using
    End Sub

    ''' <summary>
    ''' The card name and number come from frmMain's current AcCSM row. The voucher list must be
    ''' filled before CalBalance, which sums this form's grid.
    ''' </summary>
    Private Sub frmInCardVoucherRedeemMultiple_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        lblName.Text = dr("InCardName").ToString
        txtCardNo.Text = dr("InCardNo").ToString

        lblAmount.Text = FormatNumber(frmPayment.lblTotal.Text)
        RefreshVoucherList()
        RefreshCouponList()
        CalBalance()
        txtVoucher.Select()
    End Sub

    ''' <summary>
    ''' Deletes every INCARDVC payment row with the focused card and item number, then drops the
    ''' grid row. frmPayment is refreshed before CalBalance because CalBalance reads frmPayment's
    ''' payment grid.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If GridView1.GetFocusedRow() Is Nothing Then Exit Sub
        Dim sCardNo As String = GridView1.GetFocusedRowCellValue("CardNo").ToString
        Dim sItemNo As String = GridView1.GetFocusedRowCellValue("ItemNo").ToString

        Dim drs() As DataRow = frmPayment.FNBDataSet.AcCSMPayment.Select("PaymentType='INCARDVC' And CardNo=" & stQuotedStr(sCardNo) & " And ItemNo=" & stQuotedStr(sItemNo))
        If drs.Length > 0 Then
            For Each dr As DataRow In drs
                If dr.RowState <> DataRowState.Deleted Then
                    dr.BeginEdit()
                    dr.Delete()
                    dr.EndEdit()
                End If
            Next
            GridView1.DeleteSelectedRows()
            frmMain.CalAllDetail()
            frmPayment.RefreshDisplay()
            CalBalance()
        End If
    End Sub

    ''' <summary>
    ''' Removes a coupon's Z007 rows unless one is marked VoucherRedeemAtSales "Y". In that case the
    ''' loop stops with a message, and any matching rows met before the marked one stay deleted.
    ''' </summary>
    Private Sub btnDelCoupon_Click(sender As Object, e As EventArgs) Handles btnDelCoupon.Click
        If gvCoupon.GetFocusedRow() Is Nothing Then Exit Sub
        Dim PromotionBatchID As String = gvCoupon.GetFocusedRowCellValue("PromotionBatchID").ToString
        Dim VoucherItemNo As String = gvCoupon.GetFocusedRowCellValue("VoucherItemNo").ToString

        Dim drs() As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And PromotionBatchID=" & stQuotedStr(PromotionBatchID) & " And VoucherItemNo=" & stQuotedStr(VoucherItemNo))
        If drs.Length > 0 Then
            For Each dr As DataRow In drs
                If dr.RowState <> DataRowState.Deleted Then
                    If dr("VoucherRedeemAtSales").ToString <> "Y" Then
                        dr.BeginEdit()
                        dr.Delete()
                        dr.EndEdit()
                    Else
                        ShowWaitDialog("Confirmed Coupon cannot be Removed!", True, "")
                        Exit Sub
                    End If
                End If
            Next

            ' Any row in the payment form's coupon grid with the same PromotionBatchID and
            ' VoucherItemNo as this grid's focused row is selected, so DeleteSelectedRows removes
            ' it there as well.
            frmPayment.gvCoupon.ClearSelection()
            For iRowHandle As Integer = 0 To frmPayment.gvCoupon.DataRowCount - 1
                If Convert.ToString(frmPayment.gvCoupon.GetRowCellValue(iRowHandle, "PromotionBatchID")) = PromotionBatchID AndAlso Convert.ToString(frmPayment.gvCoupon.GetRowCellValue(iRowHandle, "VoucherItemNo")) = VoucherItemNo Then
                    frmPayment.gvCoupon.SelectRow(iRowHandle)
                End If
            Next
            frmPayment.gvCoupon.DeleteSelectedRows()
            gvCoupon.DeleteSelectedRows()

            ' Each live AcCSD line's Z007FixDiscAmt is recomputed from the Z007 rows still left
            ' for its ItemNo. Select skips deleted rows, so for a line that had discounts of 4 and
            ' 6, removing the 6 leaves 4.
            Dim SubTotalDisc As Decimal = 0

            For Each dr As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                If Not dr.RowState = DataRowState.Deleted Then
                    SubTotalDisc = 0

                    For Each row As DataRow In frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And ItemNo='" & dr("ItemNo").ToString & "'")
                        SubTotalDisc = Decimal.Add(SubTotalDisc, row("DiscountValue"))
                    Next

                    If Not dr.RowState = DataRowState.Deleted Then
                        dr.BeginEdit()
                        dr("Z007FixDiscAmt") = SubTotalDisc
                        dr.EndEdit()
                    End If
                End If
            Next
            ' Details are recalculated before frmPayment rebuilds its coupon list and display, and
            ' the bill total is re-read before CalBalance uses it.
            frmMain.CalAllDetail()
            frmPayment.RefreshCouponList()
            frmPayment.RefreshDisplay()
            lblAmount.Text = FormatNumber(frmPayment.lblTotal.Text)
            CalBalance()
        End If
    End Sub

    ''' <summary>
    ''' Clears the chosen payment type on frmPayment and closes the single-voucher redeem form this
    ''' one works through.
    ''' </summary>
    Private Sub frmInCardVoucherRedeemMultiple_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        frmPayment.cboPaymentType.SelectedIndex = -1
        frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
        frmInCardVoucherRedeem.btnClose.PerformClick()
    End Sub

    ''' <summary>
    ''' A negative balance means payments exceed the bill total, so the user must confirm before the
    ''' form is disposed. In either branch the payment type on frmPayment is cleared first.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If CDec(lblBalance.Text) < 0 Then
            If ShowConfirmDialog("Total purchase value is less than total voucher value, Continue?") = DialogResult.Yes Then
                frmPayment.cboPaymentType.SelectedIndex = -1
                frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
                Me.Dispose()
            End If
        Else
            frmPayment.cboPaymentType.SelectedIndex = -1
            frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
            Me.Dispose()
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        ShowKeyboard("Voucher", False)
    End Sub

    ''' <summary>
    ''' dTotalAmount is the sum of voucher amounts in this form's grid.
    ''' </summary>
    Dim dTotalAmount As Decimal = Decimal.Zero
    ''' <summary>
    ''' dAllTotalAmount is the sum of every payment in frmPayment's grid, vouchers included.
    ''' </summary>
    Dim dAllTotalAmount As Decimal = Decimal.Zero
    ''' <summary>
    ''' Balance is the bill total minus all payments, other pay is all payments minus vouchers, and
    ''' voucher amount is the voucher sum. Example: total 100, all payments 80, vouchers 50 gives
    ''' balance 20, other pay 30 and voucher amount 50.
    ''' </summary>
    Private Sub CalBalance()
        dTotalAmount = 0
        For iRow As Integer = 0 To GridView1.RowCount - 1
            Dim dr As DataRow = CType(GridView1.GetRow(iRow), DataRowView).Row
            dTotalAmount = Decimal.Add(dTotalAmount, dr("Amount"))
        Next

        dAllTotalAmount = 0
        For iRow As Integer = 0 To frmPayment.GridView1.RowCount - 1
            Dim dr As DataRow = CType(frmPayment.GridView1.GetRow(iRow), DataRowView).Row
            dAllTotalAmount = Decimal.Add(dAllTotalAmount, dr("Amount"))
        Next

        ' lblAmount.Text is converted from its formatted text to Decimal here, so it must hold a
        ' number.
        lblBalance.Text = FormatNumber(Decimal.Subtract(lblAmount.Text, dAllTotalAmount))
        lblOtherPayAmount.Text = FormatNumber(Decimal.Subtract(dAllTotalAmount, dTotalAmount))
        lblVoucherAmt.Text = FormatNumber(dTotalAmount)

    End Sub

    ''' <summary>
    ''' Rejects an empty entry and any number already recorded as a SERIAL payment card number. The
    ''' number is then verified through frmInCardVoucherRedeem, after which both lists and the
    ''' balances are rebuilt.
    ''' </summary>
    Private Sub btnVerify_Click(sender As Object, e As EventArgs) Handles btnVerify.Click
        If txtVoucher.Text = "" Then
            ShowWaitDialog("Please Key In Voucher Number", True, "")
        Else
            Dim sVoucherNo As String = txtVoucher.Text
            If frmPayment.FNBDataSet.AcCSMPayment.Count > 0 Then
                If frmPayment.FNBDataSet.AcCSMPayment.Select("CardNo =" & FuncLib.stQuotedStr(sVoucherNo) & "and VType = 'SERIAL'").Length > 0 Then
                    ShowWaitDialog("Cannot Redeem Same Voucher Number.", True, "")
                    Exit Sub
                End If
            End If

            frmInCardVoucherRedeem.txtVoucherNumber.Text = txtVoucher.Text

            frmInCardVoucherRedeem.IncardVerifyVoucher()
            RefreshVoucherList()
            RefreshCouponList()
            ' Focus moves to the last row of each grid, where a newly added entry is expected.
            If GridView1.RowCount > 0 Then GridView1.MoveLast()
            If gvCoupon.RowCount > 0 Then gvCoupon.MoveLast()
            CalBalance()
            ' The box is cleared and refocused so the next voucher can be keyed or scanned at
            ' once.
            txtVoucher.Text = ""
            txtVoucher.Select()
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in the voucher box runs the same path as the Verify button.
    ''' </summary>
    Private Sub txtVoucher_KeyDown(sender As Object, e As KeyEventArgs) Handles txtVoucher.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnVerify.PerformClick()
        End Select
    End Sub
End Class
