' Checks a terminal's counted cash against its recorded transactions for a chosen time range, and
' saves the result as a closed session record. The check balance button first verifies user access
' and the date range, then CheckBalance runs one aggregate query and fills the summary boxes. That
' query runs on the login database when the shift is found there; otherwise it runs on whichever
' database from drConnectionSuccessList GetConnectoinStringForshiftNO finds holding the shift.
' Later boxes are computed from the text of earlier ones, so the fill order matters. Save
' recomputes the cash total, copies the form into the current AcCshCnt row, writes header and
' detail tables and reloads the list.
Imports SmartIMSConnectionLib

Imports System.IO.File
Imports System.IO.Directory

Partial Public Class frmCashCount
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every subquery filters on the terminal in txtTerminal and on DocumentTime or DepositTime
    ''' between the start and end pickers. Each sum is wrapped in IsNull(...,0), so the single
    ''' returned row holds zeros rather than nulls when nothing matches.
    ''' </summary>
    Private Sub CheckBalance()

        ' CashReceived is CASH payments with no deposit number on closed sales, less the change
        ' given on closed sales not retrieved by another terminal. The Deposit columns take
        ' payments that carry a deposit number, and the Paid columns narrow those to deposit
        ' transactions. PreviousDeposit takes deposit documents dated inside the range whose
        ' payment time falls outside it.
        Dim sSql As String = " Select (Select IsNull(Sum(Amount),0) from AcCshInOut where Terminal = " & stQuotedStr(txtTerminal.Text) & " and CshInOut='I' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as TotCashIn," & _
                          "(Select IsNull(Sum(Amount),0) from AcCshInOut where Terminal = " & stQuotedStr(txtTerminal.Text) & " and CshInOut='O' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as TotCashOut," & _
                          "(Select IsNull(Sum(b.Amount),0)- (Select IsNull(Sum(Change),0) From Accsm Where DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and Status = 'C' and IsNull(RetrieveByTerminal,'') = '' and  Terminal = " & stQuotedStr(txtTerminal.Text) & ") from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno  and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'CASH' and b.Terminal = " & stQuotedStr(txtTerminal.Text) & " and a.Status = 'C' and IsNull(b.DepositNo,'') = '' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as CashReceived," & _
                          "(Select IsNull(Sum(Card-IsNull(DepositCard,0)),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and Status = 'C' and IsDepositVoid='N'  and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and IsDepositRefund = 'N') as CardReceived," & _
                          "(Select IsNull(Sum(Other-IsNull(DepositOther,0)),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and Status = 'C' and IsDepositVoid='N'  and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and IsDepositRefund = 'N') as OtherReceived," & _
                          "(Select IsNull(Sum(CentBalance),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and IsNull(RetrieveByTerminal,'') = '' and  Status = 'C' and IsDepositVoid='N' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as CentBalance," & _
                          "(Select IsNull(Sum(NetAmount),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and IsNull(RetrieveByTerminal,'') = '' and Status = 'C' and IsDepositVoid='N' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & ") as TotalSales," & _
                          "(Select IsNull(Sum(BankCharges),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and Status = 'C' and IsDepositVoid='N' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and BankChargesType='Card') as BankChargeCard," & _
                         "(Select IsNull(Sum(BankCharges),0) from AcCSM where Terminal = " & stQuotedStr(txtTerminal.Text) & " and Status = 'C' and IsDepositVoid='N' and DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and BankChargesType='Cash') as BankChargeCash," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and IsNull(b.DepositNo,'') <> ''   and  a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'CASH' and b.terminal = " & stQuotedStr(txtTerminal.Text) & " and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositCash," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno  and  b.DepositNo <> ''  and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'CARD' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositCard," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno  and  b.DepositNo <> ''  and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'OTHER' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositOther," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'C' and a.IsDepositVoid ='N' and b.DepositNo <> '' and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'CARD' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositCardPaid," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'C' and a.IsDepositVoid ='N' and b.DepositNo <> '' and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'CASH' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositCashPaid," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'C' and a.IsDepositVoid ='N' and b.DepositNo <> '' and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.PaymentType = 'OTHER ' and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and a.IsDepositRefund = 'N') as DepositOtherPaid," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'O' and a.IsDepositVoid ='N' and b.DepositNo <> '' and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and b.DepositTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & "  and a.IsDepositRefund = 'N') as DepositPaid," & _
                          "(Select IsNull(Sum(b.Amount),0) from AcCSM a , AcCSMPayment b Where a.Documentno = b.Documentno and a.Status = 'C' and a.IsDepositVoid ='N' and a.IsDepositTransaction = 'Y' and a.Terminal = " & stQuotedStr(txtTerminal.Text) & " and a.DocumentTime between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & " and b.DepositTime not between " & stSqlDateTime(dtpStaTime.DateTime) & " and " & stSqlDateTime(dtpEndTime.DateTime) & "  and a.IsDepositRefund = 'N') as PreviousDeposit"

        Dim DA As SqlClient.SqlDataAdapter
        Dim DT As New DataTable

        Try
            ' The shift lookup decides which database answers the query. If no database from the
            ' list holds the shift, the helper returns an empty string, and the adapter's Fill
            ' then throws into the Catch below.
            If OpenSql("Select ShiftNo From SysTerminalCounterShiftHist Where ShiftNo = " & stQuotedStr(txtShiftNo.Text)).Rows.Count > 0 Then

                DA = New SqlClient.SqlDataAdapter(sSql, frmLogin.ConnectionString)

            Else
                DA = New SqlClient.SqlDataAdapter(sSql, GetConnectoinStringForshiftNO(txtShiftNo.Text))
            End If

            ' Fill opens and closes the connection itself, so no explicit Open or Close is needed
            ' here.
            DA.Fill(DT)
            DA.Dispose()

            ' When bGetOpeningAmt is false, the default opening amount replaces whatever the box
            ' held; otherwise the box keeps its current value.
            If Not bGetOpeningAmt Then
                txtOpeningAmt.Text = FormatNumber(DefaultSetting.fOpeningAmt.ToString, 2)
            End If

            ' The empty-string checks turn a DBNull cell into "0.00". FormatNumber with no digit
            ' count uses the system's default number of decimals.
            If DT.Rows(0).Item("BankChargeCash").ToString = "" Then
                txtBankChargesCash.Text = "0.00"
            Else
                txtBankChargesCash.Text = FormatNumber(DT.Rows(0).Item("BankChargeCash")).ToString

            End If

            If DT.Rows(0).Item("BankChargeCard").ToString = "" Then
                txtBankChargesCard.Text = "0.00"
            Else
                txtBankChargesCard.Text = FormatNumber(DT.Rows(0).Item("BankChargeCard")).ToString
            End If

            If DT.Rows(0).Item("TotCashIn").ToString = "" Then
                txtCashIn.Text = "0.00"
            Else
                txtCashIn.Text = FormatNumber(DT.Rows(0).Item("TotCashIn")).ToString
            End If

            If DT.Rows(0).Item("TotCashOut").ToString = "" Then
                txtCashOut.Text = "0.00"
            Else
                txtCashOut.Text = FormatNumber(DT.Rows(0).Item("TotCashOut")).ToString
            End If

            ' The cash bank charge is added onto cash received, so txtBankChargesCash must already
            ' be filled above. For example, 500 received plus a 2.50 charge gives 502.50. The
            ' empty branch uses CDbl(...).ToString, so "0.00" becomes "0" unformatted.
            If DT.Rows(0).Item("CashReceived").ToString = "" Then
                txtCashReceived.Text = CDbl(txtBankChargesCash.Text).ToString
            Else
                txtCashReceived.Text = FormatNumber(CDbl(DT.Rows(0).Item("CashReceived")) + CDbl(txtBankChargesCash.Text)).ToString
            End If

            ' Same pattern for card, relying on txtBankChargesCard having been set first.
            If DT.Rows(0).Item("CardReceived").ToString = "" Then
                txtCardReceived.Text = CDbl(txtBankChargesCard.Text).ToString
            Else
                txtCardReceived.Text = FormatNumber(CDbl(DT.Rows(0).Item("CardReceived")) + CDbl(txtBankChargesCard.Text)).ToString
            End If

            If DT.Rows(0).Item("OtherReceived").ToString = "" Then
                txtOtherReceived.Text = "0.00"
            Else
                txtOtherReceived.Text = FormatNumber(CDbl(DT.Rows(0).Item("OtherReceived"))).ToString
            End If

            If DT.Rows(0).Item("TotalSales").ToString = "" Then
                txtTotalSales.Text = "0.00"
            Else
                txtTotalSales.Text = FormatNumber(CDbl(DT.Rows(0).Item("TotalSales"))).ToString
            End If

            If DT.Rows(0).Item("CentBalance").ToString = "" Then
                txtRoundAdj.Text = "0.00"
            Else
                txtRoundAdj.Text = FormatNumber(CDbl(DT.Rows(0).Item("CentBalance"))).ToString
            End If

            If DT.Rows(0).Item("DepositCash").ToString = "" Then
                txtDepositCash.Text = "0.00"
            Else
                txtDepositCash.Text = FormatNumber(CDbl(DT.Rows(0).Item("DepositCash"))).ToString
            End If

            If DT.Rows(0).Item("DepositCard").ToString = "" Then
                txtDepositCard.Text = "0.00"
            Else
                txtDepositCard.Text = FormatNumber(DT.Rows(0).Item("DepositCard")).ToString
            End If

            If DT.Rows(0).Item("DepositOther").ToString = "" Then
                txtDepositOther.Text = "0.00"
            Else
                txtDepositOther.Text = FormatNumber(DT.Rows(0).Item("DepositOther")).ToString
            End If

            If DT.Rows(0).Item("PreviousDeposit").ToString = "" Then
                txtPreviousDeposit.Text = "0.00"
            Else
                txtPreviousDeposit.Text = FormatNumber(DT.Rows(0).Item("PreviousDeposit")).ToString
            End If


            ' The card and other totals add the deposits collected by that method to the ordinary
            ' receipts.
            txtTotalCardReceived.Text = FormatNumber(CDbl(txtCardReceived.Text) + CDbl(txtDepositCard.Text), 2)
            txtTotalOtherReceived.Text = FormatNumber(CDbl(txtOtherReceived.Text) + CDbl(txtDepositOther.Text), 2)
            ' The net deposit is deposits taken in the range less those already settled by closed
            ' deposit transactions. For example, cash 100 + card 50 + other 0 − card paid 20 −
            ' cash paid 30 gives 100.00.
            txtDeposit.Text = FormatNumber(CDbl(txtDepositCash.Text) + CDbl(txtDepositCard.Text) + CDbl(txtDepositOther.Text) - CDbl(DT.Rows(0).Item("DepositCardPaid")) - CDbl(DT.Rows(0).Item("DepositCashPaid")) - CDbl(DT.Rows(0).Item("DepositOtherPaid")), 2)
            ' Expected drawer cash is opening + cash in − cash out + cash received + deposit cash.
            ' For example, 200 + 50 − 20 + 502.50 + 100 gives 832.50.
            txtTotalCashReceived.Text = FormatNumber(CDbl(txtOpeningAmt.Text) + CDbl(txtCashIn.Text) - CDbl(txtCashOut.Text) + CDbl(txtCashReceived.Text) + CDbl(txtDepositCash.Text)).ToString
            ' The net total is built from the sales side instead: total sales, rounding
            ' adjustment, both bank charges and net deposit, less previous deposits, on top of the
            ' opening and cash in/out.
            txtNetTotal.Text = FormatNumber(CDbl(txtOpeningAmt.Text) + CDbl(txtCashIn.Text) - CDbl(txtCashOut.Text) + CDbl(txtTotalSales.Text) + CDbl(txtRoundAdj.Text) + CDbl(txtBankChargesCard.Text) + CDbl(txtBankChargesCash.Text) + CDbl(txtDeposit.Text) - CDbl(txtPreviousDeposit.Text)).ToString
            ' An empty count is set to "0" so that the CDbl below does not throw.
            If String.IsNullOrEmpty(txtCountTotal.Text) Then
                txtCountTotal.Text = "0"
            End If

            ' Balance is counted minus expected, so a negative value means the drawer is short.
            ' For example, a count of 830 against 832.50 gives -2.50.
            txtBalance.Text = FormatNumber(CDbl(txtCountTotal.Text) - CDbl(txtTotalCashReceived.Text)).ToString


        Catch ex As Exception
            ' Any failure is reported under code 50026. Boxes filled before the failing step keep
            ' their new values.
            CatchError(50026, "Error Check Balance", ex.Message)
        End Try

        DT.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a SQL Server connection string from each row of drConnectionSuccessList and returns
    ''' the first one whose SysTerminalCounterShiftHist contains the shift, or an empty string when
    ''' none does. There is no Try here, so a database that cannot be reached stops the search and
    ''' the exception goes to the caller.
    ''' </summary>
    Function GetConnectoinStringForshiftNO(ShiftNo As String) As String

        For Each DR In drConnectionSuccessList

            ' Each row supplies the instance, database, user and password columns used to build
            ' its connection string.
            Dim ConnectionString As String = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", DR("POSDatabaseInstance"), DR("POSDatabaseName"), DR("POSDatabaseUsername"), DR("POSDatabasePassword"))
            Dim sSql As String = "Select ShiftNo From SysTerminalCounterShiftHist Where ShiftNo = " & stQuotedStr(ShiftNo)
            Dim DA As SqlClient.SqlDataAdapter

            DA = New SqlClient.SqlDataAdapter(sSql, ConnectionString)

            Dim DT As New DataTable
            DT.Clear()
            DA.Fill(DT)
            DA.Dispose()
            If DT.Rows.Count > 0 Then
                Return ConnectionString
            End If

        Next

        Return ""

    End Function

    ''' <summary>
    ''' Me.Validate runs first so that the focused box's Validating and Validated handlers commit
    ''' its text. CalculateTotalCashReceived then refreshes the total before it is copied into the
    ''' row.
    ''' </summary>
    Private Sub Save()

        Try
            Me.Validate()
            CalculateTotalCashReceived()
            ' Requires a current row in BSAcCshCnt; if there is none, the edit below throws and
            ' the Catch reports it.
            Dim DR As DataRow = CType(BSAcCshCnt.Current, DataRowView).Row
            With DR
                .BeginEdit()
                ' The record is stamped as a closed Session. Start and end times come from the
                ' pickers the balance check locked, so the saved range matches the queried one.
                .Item("Type") = "Session"
                .Item("DefaultType") = "Session"
                .Item("ShiftNo") = txtShiftNo.Text
                .Item("Terminal") = txtTerminal.Text
                .Item("CashierId") = txtCashier.Text
                ' Text values are assigned to the row's columns, and ADO.NET converts them to each
                ' column's type. Text that cannot be converted throws into the Catch.
                .Item("CountTotal") = txtCountTotal.Text
                .Item("OpeningAmt") = txtOpeningAmt.Text
                .Item("Balance") = txtBalance.Text
                .Item("CashIn") = txtCashIn.Text
                .Item("CashOut") = txtCashOut.Text
                .Item("CashReceived") = txtCashReceived.Text
                .Item("TotalCashCollect") = txtTotalCashReceived.Text
                .Item("StartDateTime") = dtpStaTime.DateTime
                .Item("EndDateTime") = dtpEndTime.DateTime
                .Item("IsClosed") = "Y"
                .EndEdit()
            End With
            ' Both binding sources end their pending edits so that grid changes reach the DataSet
            ' before the adapters send it.
            BSAcCshCnt.EndEdit()
            BSAcCshCntD.EndEdit()

            ' The header table is written before the detail table.
            Call AcCshCntTableAdapter.Update(FNBDataSet.AcCshCnt)
            Call TAAcCshCntD.Update(FNBDataSet.AcCshCntD)
            ' Runs only after both updates succeed, because an exception in either update skips
            ' straight to the Catch.
            Call UpdateLastDocNo(DefaultSetting.sTerminal, "CBCNT")
            ' This update touches every AcCshCnt row whose CountTotal is null, not just the one
            ' saved here.
            OpenSql("update Accshcnt Set CountTotal  = 0 Where CountTotal Is Null")

            ' Selection index 0 reloads the list through FillByMonth; any other selection reloads
            ' everything.
            If cboRecord.SelectedIndex = 0 Then
                AcCshCntTableAdapter.FillByMonth(FNBDataSet.AcCshCnt)
            Else
                AcCshCntTableAdapter.Fill(FNBDataSet.AcCshCnt)
            End If
            ' Mono leaves no row current after the refill, and the boxes bound to it then fail the
            ' validation that Close runs, so the screen would not close.
            BSAcCshCnt.MoveFirst()
        Catch ex As Exception
            ' Reported under code 50025, which distinguishes it from CheckBalance's 50026 that
            ' shares the same message text.
            CatchError(50025, "Error Check Balance", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The sender is cast to TextBox, so one handler can serve several quantity boxes. An emptied
    ''' box becomes "0", and any validated change resets the count total to "0".
    ''' </summary>
    Private Sub txtQty100_Validated(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim txtBox As TextBox
        txtBox = CType(sender, TextBox)

        If txtBox.Text = "" Then txtBox.Text = "0"

        txtCountTotal.Text = "0"
    End Sub

    ''' <summary>
    ''' Access code "10031" is checked before anything else. Once the range is valid the pickers are
    ''' disabled, so the range cannot change between the balance check and Save.
    ''' </summary>
    Private Sub btnCheckBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckBalance.Click

        If CheckUserAccess("10031") = False Then Exit Sub

        If CheckIsCorrectDateTime() = True Then
            dtpStaTime.Enabled = False
            dtpEndTime.Enabled = False
        Else
            ShowWaitDialog("Please Correct your Date And Time, End Date And Time must greater than Start Date And Time ", True, "")
            Exit Sub
        End If


        ' CheckDateTime runs before the balance query reads the pickers.
        CheckDateTime()
        CheckBalance()

    End Sub

    ''' <summary>
    ''' Validating fires before Validated, so the text passes through CheckIsNumeric before the
    ''' Validated handler checks it for emptiness.
    ''' </summary>
    Private Sub txtQty100_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
        Dim txtbox As TextBox
        txtbox = CType(sender, TextBox)
        txtbox.Text = CheckIsNumeric(txtbox.Text)

    End Sub

End Class
