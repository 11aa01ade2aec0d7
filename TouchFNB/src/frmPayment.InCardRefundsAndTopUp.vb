' Handles the smart card side of the payment screen. It prepares negative INCARD and INCARDCR
' payment lines when a receipt is refunded, and sends a refund back to the card as a credit
' top-up. It also tops up and reverses prepaid credit, records card renewals, and enables cash
' buttons against the total. The card-service methods follow one path: log in through
' SmartIncardManager when frmMain.NewSmartInCard has no session code, replay a stored service
' result for the current document when one exists but no AcCSMInCardPrePaidTrx row was saved, and
' otherwise call the service. They then parse the returned XML and save payment and
' prepaid-transaction rows through table adapters into the shared FNBDataSet.
Imports System.IO
Imports TouchFNB.SmartIncard
Imports TouchFNB.BoostAPI
Imports DevExpress.XtraEditors
Imports SmartInCardLibrary
Imports DevExpress.XtraPrinting

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds to the open sale a line that reverses the INCARD payment of the refunded receipt, then
    ''' lowers the amount left to pay by that value. The first nonzero INCARD line of that receipt
    ''' supplies both the card number and the amount. If there is none, Rows(0) throws and, with no
    ''' handler here, the exception reaches the caller.
    ''' </summary>
    Private Sub PreINCardRefundPoint(sRefundReceipt As String)
        Dim isFound As Boolean = False
        Dim drAccsm As DataRow
        drAccsm = CType(frmMain.BSAccsm.Current, DataRowView).Row

        Dim dtExist As DataTable
        dtExist = OpenSql("Select *  from AcCSMPayment where Documentno = " & stQuotedStr(sRefundReceipt) & " and PaymentType = " & stQuotedStr("INCARD") & " and Amount <> 0")
        frmMain.NewSmartInCard.CardNo = dtExist.Rows(0).Item("CardNo")
        Dim dr As DataRow

        Dim dt As DataTable = FNBDataSet.AcCSMPayment
        ' The duplicate check looks at the in-memory lines of the current sale, not the refunded
        ' receipt, so repeated calls add only one INCARD line. The payment amount below is still
        ' adjusted on every call.
        Dim objRow() As DataRow = dt.Select("DocumentNo =  " & stQuotedStr((drAccsm.Item("documentNO"))) & " and PaymentType = 'INCARD' and Amount <> 0")
        If objRow.Length > 0 Then
            isFound = True
        End If

        If isFound = False Then
            Dim dtPayment As DataTable = OpenSql("Select top 1 * from AcPayment where PaymentType = 'INCARD' and  Active = 'Y'")
            dr = FNBDataSet.AcCSMPayment.NewRow
            dr.BeginEdit()
            dr.Item("DocumentNo") = drAccsm.Item("DocumentNo").ToString
            dr.Item("AcPaymentCode") = dtPayment.Rows(0).Item("AcPaymentCode")
            dr.Item("AcPaymentDesc") = dtPayment.Rows(0).Item("AcPaymentDesc")
            dr.Item("PaymentType") = "INCARD"
            ' Negating the original amount turns the line into a reversal: an original 20.00
            ' becomes -20.00.
            dr.Item("Amount") = dtExist.Rows(0).Item("Amount") * -1
            dr.Item("CreateBy") = frmLogin.sCashier
            dr.Item("CardNo") = frmMain.NewSmartInCard.CardNo
            dr.Item("Terminal") = sTerminal
            dr.EndEdit()
            FNBDataSet.AcCSMPayment.Rows.Add(dr)
            ' Moving the binding source to the last row selects the line just added.
            BSAcCSMPayment.Position = BSAcCSMPayment.Count - 1
        End If

        CalAcCSMPaymentAmount()
        ' Worked example: with the box empty and lblTotal at -20.00, an original INCARD amount of
        ' 20.00 gives -20 - (-20) = 0, so nothing is left to pay. With 50 typed into the box, the
        ' result is 50 + 20 = 70, rounded to two decimals.
        txtPaymentAmount.Text = Math.Round(((If(txtPaymentAmount.Text <> "", CDec(txtPaymentAmount.Text), CDec(lblTotal.Text)))) - (dtExist.Rows(0).Item("Amount") * -1), 2).ToString

    End Sub

    ''' <summary>
    ''' Same reversal as PreINCardRefundPoint, but for INCARDCR lines. Zero-amount lines are not
    ''' filtered out, and the PaymentType is copied from the AcPayment row instead of being written
    ''' as a literal.
    ''' </summary>
    Private Sub PreINCardRefundCredit(sRefundReceipt As String)
        Dim isFound As Boolean = False
        Dim drAccsm As DataRow

        drAccsm = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dtExist As DataTable
        dtExist = OpenSql("Select *  from AcCSMPayment where Documentno = " & stQuotedStr(sRefundReceipt) & " and PaymentType = " & stQuotedStr("INCARDCR"))
        frmMain.NewSmartInCard.CardNo = dtExist.Rows(0).Item("CardNo")
        ' dtPayment is used only when a new line is built below. dtExist must hold a row, since
        ' its first row supplies the card number and the amount.
        Dim dtPayment As DataTable = OpenSql("Select top 1 * from AcPayment where PaymentType = 'INCARDCR' and  Active = 'Y'")
        Dim dr As DataRow

        Dim dt As DataTable = FNBDataSet.AcCSMPayment
        Dim objRow() As DataRow = dt.Select("DocumentNo =  " & stQuotedStr((drAccsm.Item("documentNO"))) & " and PaymentType = 'INCARDCR'")
        If objRow.Length > 0 Then
            isFound = True
        End If

        If isFound = False Then
            dr = FNBDataSet.AcCSMPayment.NewRow
            dr.BeginEdit()
            dr.Item("DocumentNo") = drAccsm.Item("DocumentNo").ToString
            dr.Item("AcPaymentCode") = dtPayment.Rows(0).Item("AcPaymentCode").ToString
            dr.Item("AcPaymentDesc") = dtPayment.Rows(0).Item("AcPaymentDesc").ToString
            dr.Item("PaymentType") = dtPayment.Rows(0).Item("PaymentType").ToString
            dr.Item("Amount") = dtExist.Rows(0).Item("Amount") * -1
            dr.Item("CreateBy") = frmLogin.sCashier
            dr.Item("CardNo") = frmMain.NewSmartInCard.CardNo
            dr.Item("Terminal") = sTerminal
            dr.EndEdit()
            FNBDataSet.AcCSMPayment.Rows.Add(dr)
        End If
        ' Unlike the point variant, the position moves to the last row even when no line was
        ' added.
        BSAcCSMPayment.Position = BSAcCSMPayment.Count - 1

        CalAcCSMPaymentAmount()
        txtPaymentAmount.Text = Math.Round(((If(txtPaymentAmount.Text <> "", CDec(txtPaymentAmount.Text), CDec(lblTotal.Text)))) - (dtExist.Rows(0).Item("Amount") * -1), 2).ToString

    End Sub

    ''' <summary>
    ''' Deletes the lines of one payment type that carry a nonzero amount. refundType is wrapped in
    ''' single quotes in the filter, so it is matched as a literal PaymentType value. Added rows
    ''' that were never saved leave the table on Delete; rows loaded from the database stay marked
    ''' Deleted until the next adapter Update.
    ''' </summary>
    Private Sub ClearPreRefundRecord(ByVal refundType As String)
        Dim dr() As DataRow = FNBDataSet.AcCSMPayment.Select("PaymentType='" & refundType & "' and Amount <> 0 ")
        For Each row As DataRow In dr
            If row.RowState <> DataRowState.Deleted Then
                row.BeginEdit()
                row.Delete()
                row.EndEdit()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns a refund to the member's card as a credit top-up and records it. Returns True on
    ''' service success, or when the document already has a saved prepaid-transaction row. Otherwise
    ''' it yields False: on no session, a FAIL status, an empty result, or an error reported through
    ''' CatchError, because a Function that ends without Return gives its default.
    ''' </summary>
    Private Function RefundAsIncardTopUpCredit() As Boolean

        Try
            Dim SmartInCardMngr As New SmartIncardManager
            Dim drAccsm As DataRow
            drAccsm = CType(frmMain.BSAccsm.Current, DataRowView).Row
            ' An empty SesCode means no card-service session, so DoLogin runs and the terminal
            ' info table is replaced with its result. SesCode is checked again afterwards, so a
            ' login that leaves it empty ends in False.
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()
                frmMain.dtStampTerminalInfo = SmartInCardMngr.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drAccsm.Item("InCardNo").ToString
                Dim IncardResult As String = ""
                ' lblTotal holds the refund total and the multiplication flips its sign, so
                ' "-12.50" becomes "12.5" as the amount sent to the service.
                Dim sRefundAmount As String = lblTotal.Text * -1
                '-------------Credit Top Up Refund-------------
                If LoadSuccessResult(drAccsm.Item("DocumentNo"), "RefundAsIncardTopUpCredit") <> "NotFound" Then
                    Dim scCheck As New SmartPOSCommand("Select 1 from AcCSMInCardPrePaidTrx where DocumentNo = @DocumentNo#s")
                    scCheck.SetParameter("DocumentNo", drAccsm.Item("DocumentNo").ToString)
                    If scCheck.ExecuteDataTable.Rows.Count <= 0 Then
                        IncardResult = LoadSuccessResult(drAccsm.Item("DocumentNo"), "RefundAsIncardTopUpCredit")
                    Else
                        Return True
                    End If
                Else
                    ' Only this branch contacts the card service; the amount is the sign-flipped
                    ' total from above.
                    IncardResult = SmartInCardMngr.TopUpCredit(frmMain.NewSmartInCard, drAccsm.Item("DocumentNo"), sRefundAmount, "2", "")
                End If
                If IncardResult <> "" Then
                    Dim dataSet As New DataSet()
                    Dim fileStream As StringReader = New StringReader(IncardResult)

                    ' The reply is XML; the first row of its first table carries the Status,
                    ' ApprovalNo, CreditOpening, Credit and CreditBalance fields read below.
                    dataSet.ReadXml(fileStream)

                    If dataSet.Tables(0).Rows(0).Item("Status") <> "FAIL" Then
                        ' The result is stored before any row is written, so if a later save
                        ' throws, the next attempt replays it through the branch above.
                        StoreSuccessResult(drAccsm.Item("DocumentNo"), IncardResult, "RefundAsIncardTopUpCredit")
                        Dim dtPayment As DataTable = OpenSql("Select top 1 * from AcPayment where PaymentType = 'INCARDCR' and  Active = 'Y'")

                        ' A line kept from an earlier attempt (the screen's lines hold the saved ones) is not added again.
                        If FNBDataSet.AcCSMPayment.Select("PaymentType = 'INCARDCR' and ApprovalCode = " & stQuotedStr(dataSet.Tables(0).Rows(0).Item("ApprovalNo").ToString)).Length = 0 Then
                        Dim drPayment As DataRow
                        drPayment = FNBDataSet.AcCSMPayment.NewRow
                        drPayment.BeginEdit()
                        drPayment.Item("DocumentNo") = drAccsm.Item("DocumentNo").ToString
                        drPayment.Item("AcPaymentCode") = dtPayment.Rows(0).Item("AcPaymentCode").ToString
                        drPayment.Item("AcPaymentDesc") = dtPayment.Rows(0).Item("AcPaymentDesc").ToString
                        drPayment.Item("PaymentType") = "INCARDCR"
                        ' The line keeps lblTotal's own sign, the opposite of the amount sent to
                        ' the service.
                        drPayment.Item("Amount") = lblTotal.Text
                        drPayment.Item("CreateBy") = frmLogin.sCashier
                        drPayment.Item("CardNo") = frmMain.NewSmartInCard.CardNo
                        drPayment.Item("ApprovalCode") = dataSet.Tables(0).Rows(0).Item("ApprovalNo")
                        drPayment.Item("Terminal") = sTerminal
                        drPayment.EndEdit()

                        FNBDataSet.AcCSMPayment.Rows.Add(drPayment)

                        ' The payment line is written to the database here, before the
                        ' prepaid-transaction row below.
                        AcCSMPaymentTableAdapter.Update(FNBDataSet.AcCSMPayment)
                        End If

                        BSAcCSMPayment.Position = BSAcCSMPayment.Count - 1
                        CalAcCSMPaymentAmount()
                        ' The credit line settles the whole total, so nothing remains to pay.
                        txtPaymentAmount.Text = 0
                        Dim drInCardTopUp As DataRow
                        ' This TOPUP row is what the stored-result check looks for. Once it is
                        ' saved, later calls for the same document return True without touching
                        ' the card.
                        Dim AcCSMInCardPrePaidTrxTableAdapter As New FNBDataSetTableAdapters.AcCSMInCardPrePaidTrxTableAdapter
                        drInCardTopUp = FNBDataSet.AcCSMInCardPrePaidTrx.NewRow
                        drInCardTopUp.BeginEdit()
                        drInCardTopUp.Item("DocumentNo") = drAccsm.Item("DocumentNo").ToString
                        drInCardTopUp.Item("InCardTrxType") = "TOPUP"
                        drInCardTopUp.Item("InCardNo") = frmMain.NewSmartInCard.CardNo
                        drInCardTopUp.Item("InCardOpenCredit") = dataSet.Tables(0).Rows(0).Item("CreditOpening")
                        drInCardTopUp.Item("InCardCredit") = dataSet.Tables(0).Rows(0).Item("Credit")
                        drInCardTopUp.Item("InCardCreditBalance") = dataSet.Tables(0).Rows(0).Item("CreditBalance")
                        drInCardTopUp.Item("InCardCreditApprovalNo") = dataSet.Tables(0).Rows(0).Item("ApprovalNo")
                        drInCardTopUp.EndEdit()
                        FNBDataSet.AcCSMInCardPrePaidTrx.Rows.Add(drInCardTopUp)
                        AcCSMInCardPrePaidTrxTableAdapter.Update(FNBDataSet.AcCSMInCardPrePaidTrx)

                        Return True
                    Else
                        ' On FAIL the process form shows the raw result, and DoEvents lets it
                        ' paint before False is returned.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Member Credit Redeem Refund"
                        frmIncardProcess.ProcessResult(IncardResult)
                        Application.DoEvents()

                        Return False
                    End If
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            CatchError(99004, "Member Process Error.", "RefundAsIncardTopUpCredit() - " + ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Records a card renewal for invoice sdocumentNo and saves it at once. A renewal year of 0,
    ''' the default, means the year is read from the text of frmInCardRenew's year editor instead of
    ''' the argument.
    ''' </summary>
    Private Sub UpdateInCompleteRenewInCard(Optional iRenewYear As Integer = 0)
        Try
            Dim AcInCardRenewTableAdapter As New FNBDataSetTableAdapters.AcInCardRenewTableAdapter   'v2.1.29(ST)
            Dim drInCardRenew As DataRow
            drInCardRenew = FNBDataSet.AcInCardRenew.NewRow
            drInCardRenew.BeginEdit()
            drInCardRenew.Item("InvoiceNo") = sdocumentNo
            drInCardRenew.Item("CardNo") = frmMain.NewSmartInCard.CardNo
            drInCardRenew.Item("StaffId") = frmLogin.sCashier
            If iRenewYear <> 0 Then
                drInCardRenew.Item("RenewalYear") = iRenewYear
            Else
                drInCardRenew.Item("RenewalYear") = frmInCardRenew.edtRenewYear.Text
            End If

            drInCardRenew.Item("RegDate") = Now.ToString()

            drInCardRenew.EndEdit()
            FNBDataSet.AcInCardRenew.Rows.Add(drInCardRenew)

            AcInCardRenewTableAdapter.Update(FNBDataSet.AcInCardRenew)    'v2.1.29(ST)
        Catch ex As Exception
            ' Any failure here, including year text that cannot be converted, is reported through
            ' CatchError with code 99010 instead of reaching the caller.
            CatchError(99010, "INCard Process Error.", ex.Message)
        End Try
    End Sub                 'v2.1.29(ST)

    ''' <summary>
    ''' Disables only CASH buttons whose nonzero preset value is below the absolute total; every
    ''' other PaymentTypeButton is enabled. Example: with lblTotal at -35.00, a CASH button worth 20
    ''' is disabled, while 50 and 0 stay enabled. The exact type check leaves other controls,
    ''' including subclasses, untouched.
    ''' </summary>
    Private Sub DisablePaymentButton()
        For Each k As Control In pnlPaymentType.Controls
            If k.GetType Is GetType(PaymentTypeButton) Then
                Dim btnPayment As PaymentTypeButton = CType(k, PaymentTypeButton)
                If btnPayment.PaymentValue < Math.Abs(CDec(lblTotal.Text)) And btnPayment.PaymentValue <> 0 And btnPayment.PaymentType = "CASH" Then
                    k.Enabled = False
                Else
                    k.Enabled = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Tops up the member card with frmMain.dInCardPrepaidTopupValue, not lblTotal, and records the
    ''' approval in AcCSMInCardPrePaidTrx. A zero total returns False before any service call.
    ''' </summary>
    Private Function IncardPrepaidTopup() As Boolean
        Dim AcCSMInCardPrePaidTrxTableAdapter As New FNBDataSetTableAdapters.AcCSMInCardPrePaidTrxTableAdapter
        If CDec(lblTotal.Text) = 0 Then
            Return False
        End If

        Try
            Dim SmartInCardMngr As New SmartIncardManager
            Dim newSmartInCardObj As New SmartIncard
            Dim result As String
            Dim drAccsm As DataRow
            Dim drDetail As DataRow
            drAccsm = CType(frmMain.BSAccsm.Current, DataRowView).Row
            drDetail = CType(frmMain.BSAccsD.Current, DataRowView).Row
            ' Here the login result is not kept in frmMain.dtStampTerminalInfo; only SesCode
            ' decides whether to continue.
            If frmMain.NewSmartInCard.SesCode = "" Then
                SmartInCardMngr.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                frmMain.NewSmartInCard.CardNo = drAccsm.Item("InCardNo")
                ' The product list is built from the sale's AcCSD detail table and sent with the
                ' top-up.
                Dim sCreditProductList As String = frmMain.NewSmartInCard.BuildCreditTopUpProductList(frmMain.FNBDataSet.AcCSD)

                '-------------Credit Top Up Payment-------------
                If LoadSuccessResult(drAccsm.Item("documentNO"), "IncardPrepaidTopup") <> "NotFound" Then
                    Dim dtCheck As DataTable = OpenSql("Select 1 from AccsmInCardPrePaidTrx where documentno = " & stQuotedStr(drAccsm.Item("documentNO")))

                    If dtCheck.Rows.Count <= 0 Then
                        result = LoadSuccessResult(drAccsm.Item("documentNO"), "IncardPrepaidTopup")
                    Else
                        frmMain.isInCardPrepaidTopup = False
                        Return True
                    End If
                Else
                    result = SmartInCardMngr.TopUpCredit(frmMain.NewSmartInCard, drAccsm.Item("documentNO"), Convert.ToDouble(frmMain.dInCardPrepaidTopupValue), "2", sCreditProductList)
                End If

                ' An empty result makes ReadXml throw, which the Catch reports and turns into
                ' False.
                Dim dataSet As New DataSet()
                Dim fileStream As StringReader = New StringReader(result)

                dataSet.ReadXml(fileStream)

                ' Only BALANCE or COMPLETE count as success here, whereas the refund methods
                ' accept any status other than FAIL.
                If dataSet.Tables(0).Rows(0).Item("Status") = "BALANCE" Or dataSet.Tables(0).Rows(0).Item("Status") = "COMPLETE" Then
                    StoreSuccessResult(drAccsm.Item("documentNO"), result, "IncardPrepaidTopup")    'v2.1.79(ST)

                    Dim drInCardTopUp As DataRow
                    drInCardTopUp = FNBDataSet.AcCSMInCardPrePaidTrx.NewRow
                    drInCardTopUp.BeginEdit()
                    ' DocumentNo comes from sdocumentNo, while the stored-result key and the
                    ' existence check use the BSAccsm row's document number.
                    drInCardTopUp.Item("DocumentNo") = sdocumentNo
                    drInCardTopUp.Item("InCardTrxType") = "TOPUP"
                    drInCardTopUp.Item("InCardNo") = frmMain.NewSmartInCard.CardNo
                    drInCardTopUp.Item("InCardOpenCredit") = dataSet.Tables(0).Rows(0).Item("CreditOpening")
                    drInCardTopUp.Item("InCardCredit") = dataSet.Tables(0).Rows(0).Item("Credit")
                    drInCardTopUp.Item("InCardCreditBalance") = dataSet.Tables(0).Rows(0).Item("CreditBalance")
                    drInCardTopUp.Item("InCardCreditApprovalNo") = dataSet.Tables(0).Rows(0).Item("ApprovalNo")

                    drInCardTopUp.EndEdit()
                    FNBDataSet.AcCSMInCardPrePaidTrx.Rows.Add(drInCardTopUp)
                    AcCSMInCardPrePaidTrxTableAdapter.Update(FNBDataSet.AcCSMInCardPrePaidTrx)

                    ' Clearing the flag and the amount marks the pending top-up as done.
                    frmMain.isInCardPrepaidTopup = False
                    frmMain.dInCardPrepaidTopupValue = 0.0
                    Return True

                Else
                    frmIncardProcess.Show()
                    frmIncardProcess.lblfunction.Text = "Member Prepaid Top Up"
                    frmIncardProcess.ProcessResult(result)
                    Application.DoEvents()

                    Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "IncardPrepaidTopup() - " + ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reverses a prepaid top-up for a refunded receipt. The card number comes from that receipt's
    ''' CardID, and RefundCredit is called with frmMain.dInCardPrepaidTopupValue. A TOPUP REFUND row
    ''' is then saved against the current document.
    ''' </summary>
    Private Function IncardPrepaidTopUpVoid(ByVal sRefundReceipt As String) As Boolean
        Try
            ' The cursor is reset on every exit, including the exception path, which reports the
            ' error and returns False.
            Cursor = Cursors.WaitCursor
            Dim SmartInCardMngr As New SmartIncardManager
            Dim drAccsm As DataRow
            Dim dtResultInCardPrePaidTrx As DataTable
            drAccsm = CType(frmMain.BSAccsm.Current, DataRowView).Row
            If frmMain.NewSmartInCard.SesCode = "" Then
                frmMain.dtStampTerminalInfo.Clear()
                frmMain.dtStampTerminalInfo = SmartInCardMngr.DoLogin(frmMain.NewSmartInCard)
            End If
            If frmMain.NewSmartInCard.SesCode <> "" Then
                Dim InCardResult As String = ""
                Dim sCreditProductList As String = frmMain.NewSmartInCard.BuildCreditTopUpProductList(frmMain.FNBDataSet.AcCSD)
                ' The left join keeps the receipt row even without a prepaid-transaction row. Only
                ' CardID is used below, and Rows(0) requires the receipt to exist.
                dtResultInCardPrePaidTrx = OpenSql("Select csm.DocumentNo, csm.CardID,csm.InCardSaleApprovalNo , ictrx.InCardCreditApprovalNo  from Accsm csm left join AcCSMInCardPrePaidTrx ictrx on csm.DocumentNo = ictrx.DocumentNo where csm.Documentno = " & stQuotedStr(sRefundReceipt))

                frmMain.NewSmartInCard.CardNo = dtResultInCardPrePaidTrx.Rows(0).Item("CardID")

                'v2.1.79(ST) - Add stored result feature to allow refund to be done if result is not stored in first time
                If LoadSuccessResult(drAccsm.Item("documentNO"), "IncardPrepaidTopupRefund") <> "NotFound" Then
                    Dim dtCheck As DataTable = OpenSql("Select 1 from AccsmInCardPrePaidTrx where documentno = " & stQuotedStr(drAccsm.Item("documentNO")))

                    If dtCheck.Rows.Count <= 0 Then
                        InCardResult = LoadSuccessResult(drAccsm.Item("documentNO"), "IncardPrepaidTopupRefund")     'v2.1.79(ST)   
                    Else
                        Cursor = Cursors.Default
                        frmMain.isInCardPrepaidTopupRefund = False
                        Return True
                    End If
                Else
                    InCardResult = SmartInCardMngr.RefundCredit(frmMain.NewSmartInCard, dtResultInCardPrePaidTrx.Rows(0).Item("CardID").ToString, sRefundReceipt, sCreditProductList, Convert.ToDouble(frmMain.dInCardPrepaidTopupValue))
                End If


                ' An empty result skips parsing and returns False.
                If InCardResult <> "" Then
                    Dim dataSet As New DataSet()
                    Dim fileStream As StringReader = New StringReader(InCardResult)

                    dataSet.ReadXml(fileStream)
                    If dataSet.Tables(0).Rows(0).Item("Status") <> "FAIL" Then
                        StoreSuccessResult(drAccsm.Item("documentNO"), InCardResult, "IncardPrepaidTopupRefund")     'v2.1.79(ST)

                        Dim drInCardTopUp As DataRow
                        Dim AcCSMInCardPrePaidTrxTableAdapter As New FNBDataSetTableAdapters.AcCSMInCardPrePaidTrxTableAdapter
                        drInCardTopUp = FNBDataSet.AcCSMInCardPrePaidTrx.NewRow
                        drInCardTopUp.BeginEdit()
                        drInCardTopUp.Item("DocumentNo") = drAccsm.Item("DocumentNo").ToString
                        drInCardTopUp.Item("InCardTrxType") = "TOPUP REFUND"
                        drInCardTopUp.Item("InCardNo") = frmMain.NewSmartInCard.CardNo
                        drInCardTopUp.Item("InCardOpenCredit") = dataSet.Tables(0).Rows(0).Item("CreditOpening")
                        ' Credit is negated so the row reads as an outflow: a returned Credit of
                        ' 30 is saved as -30, while the opening and balance values are kept as
                        ' returned.
                        drInCardTopUp.Item("InCardCredit") = dataSet.Tables(0).Rows(0).Item("Credit") * -1
                        drInCardTopUp.Item("InCardCreditBalance") = dataSet.Tables(0).Rows(0).Item("CreditBalance")
                        drInCardTopUp.Item("InCardCreditApprovalNo") = dataSet.Tables(0).Rows(0).Item("ApprovalNo")
                        drInCardTopUp.EndEdit()
                        FNBDataSet.AcCSMInCardPrePaidTrx.Rows.Add(drInCardTopUp)
                        AcCSMInCardPrePaidTrxTableAdapter.Update(FNBDataSet.AcCSMInCardPrePaidTrx)

                        Cursor = Cursors.Default
                        ' Clearing the refund flag and amount marks this refund as done.
                        frmMain.isInCardPrepaidTopupRefund = False
                        frmMain.dInCardPrepaidTopupValue = 0.0
                        Return True
                    Else
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Member Credit Refund"
                        frmIncardProcess.ProcessResult(InCardResult)
                        Application.DoEvents()
                        Cursor = Cursors.Default
                        Return False
                    End If
                Else
                    Cursor = Cursors.Default
                    Return False
                End If
            Else
                Cursor = Cursors.Default
                Return False
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            CatchError(99004, "Member Process Error", "IncardPrepaidTopUpVoid() - " + ex.Message)
            Return False
        End Try
    End Function

End Class
