' Builds and maintains daily cash bank-in reconciliation records for the counter in
' DefaultSetting.sUpCounter, comparing cash collected on each business date with the bank-in,
' petty cash and other amounts recorded against it. On load, three steps run in a fixed order:
' master rows are created for any sales date that has none, all master rows for the counter are
' loaded into AcPOSCashBankInMBindingSource, and every row not yet Closed has its totals
' recomputed and written both to that bound row and to the remote AcPOSCashBankInM table. The
' binding source is the shared state: the date and status filters, the grid click, the close
' action and the details dialog all work on its Current row. Closing a record marks it Closed on
' the server first, then locally, then retries the posting procedure until it succeeds or the user
' stops. A download panel copies the last 30 days of master and detail rows from the SmartCommand
' source into the local database.
Imports System.Data.SqlClient
Imports SmartIMSConnectionLib
Public Class frmBankInRecon
    Dim POSServer_SQLClient As SqlConnection
    Dim drConnectionSuccessList As New List(Of DataRow)
    Dim drConnectionFailList As New List(Of DataRow)
    Dim dtAcPOSCashBankInM As New DataTable

    ''' <summary>
    ''' Theme colours are applied only when the system theme is not "Default"; otherwise the
    ''' designer colours stay in place.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Not DefaultSetting.sSysTheme = "Default" Then
            LoadCustomTheme()
        End If
    End Sub
    ''' <summary>
    ''' Colours are taken from ThemeLibrary by role: the top-panel colour for the header and the
    ''' hide button, PanelType1 for the three content panels, and ActionButton for the two
    ''' reconciliation buttons.
    ''' </summary>
    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        btnHideDownload.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlDownloadRecords.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlReconMainTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlBankInReconChild.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnNewReconcilation.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCloseReconcilation.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        ' Only the close button gets a white fore colour on top of its themed background.
        btnCloseReconcilation.ForeColor = Color.White
    End Sub
    Private Sub frmBankInRecon_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The default filter range runs from 30 days ago to today; FilterMRecrods later reads
        ' these editors back as dd-MM-yyyy text.
        dtDateFilterStart.EditValue = Date.Today.AddDays(-30)
        dtDateFilter.EditValue = Date.Today
        Try
            ' The order matters: masters must exist before they are loaded, and
            ' UpdateOpenBankRecon locates rows inside the binding source, so it needs the loaded
            ' data. Each step disposes the form itself on failure and returns False, so Return
            ' only stops the remaining steps.
            If Not CreateTodayReconcilation() Then Return
            If Not LoadMainRecordtoDatatable() Then Return
            If Not UpdateOpenBankRecon() Then Return
        Catch ex As Exception
            InsertError(20001, "Error Loading Records", ex.ToString)
            ShowWaitDialog("Fail to Load Records from Server, Please try again later.", True, "")
            Me.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Finds every distinct DocumentDate in Accsm for this counter that has no AcPOSCashBankInM row
    ''' with a matching BusinessDate, oldest first, and creates an "Open" master for each one. For
    ''' example, if sales exist on three days and only the first has a master, two masters are
    ''' created, in date order.
    ''' </summary>
    Function CreateTodayReconcilation() As Boolean
        Try
            'Checking for missing Reconcilation for Pasts Days
            ShowWaitDialog("Creating Records in Server.......", False, "")
            Dim dtCreateReconMain As DataTable = OpenRemoteSql(" Select DocumentDate from Accsm where not DocumentDate in (Select Businessdate from AcPOSCashBankInM where AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & " ) and AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & "  Group by Documentdate order by DocumentDate asc ")
            For Each dr As DataRow In dtCreateReconMain.Rows
                Dim dtDocumentDate As Date = dr!DocumentDate
                Dim sSQLCommand As String = ""
                ' GetLastDocNo is read before the insert and UpdateLastDocNo runs after it for
                ' every row, so each new master receives the next "BIR" number for the terminal.
                ' If the insert throws, the counter is not advanced. The parameters are the
                ' document number, business date, location, terminal, cashier, today's date and
                ' the current time, followed by the status and seven zero values.
                sSQLCommand = "Exec pfAcPOSCashBankInMAddNew " & stQuotedStr(GetLastDocNo(DefaultSetting.sTerminal, "BIR")) & "," & stSqlDateTime(dtDocumentDate) & "," & stQuotedStr(DefaultSetting.sUpCounter) & "," & stQuotedStr(DefaultSetting.sTerminal) & "," & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Today.Date) & ","
                sSQLCommand &= stSqlDateTime(Date.Now) & "," & stQuotedStr("Open") & ",0,0,0,0,0,0,0,"
                sSQLCommand &= stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Date.Now) & "," & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(Date.Now)
                ExecuteRemoteNonQuerySQL(sSQLCommand)
                UpdateLastDocNo(DefaultSetting.sTerminal, "BIR")
            Next
            CloseWaitDialog(Nothing)
            Return True
        Catch ex As Exception
            CloseWaitDialog(Nothing)
            InsertError(20001, "Error Creating Records", "CreateTodayReconcilation() - " & ex.ToString)
            ShowWaitDialog("Fail to Create Records In Server, Please try again later.", True, "")
            Me.Dispose()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Recomputes the totals of every master that is not Closed. Cash collected comes from the
    ''' sales and deposit tables, and the bank-in figures come from the sums of the detail rows.
    ''' Each result is written to the matching bound row and then to the remote master.
    ''' </summary>
    Function UpdateOpenBankRecon() As Boolean
        'Function to Update CashAmount,BankInAmount,PettyCashAmount,MiscellaneousAmount,LooseChangeAmount,
        'TotalReconAmount,DifferenceAmount in Backend
        Try
            ShowWaitDialog("Updating Records......", False, "")
            Dim dt As DataTable
            ' The filter is cleared so that Find below can reach every loaded row, including rows
            ' outside the current date or status filter; FilterMRecrods restores it at the end.
            AcPOSCashBankInMBindingSource.Filter = ""
            SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            ' The socket instance is initialised and logged in before any SmartCommand in this
            ' method runs.
            SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
            Dim SQLResultTable As SmartAccErrMsgList
            ' A single error list is shared by every SmartCommand below; its Count is checked
            ' once, after the loop.
            SQLResultTable = New SmartAccErrMsgList
            Dim sSQLCommand As String
            sSQLCommand = "Select * from AcPOSCashBankInM where Status <> 'Closed' And AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter)
            Dim sc As New SmartCommand(sSQLCommand)
            dt = sc.ExecuteDataTable(SQLResultTable)
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim dtBusinessDate As Date = dr!BusinessDate

                    ' The two zero-amount placeholder rows carry the business date, so the grouped
                    ' result always has exactly one row, even on a day with no sales, and Rows(0)
                    ' below exists. The total is the CASH payments on non-deposit sales of that
                    ' date, plus CASH deposit payments dated that day, minus all AmountChange of
                    ' that day's sales. For example, 300 in cash payments, a 50 cash deposit and
                    ' 20 in change give 330.
                    Dim sSqlCommandbyDate = String.Format("Select ISNUll(Sum(Amount) - Sum(AmountChange),0) as TotalCashCollection , A.DocumentDate as BusinessDate
                                                          From
                                                          (
                                                          Select 0 as Amount , {1} as DocumentDate, 0 as AmountChange

                                                          Union All
                                                        
                                                          Select AP.Amount , DocumentDate, 0 as AmountChange
                                                          from AcCSMPayment AP 
                                                          Left Join AcCSM A on AP.DocumentNo = A.DocumentNo
                                                          Left Join AcPayment P on Ap.AcPaymentCode = P.AcPaymentCode 
                                                          where A.IsDepositTransaction = 'N' and p.PaymentType = 'CASH' and A.AcLocationID = {0} and DocumentDate = {1}

                                                          Union All

                                                          Select Amount, DepositDate, 0 as AmountChange
                                                          From AcCSMPaymentDeposit APD
                                                          Left Join AcCSMDeposit A on APD.DocumentNo = A.DocumentNo
                                                          Left Join Acpayment P on APD.AcPaymentCode = p.AcPaymentCode 
                                                          where P.PaymentType = 'CASH' and A.AcLocationID = {0} and DepositDate = {1}
                                                      
                                                          Union All
                                                     
                                                          Select 0 as AmountChange , {1} as DocumentDate , 0

                                                          Union All
                                                      
                                                          Select 0 , DocumentDate, AmountChange 
                                                          from AcCSM 
                                                          where AcLocationID = {0} and DocumentDate = {1}

                                                          ) a
                                                          Group by A.DocumentDate", stQuotedStr(DefaultSetting.sUpCounter), stSqlDateTime(dtBusinessDate))
                    Dim scbyDate As New SmartCommand(sSqlCommandbyDate)
                    Dim dtbyDate As DataTable = scbyDate.ExecuteDataTable(SQLResultTable)
                    ' With no detail rows, each SUM returns one row of NULLs, which the IsDBNull
                    ' checks below turn into 0.
                    Dim scBankIn As New SmartCommand(String.Format("Select Sum(BankInAmount) as BankInAmount , Sum(PettyCashAmount) As PettyCashAmount, SUM(OtherAmount) As OtherAmount, Sum(LooseChangeAmount) As LooseChangeAmount from AcPOSCashBankInD where DocumentNo = {0}  ", stQuotedStr(dr!DocumentNo)))
                    Dim dtBankIn As DataTable = scBankIn.ExecuteDataTable(SQLResultTable)
                    'Declare Variable
                    Dim dCashAmount As Decimal = CDec(If((IsDBNull(dtbyDate.Rows(0)!TotalCashCollection)), 0, dtbyDate.Rows(0)!TotalCashCollection))
                    Dim dBankIn As Decimal = CDec(If((IsDBNull(dtBankIn.Rows(0)!BankInAmount)), 0, dtBankIn.Rows(0)!BankInAmount))
                    Dim dPettyCash As Decimal = CDec(If((IsDBNull(dtBankIn.Rows(0)!PettyCashAmount)), 0, dtBankIn.Rows(0)!PettyCashAmount))
                    Dim dMisc As Decimal = CDec(If((IsDBNull(dtBankIn.Rows(0)!OtherAmount)), 0, dtBankIn.Rows(0)!OtherAmount))
                    Dim dLoose As Decimal = CDec(If((IsDBNull(dtBankIn.Rows(0)!LooseChangeAmount)), 0, dtBankIn.Rows(0)!LooseChangeAmount))

                    ' Loose change is read and stored but left out of the reconciled total.
                    ' Example: bank-in 450, petty cash 30 and other 10 give a total of 490; with
                    ' cash collected of 500, the outstanding amount is -10.
                    Dim dTotalRecon As Decimal = dBankIn + dPettyCash + dMisc
                    Dim dDifference As Decimal = dTotalRecon - dCashAmount
                    'Update Buffer Table


                    Dim dataRowIndex = AcPOSCashBankInMBindingSource.Find("DocumentNO", dr!DocumentNo)
                    ' Moving Position to the index returned by Find makes Current the master being
                    ' updated; this relies on the filter having been cleared above.
                    AcPOSCashBankInMBindingSource.Position = dataRowIndex
                    Dim row As DataRow = CType(AcPOSCashBankInMBindingSource.Current, DataRowView).Row
                    row.BeginEdit()
                    row("CashAmountUpdateDate") = Date.Today.Date
                    row("CashAmountUpdateDateTime") = Date.Now
                    ' Amounts are stored as fixed-point strings ("F"), which use the current
                    ' culture's default number of decimal digits.
                    row("CashAmount") = dCashAmount.ToString("F")
                    row("TotalBankInAmount") = dBankIn.ToString("F")
                    row("TotalPettyCashAmount") = dPettyCash.ToString("F")
                    row("TotalOtherAmount") = dMisc.ToString("F")
                    row("TotalLooseChangeAmount") = dLoose.ToString("F")
                    row("TotalReconAmount") = dTotalRecon.ToString("F")
                    row("OutstandingAmount") = dDifference.ToString("F")
                    row("EditBy") = frmLogin.sCashier
                    row("EditDate") = Date.Now
                    row.EndEdit()

                    'Update Remote Table
                    Dim sSqlUpdateMaster As String = String.Format(" Update AcPOSCashBankInM  set CashAmountUpdateDate = {0} ,CashAmountUpdateDateTime = {1}, CashAmount={2}, TotalBankInAmount={3}, TotalPettyCashAmount = {4} ,TotalOtherAmount = {5}, TotalLooseChangeAmount={6}, TotalReconAmount={7}, OutstandingAmount = {8} ,EditBy = {9}, EditDate={1} Where DocumentNO = {10}", stSqlDateTime(Date.Today.Date), stSqlDateTime(Date.Now), stQuotedStr(dCashAmount.ToString("F")), stQuotedStr(dBankIn.ToString("F")), stQuotedStr(dPettyCash.ToString("F")), stQuotedStr(dMisc.ToString("F")), stQuotedStr(dLoose.ToString("F")), stQuotedStr(dTotalRecon.ToString("F")), stQuotedStr(dDifference.ToString("F")), stQuotedStr(frmLogin.sCashier), stQuotedStr(dr!DocumentNo))
                    ' The remote update repeats the values just written to the bound row, and
                    ' EditDate reuses the current-time placeholder {1}.
                    Dim scUpdateMaster As New SmartCommand(sSqlUpdateMaster)
                    scUpdateMaster.ExecuteNonQueryCommand(SQLResultTable)
                Next
            End If
            ' Reapplies the date and status filter, clears the detail grid and hides the action
            ' buttons until a row is clicked again.
            FilterMRecrods()
            ' Query errors collected from all commands are reported together, and the method still
            ' returns True.
            If SQLResultTable.Count > 0 Then
                CatchError(99000, "Query-Error", SQLResultTable.Text)
            End If
            CloseWaitDialog(Nothing)
            Return True
        Catch ex As Exception
            CloseWaitDialog(Nothing)
            InsertError(20001, "Error Updating Records", "UpdateOpenBankRecon() - " & ex.ToString)
            ShowWaitDialog("Fail to Update Records In Server, Please try again later.", True, "")
            Me.Dispose()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Replaces the binding source data with every master for this counter, ordered by ascending
    ''' business date.
    ''' </summary>
    Function LoadMainRecordtoDatatable() As Boolean
        Try
            ShowWaitDialog("Loading Data to Table......", False, "")
            Dim dt As DataTable = OpenRemoteSql(" Select * from AcPOSCashBankInM where AcLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & "Order by BusinessDate asc ")
            AcPOSCashBankInMBindingSource.DataSource = dt
            CloseWaitDialog(Nothing)
            Return True
        Catch ex As Exception
            CloseWaitDialog(Nothing)
            InsertError(20001, "Error Loading Records", "LoadMainRecordtoDatatable() - " & ex.ToString)
            ShowWaitDialog("Fail to Load Records from Server, Please try again later.", True, "")
            Me.Dispose()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Clicking the master grid loads the detail rows of the current master, ordered by ItemNo, and
    ''' shows its business date.
    ''' </summary>
    Private Sub dgReconMain_Click(sender As System.Object, e As System.EventArgs) Handles dgReconMain.Click
        If gvSearch.RowCount > 0 Then
            Dim row As DataRow = CType(AcPOSCashBankInMBindingSource.Current, DataRowView).Row
            Dim dt As DataTable = OpenRemoteSql(String.Format("Select * From AcPOSCashBankInD where DocumentNO = {0}  Order By ItemNo Asc", stQuotedStr(row!DocumentNo)))

            lblSalesDate.Text = Convert.ToDateTime(row!BusinessDate).ToString("yyyy-MM-dd")
            dgReconChild.DataSource = dt

            ' Closed masters hide both action buttons, so they cannot be reconciled or closed
            ' again from this form.
            If row!Status = "Closed" Then
                btnCloseReconcilation.Visible = False
                btnNewReconcilation.Visible = False
            Else
                btnCloseReconcilation.Visible = True
                btnNewReconcilation.Visible = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Clears the detail view and removes every filter, so all loaded masters are shown.
    ''' </summary>
    Private Sub btnClear_Click(sender As System.Object, e As System.EventArgs)
        dgReconChild.DataSource = Nothing
        lblSalesDate.Text = "-"
        AcPOSCashBankInMBindingSource.Filter = ""
    End Sub
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs)
        Dim dtFilterStart As Date
        ' If the text does not parse as dd-MM-yyyy, the date stays at its default value,
        ' Date.MinValue.
        Date.TryParseExact(dtDateFilterStart.Text, "dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dtFilterStart)
        Dim dtFilterEnd As Date
        Date.TryParseExact(dtDateFilter.Text, "dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dtFilterEnd)
        ' Filters on the date range alone, inclusive at both ends, without the status condition
        ' that FilterMRecrods adds.
        AcPOSCashBankInMBindingSource.Filter = "BusinessDate Between " & stQuotedStr(dtFilterStart.ToString("yyyy-MM-dd")) & " And " & stQuotedStr(dtFilterEnd.ToString("yyyy-MM-dd"))

    End Sub
    ''' <summary>
    ''' Resets the detail view and hides the action buttons, then filters the masters by the
    ''' inclusive date range plus the cboStatus choice: index 0 means any status, 1 means Open and 2
    ''' means Closed. Any other index leaves the previous filter in place.
    ''' </summary>
    Sub FilterMRecrods()
        dgReconChild.DataSource = Nothing
        lblSalesDate.Text = "-"
        btnNewReconcilation.Visible = False
        btnCloseReconcilation.Visible = False
        Dim dtFilterStart As Date
        Date.TryParseExact(dtDateFilterStart.Text, "dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dtFilterStart)
        Dim dtFilterEnd As Date
        Date.TryParseExact(dtDateFilter.Text, "dd-MM-yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, dtFilterEnd)
        If cboStatus.SelectedIndex = 0 Then
            ' Dates are compared as yyyy-MM-dd strings, which the DataView filter converts when it
            ' compares them with BusinessDate.
            AcPOSCashBankInMBindingSource.Filter = "BusinessDate >= " & stQuotedStr(dtFilterStart.ToString("yyyy-MM-dd")) & " And BusinessDate <=  " & stQuotedStr(dtFilterEnd.ToString("yyyy-MM-dd"))
        ElseIf cboStatus.SelectedIndex = 1 Then
            AcPOSCashBankInMBindingSource.Filter = "BusinessDate >= " & stQuotedStr(dtFilterStart.ToString("yyyy-MM-dd")) & " And BusinessDate <=  " & stQuotedStr(dtFilterEnd.ToString("yyyy-MM-dd")) & " And  Status = 'Open'"
        ElseIf cboStatus.SelectedIndex = 2 Then
            AcPOSCashBankInMBindingSource.Filter = "BusinessDate >= " & stQuotedStr(dtFilterStart.ToString("yyyy-MM-dd")) & " and BusinessDate <=  " & stQuotedStr(dtFilterEnd.ToString("yyyy-MM-dd")) & " and  Status = 'Closed'"
        End If
    End Sub

    ''' <summary>
    ''' Escape in the KeyDown handler reaches this method too, so both disposing paths behave the
    ''' same.
    ''' </summary>
    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' After confirmation, the record is marked Closed on the server first, and the bound row is
    ''' changed only if that update succeeds, so the grid never shows Closed while the server row is
    ''' still open.
    ''' </summary>
    Private Sub btnCloseReconcilation_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseReconcilation.Click
        If ShowConfirmDialog("Are you sure you want to POST?") = Windows.Forms.DialogResult.Yes Then
            Try
                Dim row As DataRow = CType(AcPOSCashBankInMBindingSource.Current, DataRowView).Row
                Dim sSqlUpdate As String = String.Format(" Update AcPOSCashBankInM  set AcPersonalIDClosedBy = {0} ,ClosedDate = {1}, Status={2}  Where DocumentNO = {3}", stQuotedStr(frmLogin.sCashier), stSqlDateTime(Date.Now), stQuotedStr("Closed"), stQuotedStr(row!DocumentNo))
                Dim bSuccess As Boolean = ExecuteRemoteNonQuerySQL(sSqlUpdate)
                If Not bSuccess Then
                    ShowWaitDialog("Fail to Close Record, Please try again.", True, "")
                    Exit Sub
                End If
                ' Current is read again before the local edit, so the change goes to the row
                ' currently selected in the binding source.
                row = CType(AcPOSCashBankInMBindingSource.Current, DataRowView).Row
                row.BeginEdit()
                row("AcPersonalIDClosedBy") = frmLogin.sCashier
                row("ClosedDate") = Date.Now
                row("Status") = "Closed"
                row.EndEdit()
                Dim bPosted As Boolean = False
                Dim iLoop As Integer = 0
                ' The posting procedure is retried until it succeeds. With iLoop starting at 0,
                ' the prompt appears after the sixth failed attempt (iLoop = 6). Answering Yes
                ' resets the counter for six more attempts; answering No shows a message and sets
                ' bPosted to leave the loop, even though the posting did not complete.
                While bPosted = False
                    iLoop += 1
                    bPosted = ExecuteRemoteNonQuerySQL("Exec pfPostCARPOSCashBankIn " & stQuotedStr(row!DocumentNo))
                    If iLoop > 5 AndAlso Not bPosted Then
                        If ShowConfirmDialog("Maximum Retry Reached, Continue try again?") = Windows.Forms.DialogResult.Yes Then
                            iLoop = 0
                        Else
                            ShowWaitDialog("SAP Posting not completed, Please contact System Administrator.", True, "")
                            bPosted = True
                        End If

                    End If
                End While
                ' The master grid is rebound to the binding source, and the action buttons are
                ' hidden because the current record is now Closed.
                dgReconChild.DataSource = Nothing
                dgReconMain.DataSource = AcPOSCashBankInMBindingSource
                btnNewReconcilation.Visible = False
                btnCloseReconcilation.Visible = False

            Catch ex As Exception
                InsertError(20001, "Error Closing Records", "btnCloseReconcilation_Click() - " & ex.ToString)
                ShowWaitDialog("Fail to Close Record, Please try again.", True, "")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Opens the details dialog for the current master, passing its document number, business date,
    ''' cash amount and outstanding amount as strings, with the begin time set to now. The dialog is
    ''' shown through ShowDialogWithSplash with this form as owner.
    ''' </summary>
    Private Sub btnNewReconcilation_Click(sender As System.Object, e As System.EventArgs) Handles btnNewReconcilation.Click
        Dim row As DataRow = CType(AcPOSCashBankInMBindingSource.Current, DataRowView).Row
        Dim frmBankInReconDetails As New frmBankInReconDetails
        With frmBankInReconDetails
            .sDocumentNo = row!DocumentNo.ToString
            .SalesDate = Convert.ToDateTime(row!BusinessDate)
            .TotalCollectionAmount = row!CashAmount.ToString
            .OutstandingAmount = row!OutstandingAmount.ToString
            .Begintime = Date.Now
        End With
        ShowDialogWithSplash(Me, frmBankInReconDetails)
    End Sub

    Private Sub frmBankInRecon_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.D
                If e.Control Then
                End If
            Case Keys.Escape
                ' Escape closes the form the same way as the Close button.
                btnClose_Click(sender, e)
        End Select
    End Sub

    Private Sub btnHideDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnHideDownload.Click
        ' The panel is hidden by moving it off-screen to the left; ShowDownloadRecord brings it
        ' back into view.
        pnlDownloadRecords.Left = -999
    End Sub
    ''' <summary>
    ''' Centres the download panel on the form using integer division. For example, a 1024×768 form
    ''' and a 400×300 panel give Left 312 and Top 234.
    ''' </summary>
    Private Sub ShowDownloadRecord()
        Dim pw As Integer = pnlDownloadRecords.Width
        Dim ph As Integer = pnlDownloadRecords.Height
        Dim fw As Integer = Me.Width
        Dim fh As Integer = Me.Height
        Dim spaceW As Decimal = (fw - pw) \ 2
        Dim spaceH As Decimal = (fh - ph) \ 2
        pnlDownloadRecords.Left = spaceW
        pnlDownloadRecords.Top = spaceH
    End Sub

    ''' <summary>
    ''' Copies every master for this counter with a business date from 30 days ago up to today, both
    ''' ends included, from the SmartCommand source into the local database. Each master is added or
    ''' updated through pfAcPOSCashBankInMAddNewUpdateExists, and then each of its detail rows
    ''' through pfAcPOSCashBankInDAddNewUpdateExists.
    ''' </summary>
    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        Try
            SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
            Dim SQLResultTable As SmartAccErrMsgList
            SQLResultTable = New SmartAccErrMsgList
            Dim sSQLCommand As String
            sSQLCommand = "select * from AcPOSCashBankInM Where ACLocationID = " & stQuotedStr(DefaultSetting.sUpCounter) & " AND BusinessDate between " & stSqlDateTime(Today.Date.AddDays(-30)) & " and " & stSqlDateTime(Today.Date) & " Order By BusinessDate"
            Dim sc As New SmartCommand(sSQLCommand)
            Dim dt As DataTable = sc.ExecuteDataTable(SQLResultTable)
            Dim sSQL As String

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    sSQL = ""
                    ' The parameters are passed in the same column order in which they are read
                    ' from the source row; nulls and dates are formatted by stQuotedStr and
                    ' stSqlDateTime.
                    sSQL = "Exec pfAcPOSCashBankInMAddNewUpdateExists " & stQuotedStr(dr!DocumentNo) & "," & stSqlDateTime(dr!BusinessDate) & "," & stQuotedStr(dr!AcLocationID) & "," & stQuotedStr(dr!AcTerminalID) & "," & stQuotedStr(dr!AcPersonalID) & "," & stSqlDateTime(dr!CashAmountUpdateDate) & ","
                    sSQL &= stSqlDateTime(dr!CashAmountUpdateDateTime) & "," & stQuotedStr(dr!Status) & "," & stQuotedStr(dr!AcPersonalIDClosedBy) & "," & stSqlDateTime(dr!ClosedDate) & "," & stQuotedStr(dr!CashAmount) & "," & stQuotedStr(dr!TotalBankInAmount) & "," & stQuotedStr(dr!TotalPettyCashAmount) & "," & stQuotedStr(dr!TotalOtherAmount) & ","
                    sSQL &= stQuotedStr(dr!TotalLooseChangeAmount) & "," & stQuotedStr(dr!TotalReconAmount) & "," & stQuotedStr(dr!OutstandingAmount) & "," & stQuotedStr(dr!CreateBy) & "," & stSqlDateTime(dr!CreateDate) & "," & stQuotedStr(dr!EditBy) & "," & stSqlDateTime(dr!EditDate) & "," & stQuotedStr(dr!Stamp)
                    OpenSql(sSQL)

                    Dim sSQLCommandD As String
                    sSQLCommandD = "select * from AcPOSCashBankInD Where DocumentNo = " & stQuotedStr(dr!DocumentNo)
                    Dim scD As New SmartCommand(sSQLCommandD)
                    ' Detail rows are fetched per master with the same error list, so failures
                    ' from all masters and details are reported together after the loops.
                    Dim dtD As DataTable = scD.ExecuteDataTable(SQLResultTable)
                    Dim sSQLD As String
                    For Each drd As DataRow In dtD.Rows
                        sSQLD = ""
                        sSQLD = "Exec pfAcPOSCashBankInDAddNewUpdateExists " & stQuotedStr(drd!AcPOSCashBankInDID) & "," & stQuotedStr(drd!DocumentNo) & "," & stQuotedStr(drd!ItemNo) & "," & stSqlDateTime(drd!ActionDate) & "," & stQuotedStr(drd!AcPersonalID) & "," & stQuotedStr(drd!BankInAmount) & ","
                        sSQLD &= stQuotedStr(drd!BankInRemark) & "," & stQuotedStr(drd!PettyCashAmount) & "," & stQuotedStr(drd!PettyCashRemark) & "," & stQuotedStr(drd!OtherAmount) & "," & stQuotedStr(drd!OtherRemark) & "," & stQuotedStr(drd!LooseChangeAmount) & "," & stSqlDateTime(drd!BeginTime) & "," & stSqlDateTime(drd!EndTime) & ","
                        sSQLD &= stQuotedStr(drd!CreateBy) & "," & stSqlDateTime(drd!CreateDate) & "," & stQuotedStr(drd!EditBy) & "," & stSqlDateTime(drd!EditDate) & "," & stQuotedStr(drd!Stamp)
                        OpenSql(sSQLD)
                    Next
                Next
            End If
            If SQLResultTable.Count > 0 Then
                CatchError(99000, "Query-Error", SQLResultTable.Text)
            End If
            ' After a completed download, the panel is hidden through the hide button's handler.
            btnHideDownload.PerformClick()
        Catch ex As Exception
            ' If the user does not answer Yes, the download is attempted again by clicking the
            ' button once more, and this repeats while failures continue. Answering Yes continues
            ' without the records and hides the panel.
            If Not ShowConfirmDialog("Fail to connect to Server to retrive Records." & vbCrLf & "Are you sure to continue?") = Windows.Forms.DialogResult.Yes Then
                btnDownload.PerformClick()
            Else
                btnHideDownload.PerformClick()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Runs the same three steps as form load. AndAlso stops at the first step that fails, and the
    ''' totals are updated only when creation and loading both succeed.
    ''' </summary>
    Private Sub btnCreateRecords_Click(sender As System.Object, e As System.EventArgs) Handles btnCreateRecords.Click
        ShowWaitDialog("Creating Records", False, "")
        If CreateTodayReconcilation() AndAlso LoadMainRecordtoDatatable() Then
            UpdateOpenBankRecon()
        End If
        ' The wait dialog is closed and the download panel hidden whatever the outcome of the
        ' steps.
        CloseWaitDialog(frmDialog)
        btnHideDownload.PerformClick()
    End Sub

    ''' <summary>
    ''' Any change to the end date, the start date or the status choice reapplies the filter through
    ''' FilterMRecrods.
    ''' </summary>
    Private Sub dtDateFilter_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtDateFilter.EditValueChanged
        FilterMRecrods()
    End Sub

    Private Sub dtDateFilterStart_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtDateFilterStart.EditValueChanged
        FilterMRecrods()
    End Sub

    Private Sub cboStatus_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboStatus.SelectedIndexChanged
        FilterMRecrods()
    End Sub
End Class
