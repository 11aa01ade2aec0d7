' Settles a staff-meal bill on the payment form and prints its receipt. Payment copies the form's
' amounts onto the current header row of frmMain.BSAccsm and works out the net amount, points and
' cent balance. It then commits the row, takes an "STF" document number, finds the staff member by
' the entered password and saves. After that it stamps the payment lines with the new number,
' marks kitchen flags and records voucher use both locally and on the down server.
' GenStaffReceipt, GenReceipt and GenCreditSalesReceipt share one fill, load, render and print
' sequence on the form's Report object and clear the shared bReprint flag.
Imports System.Data.SqlClient
Imports Stimulsoft.Report
Imports System.Text
Imports TouchFNB.SmartIncardManager

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region
    ''' <summary>
    ''' Returns True and fills OUT_inCardMemberInfo only when a member is found whose EReceipt value
    ''' is 1. On every False return the out parameter is left as the caller passed it, so callers
    ''' must test the result before reading it.
    ''' </summary>
    Private Function CheckInCardMemberOptInEReceipt(ByVal IncardNo As String, ByRef OUT_inCardMemberInfo As INCardMemberList) As Boolean
        Dim tmpIncardNo As String = IncardNo

        ' A blank or whitespace card number falls back to the InCardNo of the bill currently
        ' selected on frmMain. If that is also blank, the method returns False without doing any
        ' lookup.
        If String.IsNullOrWhiteSpace(IncardNo) Then
            Dim m = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
            tmpIncardNo = m("InCardNo").ToString
        End If

        If String.IsNullOrWhiteSpace(tmpIncardNo) Then Return False

        Dim ec As New frmPayment_eReceiptMailController()
        Dim imemberinfo = ec.GetInCardMemberInfoByMemberSearch(tmpIncardNo)

        ' A null lookup result, or any EReceipt value other than 1, counts as not opted in.
        If imemberinfo Is Nothing OrElse imemberinfo.EReceipt <> 1 Then Return False

        OUT_inCardMemberInfo = imemberinfo

        Return True
    End Function
    ''' <summary>
    ''' paymentRow refers to the same row, so the passed row is changed in place and returned. "BOOST" is
    ''' stored as is. A type equal to the names text for All copies CardNo; anything else clears the
    ''' field.
    ''' </summary>
    Private Function SetEWalletPaymentType(ByVal currRow As DataRow) As DataRow
        Dim paymentRow As Object = currRow

        Dim paymentTypeNames As String = iPay88API.PaymentType.GetPaymentTypeNames(iPay88API.PaymentType.PaymentTypesEnum.All)
        Dim currPaymentTypeStr = currRow("PaymentType").ToString.ToUpper

        Select Case currPaymentTypeStr
            Case "BOOST"
                paymentRow.Item("EWalletPaymentType") = "BOOST"

            ' Only the uppercased PaymentType is uppercased here, so this case matches only when
            ' the names text is exactly equal to that uppercased value.
            Case paymentTypeNames
                paymentRow.Item("EWalletPaymentType") = paymentRow.Item("CardNo")
            Case Else
                paymentRow.Item("EWalletPaymentType") = String.Empty
        End Select

        Return paymentRow
    End Function

    ''' <summary>
    ''' All of the work runs inside one Try. A failure at any step skips the remaining steps and
    ''' logs the payment lines through CatchError. The close-or-countdown block at the end runs
    ''' whether or not the payment succeeded.
    ''' </summary>
    Private Sub Payment(ByVal paymentButton As PaymentTypeButton)
        Me.Validate()
        Dim decChange, decTotal As Decimal
        Try
            bPayment = True

            Dim m = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

            ' This step runs before Status is overwritten with "C" below. With type 1, the bill
            ' creator's credit limit is always charged with the form total. With any other type,
            ' it is charged only while the bill is still "O".
            If DefaultSetting.sCheckUserCredit = "Y" Then
                If DefaultSetting.iTypeCheckUserCredit = 1 Then
                    UpdateUserCreditLimit(m("CreateBy").ToString, CDec(lblTotal.Text))
                Else
                    If m("Status").ToString = "O" Then UpdateUserCreditLimit(m("CreateBy").ToString, CDec(lblTotal.Text))
                End If
            End If

            'Save Value

            m.BeginEdit()
            m("Cash") = fCash
            m("Card") = fCard
            m("CardNo") = txtCardNo.Text
            m("BankCharges") = fBankCharges
            m("Other") = fOther
            m("Entertainment") = fEntertainment
            m("Change") = CalChange()

            m("Status") = "C"
            m("ApprovalCode") = txtApprovalCode.Text
            m("CardType") = cboCardType.Text
            m("Remark") = txtRemark.Text
            m("CardAccount") = txtCardAccount.Text
            m("BankChargesType") = txtChargeType.Text
            m("Terminal") = DefaultSetting.sTerminal
            m("AcDiscountCode") = DiscountCode
            ' An empty discount box is written back as "0", so the CDec of Discount in the net
            ' amount line has a number to convert.
            If txtDiscount.Text = "" Then txtDiscount.Text = "0"
            m("Discount") = txtDiscount.Text
            ' When the box is empty, this replaces the CardAccount set a few lines above with the
            ' default card account.
            If txtCardAccount.Text = "" Then m("CardAccount") = DefaultSetting.sCard1Account
            m("Tax1") = txtTax1Amt.Text
            ' NetAmount is Amount minus Discount plus Tax, Tax1, fGSTAmt and Tax1fGstAmt, stored
            ' as formatted text. For example, 50 - 5 + 2.5 + 0 + 2.7 + 0 gives 50.2.
            m("NetAmount") = FormatNumber(CDec(m("Amount")) - CDec(m("Discount")) + CDec(m("Tax")) + CDec(m("Tax1")) + CDec(m("fGSTAmt")) + CDec(m("Tax1fGstAmt")))

            decChange = CDec(m("Change"))
            ' Tendered total counts cash, card and other only; entertainment and bank charges are
            ' not part of it. Change comes from CalChange.
            decTotal = fCash + fCard + fOther

            ' Points are computed on Amount less Discount and copied to Point1 through Point4
            ' according to PointMethod. Any other method value leaves those four columns
            ' unchanged.
            If m("AllowPoint").ToString = "Y" Then
                m("PointCollect") = frmMain.CalMemberPoint(CInt(m("PointMethod")), m("PointExcludeDiscount").ToString, CDec(m("Points")), CDec(m("PointAmount")), CDec(m("Amount")) - CDec(m("Discount")))
                Select Case m("PointMethod").ToString
                    Case "1"
                        m("Point1") = m("PointCollect")
                    Case "2"
                        m("Point2") = m("PointCollect")
                    Case "3"
                        m("Point3") = m("PointCollect")
                    Case "4"
                        m("Point4") = m("PointCollect")
                End Select
            End If

            m("DocumentDate") = frmMain.lblBusinessDate.Text

            m("DocumentTime") = Now
            If DefaultSetting.sIsRoundCent = "Y" Then
                m("NetAmount") = FormatNumber(CDec(m("NetAmount")))
                ' CentBalance is the rounded net minus the net, taken to two places. For example,
                ' if stRoundCent returns 50.20 for 50.22, CentBalance is -0.02.
                m("CentBalance") = stRound(stRoundCent(m("NetAmount").ToString) - CDec(m("NetAmount")), 2)
            End If
            m("Cashier") = frmLogin.sCashier
            ' Captured before the save, so voucher rows later record the business date rather than
            ' the clock time.
            Dim lDocumentDate As Date = CDate(m("DocumentDate"))

            Me.Validate()
            ' The header edit is committed before the document number is taken. DocumentNo is read
            ' from the same row right after SetDocumentNo, so the number must already be on that
            ' row by then.
            frmMain.BSAccsm.EndEdit()
            frmMain.Validate()

            frmMain.SetDocumentNo("STF", 1)
            sdocumentNo = m("DocumentNo").ToString

            ' Read before the save. A non-empty value names the earlier receipt whose line refund
            ' quantities are recomputed below.
            Dim currREceipt = m("RefundReceiptNo").ToString

            Dim dt As New DataTable
            ' The password is matched through the database function, and only active staff are
            ' searched. If no row matches, dt.Rows(0) throws, so control goes to the Catch after
            ' the header edit has ended but before the staff record is saved.
            Using daStaff As New SqlDataAdapter("Select * from acpersonal where Active='Y' AND FNBPassword=(Select dbo.Fn_Encriptar(@FNBPassword) as FNBPassword)", frmLogin.conn)
                daStaff.SelectCommand.Parameters.AddWithValue("@FNBPassword", txtCardNo2.Text)
                daStaff.Fill(dt)
            End Using
            DefaultSetting.sStaffName = dt.Rows(0)("Code").ToString
            frmMain.saveRecordStaff("STF", True)
            If currREceipt <> "" Then
                ' Each line of the earlier receipt gets RefundQty equal to the summed UomQty of
                ' the same item across all bills whose RefundReceiptNo points to it, or 0 when
                ' there are none. For example, refunds of 1 and 2 give 3.
                ExecSQL("Update e Set e.RefundQty = IsNull((" & _
              "Select Sum(d.UomQty) From AcCSD d Inner Join AcCSM m On d.DocumentNo =m.DocumentNo  Where(m.RefundReceiptNo = E.DocumentNo) and d.ItemNo =e.ItemNo),0) " & _
            "From AcCSD e Where e.DocumentNo = " & stQuotedStr(currREceipt))
            End If
            frmMain.lblTotal.Text = "Change: "
            frmMain.lblAmount.Text = FormatNumber(decChange, 2)

            ' Shows the tendered total and the change on the customer display, then returns
            ' frmMain to its display state.
            CustomerDisplay("Pay: " & FormatNumber(decTotal), "Change: " & FormatNumber(decChange))
            frmMain.EnableDisplay(True)

            Dim currRow As DataRow
            ' Deleted rows are skipped because their values cannot be written. The adapter's
            ' Update still sends their deletes along with the renumbered lines.
            For Each currRow In FNBDataSet.AcCSMPayment.Rows
                If currRow.RowState <> DataRowState.Deleted Then
                    currRow.BeginEdit()
                    currRow("DocumentNo") = sdocumentNo
                    currRow.EndEdit()
                End If
            Next
            AcCSMPaymentTableAdapter.Update(FNBDataSet.AcCSMPayment)
            ' A value of 0 prints nothing. Any value of 1 or more prints the staff-meal layout
            ' directly, using print type 2.
            If DefaultSetting.iReceiptPrinting >= 1 Then
                GenStaffReceipt("Exec pfRpPosStaffMeal" & stQuotedStr(sdocumentNo), "CashSales", "StaffMeal.mrt", 2)

            End If

            ' With send-after-pay on, only lines whose IsCookDone is null or empty are set to 'N'
            ' so they wait for the kitchen. Otherwise every line of the bill is marked as cooked.
            If DefaultSetting.sSendKitchenAfterPay = "Y" Then
                ExecSQL("Update AccsdStaffMeal Set IsCookDone ='N' ,IsCookProgress='N' Where documentno = " & stQuotedStr(sdocumentNo) & " And IsNull(IsCookDone,'')=''")

            Else
                ExecSQL("Update AccsdStaffMeal Set IsCookDone ='Y' ,IsCookProgress='Y' Where documentno = " & stQuotedStr(sdocumentNo))
            End If
            frmMain.lblLastTotal.Text = lblTotal.Text
            frmMain.lblLastChange.Text = lblChange.Text

            ' Resets the main screen for the next bill: the modifier button text, the category
            ' list and the item picture.
            frmMain.btnModifier.Text = "2"

            frmMain.btnCatUp_Click(Nothing, Nothing)
            frmMain.PicItem.Image = frmMain.PicItem.ErrorImage

            Dim sSQL As String = ""

            ' For each voucher used, this inserts a usage row marked IsSync 'N' and raises the
            ' local VoucherUsedCount. It then tries the same increment on the down server.
            For i = 0 To dtVoucher.Rows.Count - 1

                Dim row As DataRow = dtVoucher.Rows(i)

                sSQL = "Insert Into AcVoucherTrx(Terminal,ReceiptNo, ReceiptDocDate, DocumentNo, VoucherNo, CreateBy, CreateDate, ApprovalBy,IsSync) VALUES(" & stQuotedStr(DefaultSetting.sTerminal) & ", " & stQuotedStr(sdocumentNo) & ", " & stSqlDateTime(lDocumentDate) & ", " & stQuotedStr(row("DocumentNo").ToString) & ", " & stQuotedStr(row("VoucherNo").ToString) & ", " & stQuotedStr(row("CreateBy").ToString) & ", " & stSqlDateTime(Date.Now) & ", " & stQuotedStr(row("ApprovalBy").ToString) & ",'N')"
                ExecSQL(sSQL)
                ExecSQL("Update AcVoucherD Set VoucherUsedCount=VoucherUsedCount+1 Where VoucherNo=" & stQuotedStr(row("VoucherNo").ToString))

                ' The socket is set up and logged in again for every voucher. Any error on the
                ' down server is swallowed, so the local count can end up ahead of the remote
                ' count.
                Try
                    '    Insert Data Into Down Server

                    SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                    SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                    Dim smartSql As SmartIMSConnectionLib.SmartCommand = New SmartIMSConnectionLib.SmartCommand("Update AcVoucherD Set VoucherUsedCount=VoucherUsedCount+1,EditDate=GetDate(),Stamp=Stamp+1 Where VoucherNo=" & stQuotedStr(row("VoucherNo").ToString))
                    Dim errMsgList As SmartIMSConnectionLib.SmartAccErrMsgList = New SmartIMSConnectionLib.SmartAccErrMsgList
                    Application.DoEvents()
                    smartSql.ExecuteNonQueryCommand(errMsgList)

                Catch ex As Exception

                End Try
            Next

        Catch ex As Exception

            ' Builds a per-line record of the payment rows so that CatchError logs what was being
            ' paid when the failure happened.
            Dim sMemo As New StringBuilder

            For Each toolRow As DataRow In FNBDataSet.AcCSMPayment.Rows
                ' A deleted line's values cannot be read; it is left out of the record.
                If toolRow.RowState = DataRowState.Deleted Then Continue For
                sMemo.Append("DocumentNo:" & toolRow("DocumentNo").ToString)
                sMemo.Append(", ItemNo:" & toolRow("ItemNo").ToString)
                sMemo.Append(", AcPaymentCode:" & toolRow("AcPaymentCode").ToString)
                sMemo.Append(", Amount:" & toolRow("Amount").ToString)
                sMemo.Append(", PaymentType:" & toolRow("PaymentType").ToString)
                sMemo.AppendLine("")

            Next
            CatchError(50023, "Payment Error, Please Check the Record.", "Payment(ByVal payment As PaymentTypeButton) - " & ex.Message & vbCrLf & vbCrLf & sMemo.ToString)

        End Try
        ' If the Try failed early, decTotal and decChange may still be 0 here. With sIsPayClose
        ' "Y", the form shows the amounts and arms TimerClose with iTimer at 60. Otherwise it
        ' closes and disposes at once.
        If DefaultSetting.sIsPayClose = "Y" Then
            lblBillTotalAmount.Text = "RM" & FormatNumber(lblTotal.Text, 2)
            lblTotalPaidAmount.Text = "RM" & FormatNumber(decTotal, 2)
            lblChangeAmount.Text = "RM" & FormatNumber(decChange, 2)
            iTimer = 60
            TimerClose.Enabled = True

        Else
            MyBase.Close()
            MyBase.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' PrintType 0 previews, 1 opens the designer, 2 prints. The full layout is used when
    ''' iReceiptPrinting is 1 or bReprint is set. Otherwise only footer.mrt goes to the "scanprint"
    ''' printer.
    ''' </summary>
    Sub GenReceipt(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer, ByVal CreditCardPayment As String)
        Dim dsReport As DataSet = New DataSet()
        Dim DataAdapter As SqlDataAdapter = New SqlDataAdapter(SqlStr, frmLogin.conn)
        Dim bPrompt As Boolean = False
        Dim oReport As StiReport = New StiReport

        Try
            dsReport.Clear()
            ' The query result becomes a table named by sDataTableName, which the layout reads
            ' alongside SysCompanyProfile.
            DataAdapter.Fill(dsReport, sDataTableName)
            DataAdapter.Dispose()

            If (DefaultSetting.iReceiptPrinting = 1 Or bReprint) Then
                If DefaultSetting.sReceiptPromptMultiRep = "Y" Then
                    Dim sReportName1 As String = ""
                    sReportName1 = frmMultiReport.ExecMultiReport("CashSales")
                    ' The returned path is compared in upper case against one fixed path. A match
                    ' loads the compiled CashSales assembly; any other choice is loaded as a
                    ' layout file.
                    If sReportName1.ToUpper = "C:\SMARTPORT\REPORT\CASHSALES.MRT" Then
                        Me.Report = StiReport.GetReportFromAssembly(Application.StartupPath & "\Report\CashSales.dll")
                    Else
                        Me.Report.Load(sReportName1)
                    End If
                    bPrompt = True
                Else
                    Me.Report = StiReport.GetReportFromAssembly(Application.StartupPath & "\Report\CashSales.dll")
                End If
                ' bReprint is one-shot: it is cleared after the full layout is chosen once.
                bReprint = False
            Else

                Me.Report.Load(Application.StartupPath & "\Report\footer.mrt")
                Me.Report.PrinterSettings.PrinterName = "scanprint"
            End If

            Dim CompanyTableAdapter As SqlDataAdapter = New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.conn)

            ' Two copies are printed only when duplicate printing is enabled and CreditCardPayment
            ' is "Y".
            If DefaultSetting.sCreditCardPrintDuplicate = "Y" And CreditCardPayment = "Y" Then Me.Report.Pages(0).NumberOfCopies = 2

            ' The layout is rendered once before the company profile is added and the data is
            ' registered, then rendered again with the data.
            Me.Report.Render(False)
            CompanyTableAdapter.Fill(dsReport, "SysCompanyProfile")
            CompanyTableAdapter.Dispose()
            Me.Report.RegData(dsReport)
            Me.Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False, "")
            Select Case PrintType
                Case 0
                    Me.Report.Show()
                Case 1
                    Me.Report.Design()
                Case 2
                    ' In dot-matrix mode, the report is rendered a third time and sent raw, then
                    ' paper is fed and cut on that same printer. Otherwise it goes through normal
                    ' printing, with a prompt only when a layout was picked.
                    If DefaultSetting.sIsPrintReportInDotMatrix = "Y" Then
                        Me.Report.Render(False)
                        Me.Report.PrintToDotMatrixPrinter()
                        RawPrinter.FeedPaperByPrinter(Me.Report.PrinterSettings.PrinterName)
                        RawPrinter.CutPaperByPrinter(Me.Report.PrinterSettings.PrinterName)
                    Else
                        Me.Report.Print(bPrompt, 1)
                    End If
                    CloseWaitDialog(Me)
                    ' Only with iReceiptPrinting 2 are the scan-print feed and cut considered and
                    ' the main form's print counter reset.
                    If DefaultSetting.iReceiptPrinting = 2 Then
                        If DefaultSetting.sIsScanPrintCut = "Y" Then
                            RawPrinter.FeedPaper()
                            RawPrinter.CutPaper()
                        End If
                        frmMain.iPrintCount = 0
                    End If

            End Select
        Catch oExcept As Exception
            CatchError(50072, "Error Generating Report.", oExcept.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence as GenReceipt, but always loads CreditSales.mrt as a file. It has
    ''' no duplicate-copy rule and no dot-matrix branch.
    ''' </summary>
    Sub GenCreditSalesReceipt(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer)
        Dim dsReport As DataSet = New DataSet()
        Dim DataAdapter As SqlDataAdapter = New SqlDataAdapter(SqlStr, frmLogin.conn)
        Dim bPrompt As Boolean = False
        Dim oReport As StiReport = New StiReport

        Try
            dsReport.Clear()
            DataAdapter.Fill(dsReport, sDataTableName)
            DataAdapter.Dispose()

            If (DefaultSetting.iReceiptPrinting = 1 Or bReprint) Then
                If DefaultSetting.sReceiptPromptMultiRep = "Y" Then
                    Dim sReportName1 As String = ""
                    sReportName1 = frmMultiReport.ExecMultiReport("CreditSales")
                    If sReportName1.ToUpper = "C:\SMARTPORT\REPORT\CREDITSALES.MRT" Then
                        Me.Report.Load(Application.StartupPath & "\Report\" & "CreditSales.mrt")
                    Else
                        Me.Report.Load(sReportName1)
                    End If
                    bPrompt = True
                Else
                    Me.Report.Load(Application.StartupPath & "\Report\CreditSales.mrt")
                End If
                bReprint = False
            Else
                Me.Report.Load(Application.StartupPath & "\Report\footer.mrt")
                Me.Report.PrinterSettings.PrinterName = "scanprint"
            End If


            Dim CompanyTableAdapter As SqlDataAdapter = New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.conn)

            Me.Report.Render(False)
            CompanyTableAdapter.Fill(dsReport, "SysCompanyProfile")
            CompanyTableAdapter.Dispose()
            Me.Report.RegData(dsReport)
            Me.Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False, "")
            Select Case PrintType
                Case 0
                    Me.Report.Show()
                Case 1
                    Me.Report.Design()
                Case 2
                    Me.Report.Print(bPrompt, 1)
                    CloseWaitDialog(Me)
                    If DefaultSetting.iReceiptPrinting = 2 Then
                        If DefaultSetting.sIsScanPrintCut = "Y" Then
                            RawPrinter.FeedPaper()
                            RawPrinter.CutPaper()
                        End If
                        frmMain.iPrintCount = 0
                    End If

            End Select
        Catch oExcept As Exception
            CatchError(50072, "Error Generating Report.", oExcept.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub
    ''' <summary>
    ''' Always loads StaffMeal.mrt for the full layout and never shows the multi-report choice.
    ''' Because of that, bPrompt stays False and printing never shows a dialog.
    ''' </summary>
    Sub GenStaffReceipt(ByVal SqlStr As String, ByVal sDataTableName As String, ByVal sReportName As String, ByVal PrintType As Integer)
        Dim dsReport As DataSet = New DataSet()
        Dim DataAdapter As SqlDataAdapter = New SqlDataAdapter(SqlStr, frmLogin.conn)
        Dim bPrompt As Boolean = False
        Try
            dsReport.Clear()
            DataAdapter.Fill(dsReport, sDataTableName)
            DataAdapter.Dispose()

            If (DefaultSetting.iReceiptPrinting = 1 Or bReprint) Then

                Me.Report.Load(Application.StartupPath & "\Report\StaffMeal.mrt")
                bReprint = False
            Else
                Me.Report.Load(Application.StartupPath & "\Report\footer.mrt")
                Me.Report.PrinterSettings.PrinterName = "scanprint"
            End If
            Dim CompanyTableAdapter As SqlDataAdapter = New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.conn)

            Me.Report.Render(False)
            CompanyTableAdapter.Fill(dsReport, "SysCompanyProfile")
            CompanyTableAdapter.Dispose()
            Me.Report.RegData(dsReport)
            Me.Report.Render(False)
            ShowWaitDialog("Generating Report... Please Wait...", False, "")
            Select Case PrintType
                Case 0
                    Me.Report.Show()
                Case 1
                    Me.Report.Design()
                Case 2
                    Me.Report.Print(bPrompt, 1)
                    CloseWaitDialog(Me)
                    If DefaultSetting.iReceiptPrinting = 2 Then
                        ' Here, feed and cut run only when sIsScanPrintCut is anything other than
                        ' "Y".
                        If DefaultSetting.sIsScanPrintCut <> "Y" Then
                            RawPrinter.FeedPaper()
                            RawPrinter.CutPaper()
                        End If
                        frmMain.iPrintCount = 0
                    End If
            End Select
        Catch oExcept As Exception
            ' Any failure in filling, loading, rendering or printing is logged under code 50072,
            ' and the wait dialog is closed so the form is not left blocked.
            CatchError(50072, "Error Generating Report.", oExcept.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub

End Class
