' Refunds a bill that was paid by Razer e-wallet, and runs the refund form's option controls.
' DoRazerPayRefund asks the user to confirm. It then reads the single settlement row for the bill
' number in lblCSNo and checks the row's age, status and deposit. If those pass, it calls
' frmPayment's refund or reversal. On success it copies the e-wallet details into frmMain fields
' and starts frmMain's payment handler. Most abort paths call frmMain.UndoNewSales. The other
' handlers recolour radio buttons and switch tab pages, because the tab headers are hidden.
Imports SmartPOS.User
Imports SmartAccLibrary


Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when processing goes on to frmMain's payment handler, which includes the
    ''' deposited case. Returns False on every abort, failure or decline.
    ''' </summary>
    Private Function DoRazerPayRefund() As Boolean
        Dim bret As Boolean = False
        ' With rbRefund selected, the user is sent to the whole-bill option and False is returned
        ' without undoing the new sale.
        If rbRefund.Checked = True Then
            FuncLib.ShowWaitDialog("This Transaction Paid by e-wallet, Please refund using 'Refund Bill (Whole Bill)'", True, "")
            bret = False
            Return False
        End If
        ' bret is always True at this point, so only the confirmation answer decides the branch.
        bret = True
        If bret AndAlso FuncLib.ShowConfirmDialog("This Transaction Paid Via e-wallet, do you want Refund?") = Windows.Forms.DialogResult.Yes Then
            ' Joins the settlement rows to their payment through DocumentNo and keeps only
            ' RAZEREWALL payments for the quoted bill number.
            Dim dt As DataTable = FuncLib.OpenSql("Select a.TransactionNumber,a.Amount, a.ApprovalCode, a.AcPaymentCode, a.CardNo,a.CardName,a.PaymentVendorType, a.Status, b.DepositNo, b.DepositDate " _
                                                        & " From AcCSMPaymentSettle a join accsmpayment b on a.DocumentNo = b.DocumentNo " _
                                                        & "  where b.PaymentType = 'RAZEREWALL' and a.DocumentNo = " + FuncLib.stQuotedStr(lblCSNo.Text))
            If dt.Rows.Count = 0 Then
                FuncLib.ShowWaitDialog("Cannot Get e-wallet Transaction Number." + vbLf + " Refund Abort.", True, "")
                frmMain.UndoNewSales()
                Return False
            ElseIf dt.Rows.Count > 1 Then
                ' Unlike the other aborts, this one also clicks Cancel on the form.
                FuncLib.ShowWaitDialog("There are more than one e-wallet Transaction record." + vbLf + " Refund Abort.", True, "")
                frmMain.UndoNewSales()
                btnCancel.PerformClick()
                Return False
            Else
                ' For example, a deposit 35 days old with CardNo "TouchNGo" is rejected here,
                ' while another wallet of the same age passes both checks. Any wallet at 90 days
                ' or more is rejected by the next branch.
                If DateDiff(DateInterval.Day, Convert.ToDateTime(dt.Rows(0).Item("DepositDate").ToString()), Now.Date) >= 30 And dt.Rows(0).Item("CardNo").ToString() = "TouchNGo" Then
                    FuncLib.ShowWaitDialog("TouchNGO Transaction older than 30 days Cannot be Refund." + vbLf + " Refund Abort.", True, "")
                    frmMain.UndoNewSales()
                    Return False
                ElseIf DateDiff(DateInterval.Day, Convert.ToDateTime(dt.Rows(0).Item("DepositDate").ToString()), Now.Date) >= 90 Then
                    FuncLib.ShowWaitDialog("E-wallet Transaction older than 90 days Cannot be Refund." + vbLf + " Refund Abort.", True, "")
                    frmMain.UndoNewSales()
                    Return False
                End If

                Dim _status As String = dt.Rows(0).Item("Status").ToString()
                If _status = "MANUAL" Then
                    FuncLib.ShowWaitDialog("E-wallet transanction is manual inserted during transaction error. Transaction can not be refund.", True, "")
                    frmMain.UndoNewSales()
                    Return False
                End If

                ' A non-empty DepositNo skips the e-wallet refund. The normal payment screen opens
                ' for other payment options and True is returned, while EwalletRefund stays unset.
                If dt.Rows(0).Item("DepositNo").ToString <> "" Then
                    FuncLib.ShowWaitDialog("Sales that Completed with Deposited Ewallet Cannot be Refund, Please Process with other Payment Options.", True, "")
                    frmMain.btnPayment_Click(Nothing, Nothing)
                    Return True
                End If

                ' The transaction number and amount are stored on frmMain before the refund call
                ' is made.
                frmMain.TouchNGORefundTransactionNumber = dt.Rows(0).Item("TransactionNumber")
                frmMain.TouchNGORefundAmount = dt.Rows(0).Item("Amount")
                Dim EwalletProvider As String = dt.Rows(0).Item("AcPaymentCode")
                frmPayment.cboPaymentType.Text = EwalletProvider
                ' The payment amount is the negated settlement amount, so 25.5 becomes -25.5.
                frmPayment.txtPaymentAmount.Text = dt.Rows(0).Item("Amount") * -1
                ' Formatting with "F" gives two decimals under the current culture, so 25.5 is
                ' passed as "25.50".
                Dim refundAmt As Double = dt.Rows(0).Item("Amount")
                Dim IsSuccess As Boolean = False

                frmMain.EwalletCardNo = dt.Rows(0).Item("CardNo")
                ' A positive day count from DepositDate to today selects the refund call. Zero or
                ' a negative count selects the reversal.
                If DateDiff(DateInterval.Day, Convert.ToDateTime(dt.Rows(0).Item("DepositDate").ToString()), Now.Date) > 0 Then
                    IsSuccess = frmPayment.DoRazerPayRefund(dt.Rows(0).Item("ApprovalCode").Trim, refundAmt.ToString("F"), dt.Rows(0).Item("DepositDate").ToString()) 'inherit frmpayment processing function
                Else
                    IsSuccess = frmPayment.DoRazerPayReversal(lblCSNo.Text, dt.Rows(0).Item("CardName").Trim, dt.Rows(0).Item("ApprovalCode").Trim, dt.Rows(0).Item("PaymentVendorType").Trim, refundAmt.ToString("F"), dt.Rows(0).Item("DepositDate").ToString)
                End If


                ' On failure, the sale is undone and the payment handler is never reached.
                If IsSuccess = True Then
                    ' These flags are set before the payment handler is called, so they are already in place when
                    ' the payment handler runs.
                    frmMain.EwalletRefund = True
                    frmMain.EwalletApprovalCode = dt.Rows(0).Item("ApprovalCode")
                    frmMain.EwalletType = EwalletProvider
                    frmMain.EwalletCardNo = dt.Rows(0).Item("CardNo")
                    frmMain.EwalletRefundAmount = dt.Rows(0).Item("Amount") * -1
                    frmMain.btnPayment_Click(Nothing, Nothing)
                Else
                    frmMain.UndoNewSales()
                    Return False
                End If

                Return True
            End If
        Else
            ' Declining the confirmation clears the refund flag, undoes the new sale and disposes
            ' this form.
            frmMain.bRefund = False
            frmMain.UndoNewSales()
            Dispose()
            Return False
        End If
    End Function
    ''' <summary>
    ''' The checked radio button turns white and an unchecked one returns to grey-blue. rbRefund
    ''' below works the same way.
    ''' </summary>
    Private Sub rbVoid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbVoid.CheckedChanged
        If rbVoid.Checked Then
            rbVoid.ForeColor = Color.FromName("White")
        Else
            rbVoid.ForeColor = Color.FromArgb(144, 156, 182)
        End If
    End Sub

    Private Sub rbRefund_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRefund.CheckedChanged
        If rbRefund.Checked Then
            rbRefund.ForeColor = Color.FromName("White")
        Else
            rbRefund.ForeColor = Color.FromArgb(144, 156, 182)
        End If
    End Sub

    Private Sub Panel4_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel4.Paint

    End Sub

    ''' <summary>
    ''' Handles both radio buttons. Both are first reset to light grey, then the checked one turns
    ''' black and tab page 0 or 1 is selected.
    ''' </summary>
    Private Sub rdRefundQuantity_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdRefundQuantity.CheckedChanged, rdInputQuantity.CheckedChanged
        ResetRBFontColor()
        If rdRefundQuantity.Checked Then
            XtraTabControl1.SelectedTabPageIndex = 0
            rdRefundQuantity.ForeColor = Color.Black
        ElseIf rdInputQuantity.Checked Then
            XtraTabControl1.SelectedTabPageIndex = 1
            rdInputQuantity.ForeColor = Color.Black
        End If
    End Sub

    Private Sub ResetRBFontColor()
        rdRefundQuantity.ForeColor = Color.FromArgb(188, 195, 213)
        rdInputQuantity.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub

    Private Sub frmRefund_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The tab header is hidden, so the pages are switched by the quantity radio buttons rather
        ' than by header clicks.
        XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
    End Sub

    Private Sub PanelControl1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelControl1.Paint

    End Sub
End Class
