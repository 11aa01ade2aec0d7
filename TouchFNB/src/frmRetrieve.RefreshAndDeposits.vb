' Lists held sales, deposits, quotations, voids and refunds, and runs actions on the bill that is
' selected. RefreshRecords fills LookUpDataSet.OpenSales from the login database or from another
' terminal's database, adds each row's direct-payment-link status, filters the rows and puts focus
' back on the bill that was selected before. BSOpenSales_PositionChanged then loads that bill's
' lines into dgSearch and sets the payment-link button's text. Most buttons read
' BSOpenSales.Current, the row GridMainView1 shows as focused, and act on its DocumentNo. Deposit
' refunds go through payment-specific helpers, which store refund details in shared containers or
' frmMain fields before btnPayment_Click runs.
Partial Public Class frmRetrieve
    Inherits System.Windows.Forms.Form

    Private Sub BSOpenSales_PositionChanged(sender As Object, e As EventArgs) Handles BSOpenSales.PositionChanged
        ' Mono raises this while the form's data set ends its initialisation with rows already in
        ' the list and no row current yet, so a current row is asked for, not just rows.
        If BSOpenSales.Position >= 0 Then
            Dim _TmpDs As New DataSet
            Dim _TmpDr As DataRow
            Dim _TmpBMBase As BindingManagerBase
            Dim _TmpSQL As String

            _TmpDr = CType(BSOpenSales.Current, DataRowView).Row
            ' The current row's DocumentNo is quoted through stQuotedStr. The columns are renamed
            ' No, Description and Qty so dgSearch shows those headers, and the lines come back in
            ' PositionNo order.
            _TmpSQL = "Select PositionNo as No,Notes as Description,UomQty as Qty from Accsd where DocumentNo = " + stQuotedStr(_TmpDr("DocumentNo").ToString) + " order by PositionNo"
            ' The detail lines always come from the login database, even when the list above was
            ' filled from another terminal's connection.
            Dim _TmpDa As New SqlClient.SqlDataAdapter(_TmpSQL, frmLogin.ConnectionString)
            _TmpDs.Clear()
            _TmpDa.Fill(_TmpDs, "DetailItem")
            _TmpDa.Dispose()
            dgSearch.DataSource = _TmpDs.Tables("DetailItem")
            _TmpBMBase = Me.BindingContext.Item(_TmpDs.Tables("DetailItem"))

            ' This status column is the one that the direct-payment-link helper in RefreshRecords
            ' fills. Only the exact value "Paid" gives "Update Payment". An empty status or any
            ' other status gives "DirectPay Link".
            Dim _TmpPaymentLink As String = _TmpDr(DPL_STATUS_COL_NAME).ToString()
            Select Case _TmpPaymentLink
                Case "Paid"
                    btnRazerDirectPayLink.Text = "Update Payment"
                Case Else
                    btnRazerDirectPayLink.Text = "DirectPay Link"
            End Select
        End If

    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        ' After the refill, the position handler is called directly. The refill can leave the
        ' index unchanged while a different row now sits at that index. The direct call keeps the
        ' detail grid and the button text in step with the new current row even when
        ' PositionChanged does not fire.
        RefreshRecords()
        BSOpenSales_PositionChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Reloads the list while keeping the user's place. The selected DocumentNo is remembered
    ''' first, the table is refilled for the chosen record type, link statuses are merged in, the
    ''' filter is applied again, and the remembered bill gets focus again.
    ''' </summary>
    Sub RefreshRecords()
        Dim _DocNo As String = ""
        ' The DocumentNo has to be read before the Fill calls replace the rows. With an empty list
        ' it stays "", so the focus loop below matches nothing. Any filter is cleared here and set
        ' again further down from the record type.
        If BSOpenSales.Count > 0 Then
            Dim _DataRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row
            _DocNo = _DataRow("DocumentNo").ToString
            BSOpenSales.RemoveFilter()
        End If

        ' A terminal equal to this machine's own terminal, or a blank one, reads the login
        ' database. Any other choice reads TerminalConnectionStr.
        If cboTerminal.Text = DefaultSetting.sTerminal Or cboTerminal.Text = String.Empty Then
            OpenSalesTableAdapter.Connection.ConnectionString = frmLogin.ConnectionString
        Else
            OpenSalesTableAdapter.Connection.ConnectionString = TerminalConnectionStr
        End If
        ' Record type index 1 loads voided bills and index 2 loads refunds. Index 0, index 3 or
        ' any other index lets the radio buttons choose hold sales, deposits or quotations. If no
        ' radio button is checked, the table is not refilled and keeps its old rows.
        If Me.cboRecordType.SelectedIndex = 1 Then
            Me.OpenSalesTableAdapter.FillByVoid(Me.LookUpDataSet.OpenSales)
        ElseIf Me.cboRecordType.SelectedIndex = 2 Then
            Me.OpenSalesTableAdapter.FillByRefund(Me.LookUpDataSet.OpenSales)
        Else
            If rbHoldSales.Checked = True Then
                Me.OpenSalesTableAdapter.Fill(Me.LookUpDataSet.OpenSales)
            ElseIf rbDeposit.Checked = True Then
                OpenSalesTableAdapter.FillByDeposit(Me.LookUpDataSet.OpenSales)
            ElseIf rbQuotation.Checked = True Then
                OpenSalesTableAdapter.FillByQuotation(Me.LookUpDataSet.OpenSales)
            End If
        End If

        Try
            ' The payment-link status is added to every OpenSales row from _GalsaroDPLRecords. If
            ' this throws, the error is reported through CatchError with code 99998 and the
            ' refresh still goes on to filter and refocus.
            Dim helper = New frmRetrieve_DirectPaymentLinkHelper()
            helper.AddDirectPaymentLinkResult(Me.LookUpDataSet.OpenSales, _GalsaroDPLRecords)
        Catch ex As Exception
            CatchError(99998, "PaymentLink record failed to fetch", ex.ToString)
        End Try

        ' Index 3 narrows the rows that the radio choice loaded to those whose link status is
        ' 'Paid'. For example, Hold Sales with index 3 shows only hold bills whose payment link is
        ' paid.
        If cboRecordType.SelectedIndex = 3 Then
            BSOpenSales.Filter = $"{DPL_STATUS_COL_NAME} = 'Paid'"
        Else
            BSOpenSales.RemoveFilter()
        End If

        If Me.LookUpDataSet.OpenSales.Rows.Count > 0 Then
            ' The first grid row whose DocumentNo equals the remembered one takes focus. If no row
            ' matches, the focus stays wherever the grid put it after the refill.
            For i As Integer = 0 To GridMainView1.RowCount - 1
                If GridMainView1.GetRowCellValue(i, "DocumentNo").ToString = _DocNo Then
                    GridMainView1.FocusedRowHandle = i
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub TimerAuto_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAuto.Tick
        ' The timer uses the same path as the button, so an automatic refresh also reloads the
        ' detail lines. btnVoidDeposit_Click stops this timer while its dialog is open.
        btnRefresh_Click(Nothing, Nothing)
    End Sub

    Private Sub frmRetrieve_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The search-by choice is saved to user settings each time the form closes.
        My.Settings.RetrieveSearch = cboSearchBy.SelectedIndex
        My.Settings.Save()
    End Sub

    Private Sub btnRefund_Click(sender As Object, e As EventArgs) Handles btnRefund.Click
        ' These forwarders pass Nothing for both sender and e, so the frmMain handlers they call
        ' must not rely on either argument.
        frmMain.btnReprint_Click(Nothing, Nothing)
    End Sub

    Private Sub btnCashInOut_Click(sender As Object, e As EventArgs) Handles btnCashInOut.Click
        frmMain.btnCashInOut_Click(Nothing, Nothing)
    End Sub

    Private Sub btnWaitList_Click(sender As Object, e As EventArgs) Handles btnWaitList.Click
        frmMain.btnWaitList_Click(Nothing, Nothing)
    End Sub

    Private Sub btnReservation_Click(sender As Object, e As EventArgs) Handles btnReservation.Click
        frmMain.btnReservation_Click(Nothing, Nothing)
    End Sub

    Private Sub btnUserLock_Click(sender As Object, e As EventArgs) Handles btnUserLock.Click
        frmMain.btnUserLock_Click(Nothing, Nothing)
    End Sub

    Private Sub btnViewBill_Click(sender As Object, e As EventArgs) Handles btnViewBill.Click
        ' The connection is chosen by whether TerminalConnectionStr is empty, not by cboTerminal.
        ' The bill viewer's master (AcCSM) and detail (AcCSD) tables are filled for the same
        ' DocumentNo before the viewer opens modally.
        If GridMainView1.RowCount > 0 Then
            Dim _DataRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row

            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                frmBillViewer.TAAcCSM.Connection.ConnectionString = TerminalConnectionStr
                frmBillViewer.TAAcCSD.Connection.ConnectionString = TerminalConnectionStr
            Else
                frmBillViewer.TAAcCSM.Connection.ConnectionString = frmLogin.ConnectionString
                frmBillViewer.TAAcCSD.Connection.ConnectionString = frmLogin.ConnectionString
            End If

            frmBillViewer.TAAcCSM.Fill(frmBillViewer.FNBDataSet.AcCSM, _DataRow("DocumentNO").ToString)
            frmBillViewer.TAAcCSD.Fill(frmBillViewer.FNBDataSet.AcCSD, _DataRow("DocumentNO").ToString)
            frmBillViewer.ShowDialog()
        Else

        End If
    End Sub

    Private Sub btnResendKitchen_Click(sender As Object, e As EventArgs) Handles btnResendKitchen.Click
        ' The chosen bill's kitchen slips go again to the printer picked on frmResendKitchen.
        If GridMainView1.RowCount > 0 Then
            ' The Using block disposes the resend form once its dialog closes.
            Using frm As New frmResendKitchen
                frm.lblBillNo.Text = CType(BSOpenSales.Current, DataRowView).Row("DocumentNO").ToString
                frm.ShowDialog()
            End Using
        End If
    End Sub

    Private Sub btnReprintOrderList_Click(sender As Object, e As EventArgs) Handles btnReprintOrderList.Click
        ' Needs access right 10070 and only works when hold printing is turned on (iHoldPrint >
        ' 0).
        If CheckUserAccess("10070") = False Then Exit Sub
        If DefaultSetting.iHoldPrint > 0 Then
            If GridMainView1.RowCount > 0 Then
                Dim _dr As DataRow = CType(BSOpenSales.Current, DataRowView).Row
                ' Answering Yes sets every line of the bill back to IsPrint='N' before the kitchen
                ' report runs. Answering No leaves the flags as they are.
                If ShowConfirmDialog("Reprint All Items?" & Environment.NewLine & "Yes - All Items" & Environment.NewLine & "No - Latest Add On Items") = Windows.Forms.DialogResult.Yes Then
                    ExecSQL("Update AcCSD Set IsPrint='N' Where DocumentNo=" + stQuotedStr(_dr("DocumentNO").ToString))
                End If
                GenerateReport("Exec pfRpPosKitchen" + stQuotedStr(_dr("DocumentNO").ToString) + " , 0", "HoldKitchen", "HoldKitchen.mrt", 2, "")
                ' After printing, every line of the bill is marked IsPrint='Y'. The next reprint
                ' that answers No therefore starts from this state.
                ExecSQL("Update AcCSD Set IsPrint='Y' Where DocumentNo=" + stQuotedStr(_dr("DocumentNO").ToString))
            End If
        End If
    End Sub

    Private Sub btnVoidDeposit_Click(sender As Object, e As EventArgs) Handles btnVoidDeposit.Click
        ' Voiding a deposit needs access right 10223, a bill that is not already voided,
        ' permission for another terminal's bill, and a non-zero Deposit.
        If GridMainView1.RowCount > 0 Then
            If CheckUserAccess("10223") = False Then Exit Sub
            If CheckIsVoidDeposit() Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True, "")
                Exit Sub
            End If
            Dim _DataRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row

            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                ' A bill from another terminal can only be voided here if
                ' bIsAllowRetrieveTerminalHoldBill allows it. Otherwise the user is sent to the
                ' terminal the bill belongs to.
                If Not bIsAllowRetrieveTerminalHoldBill(_DataRow("DocumentNo").ToString) Then
                    ShowWaitDialog("Please try at terminal " & _DataRow("Terminal").ToString & ". This Record might with Direct Payment Link/Delivery Service.", True, "")
                    Exit Sub
                End If
            End If

            ' A Deposit of 0 means the bill is not a deposit transaction, so the process stops.
            If CDbl(_DataRow("Deposit")) <> 0 Then
                ' The auto-refresh is paused so the rows and the current row cannot be replaced
                ' while the forfeit dialog is open. It restarts whether or not the user confirms.
                TimerAuto.Stop()
                Dim frm As New frmVoidDeposit
                frm.lblVoidDeposit.Text = "Are You Sure to Forfeit the Deposit ?"
                frm.lblVoidDeposit2.Text = _DataRow("Documentno").ToString
                frm.txtRemark.Text = _DataRow("Remark").ToString
                If frm.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                        ' Saves the edited remark and sets IsDepositVoid='Y', IsSync='N' and
                        ' Status='C'. DepositVoidDate becomes today's date with the time removed,
                        ' by converting through style 101 text and back. The same statement goes
                        ' to whichever database the bill was read from.
                        ExecSQL(TerminalConnectionStr, "Update Accsm Set Remark = " + stQuotedStr(frm.txtRemark.Text) + " ,IsDepositVoid = 'Y', DepositVoidDate=convert(datetime, convert(varchar(10), getdate() , 101)) , IsSync ='N', Status ='C' Where Documentno = " + stQuotedStr(_DataRow("Documentno").ToString))
                    Else
                        ExecSQL("Update Accsm Set Remark = " + stQuotedStr(frm.txtRemark.Text) + " ,IsDepositVoid = 'Y', DepositVoidDate=convert(datetime, convert(varchar(10), getdate() , 101)) , IsSync ='N', Status ='C' Where Documentno = " + stQuotedStr(_DataRow("Documentno").ToString))
                    End If
                    ' The list is refreshed so the voided flag is shown and CheckIsVoidDeposit
                    ' stops any second void.
                    btnRefresh_Click(Nothing, Nothing)
                End If
                TimerAuto.Start()
            Else
                ShowWaitDialog("This is not a Deposit Transaction. Process Abort.", True, "")
            End If
        Else

        End If
    End Sub

    Private Sub btnRefundDeposit_Click(sender As Object, e As EventArgs) Handles btnRefundDeposit.Click
        ' Refunding a deposit needs access right 10224 and a bill that is not voided. It only
        ' works on this terminal's own database, so any non-empty TerminalConnectionStr stops it.
        If GridMainView1.RowCount > 0 Then
            If CheckUserAccess("10224") = False Then Exit Sub
            If CheckIsVoidDeposit() Then
                ShowWaitDialog("This Deposit Transaction Already Voided. Process Abort.", True, "")
                Exit Sub
            End If
            If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                ShowWaitDialog("Process Abort! Please try at terminal " & GridMainView1.GetFocusedRowCellValue("Terminal").ToString, True, "")
                Exit Sub
            End If

            Dim _DataRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row

            If CDbl(_DataRow("Deposit")) <> 0 Then
                If ShowConfirmDialog("Are You Sure to Refund the Deposit for - " + _DataRow("Documentno").ToString + " ?") = Windows.Forms.DialogResult.Yes Then
                    ' The flag is set for the whole refund flow, including any btnPayment_Click
                    ' call below, and cleared afterwards.
                    frmMain.bIsRefundDeposit = True
                    ' The bill's payment type picks the path. A 'RAZEREWALL' payment goes to
                    ' DoRazerPayRefund, a 'PAYSYS' payment goes to DoPaySysPaymentRefund, and
                    ' anything else opens the normal payment screen.
                    If OpenSql("Select AcPaymentCode From Accsmpayment where documentNo = " + stQuotedStr(_DataRow("Documentno").ToString) + " and PaymentType = 'RAZEREWALL'").Rows.Count > 0 Then
                        ' A DocumentTime earlier than midnight today falls back to the normal
                        ' payment screen. For example, 23:59 yesterday is blocked, while any time
                        ' today goes through. DocumentTime is parsed from its text with the
                        ' current culture.
                        If DateTime.Parse(CStr(_DataRow("DocumentTime"))) < Today.Date Then
                            ShowWaitDialog("This payment type not allowed to refund, Please do proceed refund using another Payment options.", True, "")
                            btnPayment_Click(Nothing, Nothing)
                        Else
                            ' The helper's result is not checked. Every confirmed path goes on to
                            ' clear the flag and dispose this form.
                            Dim isTerminateProcess = DoRazerPayRefund(_DataRow("DocumentNo").ToString)
                        End If
                    ElseIf OpenSql("Select AcPaymentCode From Accsmpayment where documentNo = " + stQuotedStr(_DataRow("Documentno").ToString) + " and PaymentType = 'PAYSYS'").Rows.Count > 0 Then
                        If DateTime.Parse(CStr(_DataRow("DocumentTime"))) < Today.Date Then
                            ShowWaitDialog("This payment type not allowed to refund, Please do proceed refund using another Payment options.", True, "")
                            btnPayment_Click(Nothing, Nothing)
                        Else
                            Dim isTerminateProcess = DoPaySysPaymentRefund(_DataRow("DocumentNo").ToString)
                        End If
                    Else
                        btnPayment_Click(Nothing, Nothing)
                    End If
                    frmMain.bIsRefundDeposit = False
                    ' The form is disposed after any confirmed refund, whichever path was taken.
                    MyBase.Dispose()
                End If
            Else
                ShowWaitDialog("This is not a Deposit Transaction. Process Abort.", True, "")
            End If
        Else

        End If
    End Sub


    ''' <summary>
    ''' A card-terminal refund goes ahead only under these conditions. There must be exactly one
    ''' 'PaySysECR' settle row with a non-empty TraceNo and a TransactionDate on today's calendar
    ''' day. There must also be exactly one 'PAYSYS' payment row with a DepositNo, and the user must
    ''' agree. Every other case opens the normal payment screen. The function returns True on every
    ''' path.
    ''' </summary>
    Private Function DoPaySysPaymentRefund(ByVal DocNo As String) As Boolean
        'Paysys Refund  Part 
        Dim _TmpDocumentNo As String = DocNo
        Dim _TmpTable As DataTable
        _TmpTable = OpenSql("Select AcPaymentCode,TransactionNumber,Amount,TraceNo,TransactionDate ,CardType, ApplName From AcCSMPaymentSettle where PaymentVendor = 'PaySysECR' and DocumentNo = " + stQuotedStr(_TmpDocumentNo))
        ' DateDiff by day counts calendar-day boundaries. A settlement at 23:59 yesterday checked
        ' at 00:01 today gives 1, so it falls back to the normal payment screen.
        If _TmpTable.Rows.Count = 1 AndAlso (DateDiff(DateInterval.Day, CDate(_TmpTable.Rows(0)("TransactionDate")), Date.Now) = 0) AndAlso _TmpTable.Rows(0)("TraceNo").ToString <> "" Then
            Dim _TmpTable2 = OpenSql("Select * from AccsmPayment where PaymentType = 'PAYSYS' and  DocumentNo = " + stQuotedStr(_TmpDocumentNo))
            If _TmpTable2.Rows.Count = 1 AndAlso _TmpTable2.Rows(0)("DepositNo").ToString <> "" Then
                If ShowConfirmDialog("This Transaction Paid by PaySys payment type, do you want Refund as PaySys payment type?") = DialogResult.Yes Then
                    Dim _ctn As PaysysRefundContainer = PaysysRefundContainer.GetInstance()
                    _ctn.IsPaySysPaymentRefund = True
                    ' The settled amount is negated, so a settlement of 50.00 is stored as a
                    ' refund amount of -50.00.
                    _ctn.PaySysRefundAmount = CDec(_TmpTable.Rows(0)("Amount") * -1)
                    _ctn.PaysysTraceNo = _TmpTable.Rows(0)("TraceNo").ToString
                    _ctn.PaySysPaymentCode = _TmpTable.Rows(0)("AcPaymentCode").ToString
                    _ctn.PaysysVoidHostNo = _TmpTable.Rows(0)("ApplName").ToString
                    PaySysContainer.GetInstance.PaySysPaymentResult_CardType = _TmpTable.Rows(0)("CardType").ToString()
                    PaySysContainer.GetInstance.TargetRefundDocumentNo = _TmpDocumentNo
                    Dim _paysyslogcontainer As PaySysLoggerInfoContainer = PaySysLoggerInfoContainer.GetInstance
                    ' The logger's DocumentNo comes from frmMain's current AcCSM row. The bill
                    ' being refunded is held separately in TargetRefundDocumentNo.
                    Dim _dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                    Dim _documentNo As String = _dr("DocumentNo").ToString
                    _paysyslogcontainer.DocumentNo = _documentNo
                    _paysyslogcontainer.CashierName = frmLogin.sCashier
                    _paysyslogcontainer.TerminalID = DefaultSetting.sTerminal
                    ' Both shared containers are reset in Finally. Their refund details therefore
                    ' cannot carry over into a later payment, even when the payment screen throws.
                    Try
                        btnPayment_Click(Nothing, Nothing)
                    Finally
                        PaySysContainer.GetInstance().Reset()
                        PaySysLoggerInfoContainer.Reset()
                    End Try
                Else
                    btnPayment_Click(Nothing, Nothing)
                End If
            Else
                btnPayment_Click(Nothing, Nothing)
            End If
        Else
            btnPayment_Click(Nothing, Nothing)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Refuses the e-wallet refund in these cases: there is not exactly one joined
    ''' settle-and-payment row, the transaction is too old, or its Status is MANUAL. Otherwise it
    ''' stores the refund data in frmMain, prefills frmPayment and sends a refund or a reversal. On
    ''' success it opens the payment screen. On failure, or when the user declines, it undoes the
    ''' new sale.
    ''' </summary>
    Private Function DoRazerPayRefund(ByVal DocNo As String) As Boolean
        'Razer Refund
        If ShowConfirmDialog("This Transaction Paid Via e-wallet, do you want Refund?") = Windows.Forms.DialogResult.Yes Then
            Dim DtRazer As DataTable = OpenSql("Select a.TransactionNumber,a.Amount, a.ApprovalCode, a.AcPaymentCode, a.CardNo,a.CardName,a.PaymentVendorType, a.Status, b.DepositNo, b.DepositDate  From AcCSMPaymentSettle a join accsmpayment b on a.DocumentNo = b.DocumentNo   where b.PaymentType = 'RAZEREWALL' and a.DocumentNo = " + stQuotedStr(DocNo))
            If DtRazer.Rows.Count = 0 Then
                ShowWaitDialog("Cannot Get e-wallet Transaction Number." + vbLf + " Refund Abort.", True, "")
                Return False
            ElseIf DtRazer.Rows.Count > 1 Then
                ShowWaitDialog("There are more than one e-wallet Transaction record." + vbLf + " Refund Abort.", True, "")
                Return False
            Else
                ' For the wallet whose CardNo matches the literal tested here, the limit is 30
                ' days from DepositDate. Every other wallet is refused at 90 days. For example, a
                ' deposit from 45 days ago passes for other wallets but is refused for that one.
                If DateDiff(DateInterval.Day, Convert.ToDateTime(DtRazer.Rows(0)("DepositDate").ToString()), Now.Date) >= 30 And DtRazer.Rows(0)("CardNo").ToString = "TouchNGo" Then
                    ShowWaitDialog("TouchNGO Transaction older than 30 days Cannot be Refund." + vbLf + " Refund Abort.", True, "")
                    Return False
                ElseIf DateDiff(DateInterval.Day, Convert.ToDateTime(DtRazer.Rows(0)("DepositDate").ToString()), Now.Date) >= 90 Then
                    ShowWaitDialog("E-wallet Transaction older than 90 days Cannot be Refund." + vbLf + " Refund Abort.", True, "")
                    Return False
                Else
                    Dim status = DtRazer.Rows(0)("Status").ToString()
                    ' Rows entered by hand during a transaction error are refused before any
                    ' request is sent.
                    If status = "MANUAL" Then
                        'we dont sent request for manual txn.
                        ShowWaitDialog("E-wallet transanction is manual inserted during transaction error. Transaction can not be refund.", True, "")
                        Return False
                    End If
                    frmMain.TouchNGORefundTransactionNumber = DtRazer.Rows(0)("TransactionNumber")
                    frmMain.TouchNGORefundAmount = DtRazer.Rows(0)("Amount")
                    Dim _TmpRazerPayCode As String = DtRazer.Rows(0)("AcPaymentCode")
                    ' The payment screen is preset with the wallet's payment code and the negated
                    ' amount. For example, 12.50 appears as -12.5.
                    frmPayment.cboPaymentType.Text = _TmpRazerPayCode
                    frmPayment.txtPaymentAmount.Text = DtRazer.Rows(0)("Amount") * -1
                    Dim _TmpAmount As Double = DtRazer.Rows(0)("Amount")
                    Dim IsPaymentSuccess As Boolean = False

                    frmMain.EwalletCardNo = DtRazer.Rows(0)("CardNo")

                    ' A deposit made today (0 days) is reversed. One from any earlier day is
                    ' refunded. The amount is sent with "F" formatting, so 12.5 becomes "12.50".
                    If DateDiff(DateInterval.Day, Convert.ToDateTime(DtRazer.Rows(0)("DepositDate").ToString()), Now.Date) > 0 Then
                        IsPaymentSuccess = frmPayment.DoRazerPayRefund(DtRazer.Rows(0)("ApprovalCode").Trim(), _TmpAmount.ToString("F"), DtRazer.Rows(0)("DepositDate").ToString())
                    Else
                        IsPaymentSuccess = frmPayment.DoRazerPayReversal(DocNo, DtRazer.Rows(0)("CardName").Trim(), DtRazer.Rows(0)("ApprovalCode").Trim(), DtRazer.Rows(0)("PaymentVendorType").Trim(), _TmpAmount.ToString("F"), DtRazer.Rows(0)("DepositDate").ToString())
                    End If

                    ' The frmMain e-wallet fields are set only after the provider call succeeds.
                    ' The payment screen then records the refund from them.
                    If IsPaymentSuccess Then
                        frmMain.EwalletRefund = True
                        frmMain.EwalletApprovalCode = DtRazer.Rows(0)("ApprovalCode")
                        frmMain.EwalletType = _TmpRazerPayCode
                        frmMain.EwalletCardNo = DtRazer.Rows(0)("CardNo")
                        frmMain.EwalletRefundAmount = DtRazer.Rows(0)("Amount") * -1
                        btnPayment_Click(Nothing, Nothing)
                    Else
                        frmMain.UndoNewSales()
                        Return False
                    End If
                    Return True
                End If
            End If
        Else
            ' When the user declines, the refund state in frmMain is cleared, the new sale is
            ' undone and this form is disposed.
            frmMain.bRefund = False
            frmMain.UndoNewSales()
            MyBase.Dispose()
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns True only when OpenSales has rows and the current row's IsDepositVoid is "Y". An
    ''' empty table gives False.
    ''' </summary>
    Private Function CheckIsVoidDeposit() As Boolean
        Dim _Value As Boolean
        If LookUpDataSet.OpenSales.Count > 0 Then
            Dim _DataRow As DataRow = CType(BSOpenSales.Current, DataRowView).Row
            If _DataRow("IsDepositVoid").ToString = "Y" Then
                _Value = True
            Else
                _Value = False
            End If
        Else
            _Value = False
        End If
        Return _Value
    End Function

    Private Sub chkShowVoid_CheckStateChanged(sender As Object, e As EventArgs)
        ' Both check handlers go through btnRefresh so they use the same reload and refocus path.
        btnRefresh.PerformClick()
    End Sub

    Private Sub chkShowDPLPaid_CheckedChanged(sender As Object, e As EventArgs)
        btnRefresh.PerformClick()
    End Sub

    Private Sub dgOpenSales1_DoubleClick(sender As Object, e As EventArgs) Handles dgOpenSales1.DoubleClick
        ' Double-clicking a bill opens it in sales, passing the button itself as sender.
        btnGoToSales_Click(btnGoToSales, Nothing)
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' The layout is saved in AcFormSetting under the key made from the form name plus
            ' ".GridMainView1".
            SaveGridSetting(GridMainView1, Me.FNBDataSet.AcFormSetting, Me.Name + ".GridMainView1")
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Only the saved row for the same key is deleted. The grid in memory keeps its current
            ' layout, so the default only shows after logging in again.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " + stQuotedStr(Me.Name + ".GridMainView1"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            GridMainView1.RefreshData()
        End If
    End Sub

    Private Sub cboSearchBy_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cboSearchBy.KeyPress
        ' Every keypress is swallowed, so the search-by option can only be chosen from the list.
        e.Handled = True
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        ' Previewing needs access right 10073. If the bill's master and detail amounts do not
        ' tally, the user is sent to sales to hold it again. Otherwise quotations use
        ' HoldSalesQuo.mrt and other bills use HoldSales.mrt, printed from the bill's own terminal
        ' database when one is selected.
        If CheckUserAccess("10073") = False Then Exit Sub

        If GridMainView1.RowCount > 0 Then
            If CheckMasterDetailTally(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString) = False Then
                ShowWaitDialog("Master Detail Amount Not Tally." & vbCrLf & "Please Rehold the Sales.", True, "")
                btnGoToSales.PerformClick()
            Else
                If GridMainView1.GetFocusedRowCellValue("IsQuotation").ToString = "Y" Then
                    If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                        GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales " + stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString), "HoldSales", "HoldSalesQuo.mrt", 0, "")
                    Else
                        GenerateReport("Exec pfRpPosCashSales " + stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString), "HoldSales", "HoldSalesQuo.mrt", 0, "")
                    End If
                Else
                    If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
                        GenerateTerminalReport(TerminalConnectionStr, "Exec pfRpPosCashSales " + stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString), "HoldSales", "HoldSales.mrt", 0, "")
                    Else
                        GenerateReport("Exec pfRpPosCashSales " + stQuotedStr(GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString), "HoldSales", "HoldSales.mrt", 0, "")
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnRazerDirectPayLink_Click(sender As Object, e As EventArgs) Handles btnRazerDirectPayLink.Click
        If GridMainView1.RowCount < 1 Then Exit Sub

        ' Only the existence of a settings row for this counter and terminal is checked here. The
        ' link form is given nothing but the DocumentNo.
        Dim _Tmpdt = OpenSql("SELECT TOP 1 MerchantID " +
            " ,MerchantKey " +
           " ,ServiceUrlProduction" +
           ",IsPaymentLinkNeverExpired" +
           ",PaymentLinkExpiredInDays" +
           ",AcPaymentCode" +
           " ,IsActive FROM [dbo].[AcRazerInvoiceStore] Where AcLocationID = " & stQuotedStr(DefaultSetting.sDefaultCounter) & " and AcTerminalID = " & stQuotedStr(DefaultSetting.sTerminal) & "")

        If _Tmpdt.Rows.Count = 0 Then
            ShowWaitDialog("Payment Link Settings not Found for Terminal. Please Setup and Try again.", True, "")
            Exit Sub
        End If

        ' Payment links can only be made for bills on this terminal's own database.
        If Not String.IsNullOrEmpty(TerminalConnectionStr) Then
            ShowWaitDialog("Process Abort! Please try at terminal " & GridMainView1.GetFocusedRowCellValue("Terminal").ToString, True, "")
            Exit Sub
        End If
        Dim _DocumentNo As String = GridMainView1.GetFocusedRowCellValue("DocumentNo").ToString
        Dim frmDirect As New frmRazerDirectPaymentLink(_DocumentNo)
        frmDirect.ShowDialog()
        ' The list is refreshed after the link dialog so the status column and the button text
        ' show any change.
        btnRefresh_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons. CheckedChanged fires for both the button being
    ''' unchecked and the one being checked, so a switch can trigger two refreshes. All three are
    ''' greyed first, then the checked one is made black.
    ''' </summary>
    Private Sub rbHoldSales_CheckedChanged(sender As Object, e As EventArgs) Handles rbQuotation.CheckedChanged, rbDeposit.CheckedChanged, rbHoldSales.CheckedChanged
        rbHoldSales.ForeColor = Color.FromArgb(188, 195, 213)
        rbDeposit.ForeColor = Color.FromArgb(188, 195, 213)
        rbQuotation.ForeColor = Color.FromArgb(188, 195, 213)
        btnPrint.Enabled = True

        If rbHoldSales.Checked = True Then
            rbHoldSales.ForeColor = Color.Black
        ElseIf rbDeposit.Checked = True Then
            rbDeposit.ForeColor = Color.Black
        ElseIf rbQuotation.Checked = True Then
            rbQuotation.ForeColor = Color.Black
            ' Printing is turned off while quotations are listed.
            btnPrint.Enabled = False
        End If
        btnRefresh.PerformClick()
    End Sub

    Private Sub btnOpen_Click(sender As Object, e As EventArgs) Handles btnOpen.Click
        ' The close button is shown only while the side panel is open.
        pnlRight.Visible = True
        btnCloseSide.Visible = True
    End Sub

    Private Sub btnCloseSide_Click(sender As Object, e As EventArgs) Handles btnCloseSide.Click
        pnlRight.Visible = False
        btnCloseSide.Visible = False
    End Sub

    Private Sub cboRecordType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecordType.SelectedIndexChanged
        ' The record type is mapped to its fill query in RefreshRecords.
        btnRefresh.PerformClick()
    End Sub
End Class
