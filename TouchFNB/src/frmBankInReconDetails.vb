' Records one bank-in reconciliation entry against a cash document, then refreshes that document's
' totals on the parent reconciliation screen. The caller sets sDocumentNo, SalesDate,
' TotalCollectionAmount, OutstandingAmount and Begintime before the form loads, because Load
' copies them into labels. As amounts are typed, CalculateAmount shows the excess or short against
' the negated outstanding figure. Save checks the remarks, inserts a detail row under the next
' ItemNo through a stored procedure, and then UpdateAmount re-sums every detail row, writes the
' totals to the master row in both frmBankInRecon's binding source and the database, and reloads
' the child grid.
Imports DevExpress.XtraEditors
Public Class frmBankInReconDetails

    Public sDocumentNo As String
    Public SalesDate As Date
    Public TotalCollectionAmount As Decimal
    ''' <summary>
    ''' Held with the opposite sign to what is shown: Load and CalculateAmount both negate it, so
    ''' -150 displays and is compared as 150.
    ''' </summary>
    Public OutstandingAmount As Decimal
    ''' <summary>
    ''' Passed to the stored procedure on save as the start time, alongside the save time.
    ''' </summary>
    Public Begintime As DateTime

    Public Sub New()
        InitializeComponent()
        ' Theme colours are applied only when a non-default theme is set.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub


    Private Sub frmBankInReconDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dtActionDate.EditValue = Date.Now
        lblDocumentNo.Text = sDocumentNo
        lblSalesDate.Text = SalesDate.ToString("yyyy - MM - dd")
        ' "HH" is a 24-hour clock.
        lblTime.Text = Date.Now.ToString("HH:mm:ss")
        lblTotalCollectionAmount.Text = TotalCollectionAmount.ToString("F")
        lblOutstandingAmount.Text = (OutstandingAmount * -1).ToString("F")

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closing discards any typed amounts, and the Escape key also routes here.
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click


        ' Only the bank-in amount is required. A petty cash or other amount requires its remark.
        ' These checks test only for empty text, so non-numeric text first fails at CDec inside
        ' the Try.
        If txtBankInAmount.Text = "" Then
            Call ShowWaitDialog("Please Fill in Bank In Amount !", True, "")
            Exit Sub
        End If

        If txtPettyCashAmount.Text <> "" Then
            If txtPettyCashRemark.Text = "" Then
                Call ShowWaitDialog("Please Fill In Petty Cash Remark !", True, "")
                Exit Sub
            End If
        End If

        If txtOtherAmount.Text <> "" Then
            If txtOtherRemark.Text = "" Then
                Call ShowWaitDialog("Please Fill In Mischelleanous Remark !", True, "")
                Exit Sub
            End If
        End If

        Try
            ' The form is disabled while saving so it cannot be submitted twice. It is re-enabled
            ' only in the Catch, because a successful save disposes the form.
            Me.Enabled = False


            ' The next ItemNo is the highest existing one plus one. For example, if the last row
            ' is 3 the new row is 4, and a document with no rows starts at 1.
            Dim dt As DataTable = OpenRemoteSql("Select Top 1 * from AcPOSCashBankInD where DocumentNo = " & stQuotedStr(sDocumentNo) & " order by ItemNo desc")
            Dim inoitemno As Integer = 1

            If dt.Rows.Count > 0 Then
                inoitemno = dt.Rows(0)("ItemNo") + 1
            End If

            Dim sSQL As String = ""

            ' Arguments are positional and must keep the stored procedure's order. Empty amount
            ' boxes are sent as 0, and the cashier and current time fill both the created and
            ' edited fields.
            sSQL = "Exec pfAcPOSCashBankInDAddNew " & stQuotedStr(System.Guid.NewGuid.ToString) & "," & stQuotedStr(sDocumentNo) & "," & stQuotedStr(inoitemno) & ","
            sSQL = sSQL & stSqlDateTime(dtActionDate.EditValue) & "," & stQuotedStr(frmLogin.sCashier) & "," & stQuotedStr(CDec(If(txtBankInAmount.Text = "", 0, txtBankInAmount.Text))) & ","
            sSQL = sSQL & stQuotedStr(txtBankInRemark.Text) & "," & stQuotedStr(CDec(If(txtPettyCashAmount.Text = "", 0, txtPettyCashAmount.Text))) & ","
            sSQL = sSQL & stQuotedStr(txtPettyCashRemark.Text) & "," & stQuotedStr(CDec(If(txtOtherAmount.Text = "", 0, txtOtherAmount.Text))) & "," & stQuotedStr(txtOtherRemark.Text) & ","
            sSQL = sSQL & stQuotedStr(CDec(If(txtLoose.Text = "", 0, txtLoose.Text))) & "," & stSqlDateTime(Begintime) & "," & stSqlDateTime(Date.Now) & ","
            sSQL = sSQL & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Date.Now) & "," & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Date.Now)
            ExecuteRemoteNonQuerySQL(sSQL)

            ' This runs after the insert so that the sums include the new row.
            UpdateAmount()

            Call ShowWaitDialog("Reconcilliation Record Inserted.", True, "")

            Me.Dispose()

        Catch ex As Exception
            Me.Enabled = True
            CatchError(71000, "Error Insert Record", "Save Reconcilliation - " + ex.ToString)
        End Try

    End Sub

    Public Sub UpdateAmount()

        ' An aggregate over no matching rows still returns one row of nulls, which the IsDBNull
        ' checks below turn into 0.
        Dim dtAmount As DataTable = OpenRemoteSql("Select Sum(BankInAmount) as BankInAmount , Sum(PettyCashAmount) as PettyCashAmount, SUM(OtherAmount) as OtherAmount, Sum(LooseChangeAmount) as LooseChangeAmount from AcPOSCashBankInD where DocumentNo = " & stQuotedStr(sDocumentNo) & " ")

        Dim totalbankinamount As Decimal = Convert.ToDecimal(If(IsDBNull(dtAmount.Rows(0)("BankInAmount")), 0, dtAmount.Rows(0)("BankInAmount")))
        Dim totalpettycashamount As Decimal = Convert.ToDecimal(If(IsDBNull(dtAmount.Rows(0)("PettyCashAmount")), 0, dtAmount.Rows(0)("PettyCashAmount")))
        Dim totalotheramount As Decimal = Convert.ToDecimal(If(IsDBNull(dtAmount.Rows(0)("OtherAmount")), 0, dtAmount.Rows(0)("OtherAmount")))
        Dim totallooseamount As Decimal = Convert.ToDecimal(If(IsDBNull(dtAmount.Rows(0)("LooseChangeAmount")), 0, dtAmount.Rows(0)("LooseChangeAmount")))

        ' Loose change is summed and stored but left out of the reconciliation total. For example,
        ' collection 500 and recon 450 give an outstanding amount of -50, which Load later shows
        ' as 50.
        Dim totalreconamount As Decimal = totalbankinamount + totalpettycashamount + totalotheramount
        Dim outstandiingamount As Decimal = totalreconamount - TotalCollectionAmount

        ' Moving Position makes Current the master row for this document, so the edit below lands
        ' on it.
        Dim iRow As Integer = frmBankInRecon.AcPOSCashBankInMBindingSource.Find("DocumentNO", sDocumentNo)
        frmBankInRecon.AcPOSCashBankInMBindingSource.Position = iRow
        Dim dr As DataRow = CType(frmBankInRecon.AcPOSCashBankInMBindingSource.Current, DataRowView).Row
        ' The bound row is edited in memory so the parent screen shows the new totals at once. The
        ' same values are then written to the database.
        dr.BeginEdit()
        dr("CashAmountUpdateDate") = Today.Date
        dr("CashAmountUpdateDateTime") = Date.Now
        dr("CashAmount") = TotalCollectionAmount.ToString("F")
        dr("TotalBankInAmount") = totalbankinamount.ToString("F")
        dr("TotalPettyCashAmount") = totalpettycashamount.ToString("F")
        dr("TotalOtherAmount") = totalotheramount.ToString("F")
        dr("TotalLooseChangeAmount") = totallooseamount.ToString("F")
        dr("TotalReconAmount") = totalreconamount.ToString("F")
        dr("OutstandingAmount") = outstandiingamount.ToString("F")
        dr("EditBy") = frmLogin.sCashier
        dr("EditDate") = Date.Now
        dr.EndEdit()

        ' Placeholder {1} is reused, so EditDate equals CashAmountUpdateDateTime. Amounts are sent
        ' as quoted two-decimal "F" strings.
        Dim sSqlMUpdate As String = String.Format(" Update AcPOSCashBankInM " & _
                                                 " set CashAmountUpdateDate = {0} ,CashAmountUpdateDateTime = {1}, CashAmount={2}, TotalBankInAmount={3}, TotalPettyCashAmount = {4} ," & _
                                                 "TotalOtherAmount = {5}, TotalLooseChangeAmount={6}, TotalReconAmount={7}, OutstandingAmount = {8} ," & _
                                                 "EditBy = {9}, EditDate={1} Where DocumentNO = {10}", _
                                                 stSqlDateTime(Today.Date), _
                                                 stSqlDateTime(Date.Now), _
                                                 stQuotedStr(TotalCollectionAmount.ToString("F")), _
                                                 stQuotedStr(totalbankinamount.ToString("F")), _
                                                 stQuotedStr(totalpettycashamount.ToString("F")), _
                                                 stQuotedStr(totalotheramount.ToString("F")), _
                                                 stQuotedStr(totallooseamount.ToString("F")), _
                                                 stQuotedStr(totalreconamount.ToString("F")), _
                                                 stQuotedStr(outstandiingamount.ToString("F")), _
                                                 stQuotedStr(frmLogin.sCashier), _
                                                 stQuotedStr(sDocumentNo))


        ExecuteRemoteNonQuerySQL(sSqlMUpdate)

        ' The child grid is refilled from the database in ItemNo order so that it includes the new
        ' entry.
        Dim dtDDel As DataTable = OpenRemoteSql("Select * From AcPOSCashBankInD where DocumentNO = " & stQuotedStr(sDocumentNo) & " Order By ItemNo Asc")
        frmBankInRecon.dgReconChild.DataSource = dtDDel

    End Sub

    ''' <summary>
    ''' One handler covers all four amount boxes, so any change recalculates the excess or short.
    ''' </summary>
    Private Sub txtBankInAmount_TextChanged(sender As Object, e As EventArgs) Handles txtBankInAmount.TextChanged, txtLoose.TextChanged, txtPettyCashAmount.TextChanged, txtOtherAmount.TextChanged
        CalculateAmount()
    End Sub

    Public Sub CalculateAmount()

        ' A lone "-" typed at the start of a negative number cannot convert, so recalculation
        ' waits until more is typed.
        If txtBankInAmount.Text = "-" Or txtPettyCashAmount.Text = "-" Or txtOtherAmount.Text = "-" Or txtLoose.Text = "-" Then
            Exit Sub
        End If


        ' Any empty or non-numeric text counts as 0, the same as for the other three boxes.
        Dim BankInAmount As Decimal = If(txtBankInAmount.Text <> "-" AndAlso IsNumeric(txtBankInAmount.Text) = False, 0, txtBankInAmount.Text)
        Dim PettyCashAmount As Decimal = If(txtPettyCashAmount.Text = "" OrElse Not IsNumeric(txtPettyCashAmount.Text), 0, txtPettyCashAmount.Text)
        Dim OtherAmount As Decimal = If(txtOtherAmount.Text = "" OrElse Not IsNumeric(txtOtherAmount.Text), 0, txtOtherAmount.Text)
        Dim LooseAmount As Decimal = If(txtLoose.Text = "" OrElse Not IsNumeric(txtLoose.Text), 0, txtLoose.Text)
        ' For example, outstanding -1000 gives an expected 1000. Bank-in 900, petty cash 50 and
        ' loose change 20 leave 30, which is labelled "Short". A negative result would be labelled
        ' "Excess".
        Dim ExcessShortAmount As Decimal = (OutstandingAmount * -1) - BankInAmount - PettyCashAmount - OtherAmount - LooseAmount


        If ExcessShortAmount = 0 Then
            txtExcessShort.Properties.AdvancedModeOptions.Label = "-"
        ElseIf ExcessShortAmount < 0 Then
            txtExcessShort.Properties.AdvancedModeOptions.Label = "Excess"
        Else
            txtExcessShort.Properties.AdvancedModeOptions.Label = "Short"
        End If

        txtExcessShort.Text = ExcessShortAmount.ToString("F")


    End Sub

    Private Sub frmBankInReconDetails_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape closes the form in the same way as the Close button.
                btnClose_Click(sender, e)
        End Select
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ' Opens the on-screen keyboard under this title.
        ShowKeyboard("Bank In Reconcilation", False)
    End Sub

End Class
