' Handles the sales form's audit trail, customer display refresh, user lock, backup, card-group
' discounts, report compilation, and counter and shift buttons. TrackTrxChange reads the current
' header row from BSAccsm and, for item changes, the current line from BSAccsD. It writes one
' AcAuditTrack row through the shared frmLogin.conn, opening and closing that connection around
' the insert. Shared state comes from DefaultSetting flags, frmLogin.sCashier and
' GrantAccessUserCode, which is cleared after each audit row. SetCounterButton sets which controls
' are enabled from the counter and shift status. btnCloseCounter_Click runs the payment link, open
' bill and clock-out checks before it shows the close counter form.
Imports SmartIMSConnectionLib
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Drawing.Image
Imports System.Data.SqlClient
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Blocks
Imports Stimulsoft.Report.StiReport

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one audit row for a change to the current transaction. For QTY, PRICE, DISCOUNT and
    ''' SALESPERSON the after value is read from the bound row, so the caller must have written the
    ''' new value first. TAX and TABLENO take the after value from the arguments, and CASHIER uses
    ''' the logged-in cashier. Example: QTY with dBeforeValue 2 and a row UomQty of 3 inserts
    ''' BeforeQty 2 and AfterQty 3, with every other before/after column left at 0 or "".
    ''' </summary>
    Public Sub TrackTrxChange(ByVal TableType As String, ByVal sChangeType As String, ByVal dBeforeValue As Decimal, ByVal dAfterValue As Decimal, ByVal sBeforeValue As String, ByVal sAfterValue As String)
        ' Only the exact value "N" turns auditing off; any other setting, including an empty one,
        ' writes audit rows.
        If DefaultSetting.sAuditTrack = "N" Then Exit Sub
        Dim dBeforeQty As Decimal = 0
        Dim dBeforePrice As Decimal = 0
        Dim dBeforeDiscount As Decimal = 0
        Dim dBeforeTax As Decimal = 0
        Dim dAfterQty As Decimal = 0
        Dim dAfterPrice As Decimal = 0
        Dim dAfterDiscount As Decimal = 0
        Dim dAfterTax As Decimal = 0
        Dim sBeforeCashier As String = ""
        Dim sAfterCashier As String = ""
        Dim sBeforeCustomer As String = ""
        Dim sAfterCustomer As String = ""
        Dim sBeforeSalesPerson As String = ""
        Dim sAfterSalesPerson As String = ""
        Dim sBeforeTableNo As String = ""
        Dim sAfterTableNo As String = ""
        Dim sBarcode As String = ""
        Dim iItemNo As Integer = 0

        ' The header row is always read, so BSAccsm must have a current row even for line-level
        ' changes.
        Dim DRAccsM As DataRow = CType(BSAccsm.Current, DataRowView).Row
        Dim DRAccsD As DataRow = Nothing

        Try
            ' Header-level change types never touch the line binding source, so their audit rows
            ' carry ItemNo 0 and an empty Barcode.
            If sChangeType <> "CASHIER" And sChangeType <> "CUSTOMER" And sChangeType <> "SALESPERSON" And sChangeType <> "TABLENO" Then
                DRAccsD = CType(BSAccsD.Current, DataRowView).Row
                sBarcode = DRAccsD("Barcode").ToString
                iItemNo = DRAccsD("ItemNo")
            End If

            ' QTY, PRICE, DISCOUNT, TAX and SALESPERSON return without inserting when nothing
            ' changed. CASHIER, CUSTOMER and TABLENO insert even when before and after are equal.
            ' An unrecognised change type still inserts, with all value columns at their defaults.
            If sChangeType = "QTY" Then
                dBeforeQty = dBeforeValue
                dAfterQty = DRAccsD("UomQty")
                If dBeforeQty = dAfterQty Then Exit Sub
            ElseIf sChangeType = "PRICE" Then
                dBeforePrice = dBeforeValue
                dAfterPrice = DRAccsD("Price")
                If dBeforePrice = dAfterPrice Then Exit Sub
            ElseIf sChangeType = "DISCOUNT" Then
                dBeforeDiscount = dBeforeValue
                ' A DISCOUNT can be a line discount or a bill discount; TableType "DETAIL" selects
                ' the line row, and any other value selects the header row.
                If TableType = "DETAIL" Then
                    dAfterDiscount = DRAccsD("Discount")
                Else
                    dAfterDiscount = DRAccsM("Discount")
                End If
                If dBeforeDiscount = dAfterDiscount Then Exit Sub
            ElseIf sChangeType = "TAX" Then
                dBeforeTax = dBeforeValue
                ' Tax has no field to read back here, so both values come from the caller.
                dAfterTax = dAfterValue
                If dBeforeTax = dAfterTax Then Exit Sub
            ElseIf sChangeType = "CASHIER" Then
                sBeforeCashier = sBeforeValue
                ' The after cashier is whoever is logged in now, which lets a cashier switch be
                ' recorded after frmLogin.sCashier has changed.
                sAfterCashier = frmLogin.sCashier
            ElseIf sChangeType = "CUSTOMER" Then
                sBeforeCustomer = sBeforeValue
                sAfterCustomer = DRAccsM("CardID").ToString
            ElseIf sChangeType = "SALESPERSON" Then
                sBeforeSalesPerson = sBeforeValue
                sAfterSalesPerson = DRAccsM("SalesPerson").ToString
                If sBeforeSalesPerson = sAfterSalesPerson Then Exit Sub
            ElseIf sChangeType = "TABLENO" Then
                sBeforeTableNo = sBeforeValue
                sAfterTableNo = sAfterValue
            End If

            ' The statement has one fixed column list for every change type. Only the columns for
            ' the current change type get real values, and the rest are stored as 0 or empty
            ' strings.
            Dim SQLAudit As String = "Insert Into AcAuditTrack(" & _
                                            "Terminal," & _
                                            "DocumentDate," & _
                                            "DocumentNo," & _
                                            "ItemNo," & _
                                            "Barcode," & _
                                            "TableType," & _
                                            "ModifyType," & _
                                            "BeforeQty," & _
                                            "AfterQty," & _
                                            "BeforePrice," & _
                                            "AfterPrice," & _
                                            "BeforeDiscount," & _
                                            "AfterDiscount," & _
                                            "BeforeTax," & _
                                            "AfterTax," & _
                                            "BeforeCashier," & _
                                            "AfterCashier," & _
                                            "BeforeCustomer," & _
                                            "AfterCustomer," & _
                                            "BeforeSalesPerson," & _
                                            "AfterSalesPerson," & _
                                            "BeforeTableNo," & _
                                            "AfterTableNo," & _
                                            "EditBy," & _
                                            "EditDate," & _
                                            "AccessGrantedBy," & _
                                            "AccessGrantedDateTime" & _
                                            ") VALUES(" & _
                                            "@Terminal," & _
                                            "@DocumentDate," & _
                                            "@DocumentNo," & _
                                            "@ItemNo," & _
                                            "@Barcode," & _
                                            "@TableType," & _
                                            "@ModifyType," & _
                                            "@BeforeQty," & _
                                            "@AfterQty," & _
                                            "@BeforePrice," & _
                                            "@AfterPrice," & _
                                            "@BeforeDiscount," & _
                                            "@AfterDiscount," & _
                                            "@BeforeTax," & _
                                            "@AfterTax," & _
                                            "@BeforeCashier," & _
                                            "@AfterCashier," & _
                                            "@BeforeCustomer," & _
                                            "@AfterCustomer," & _
                                            "@BeforeSalesPerson," & _
                                            "@AfterSalesPerson," & _
                                            "@BeforeTableNo," & _
                                            "@AfterTableNo," & _
                                            "@EditBy," & _
                                            "@EditDate," & _
                                            "@AccessGrantedBy," & _
                                            "@AccessGrantedDateTime" & _
                                            ")"

            ' Uses the connection shared through frmLogin rather than a private one, so its open
            ' or closed state is shared with other code.
            Dim Cmd As New SqlCommand(SQLAudit, frmLogin.conn)
            Cmd.Parameters.Add(New SqlParameter("@Terminal", SqlDbType.VarChar, 10))
            Cmd.Parameters("@Terminal").Value = DefaultSetting.sTerminal
            Cmd.Parameters.Add(New SqlParameter("@DocumentDate", SqlDbType.DateTime, 4))
            Cmd.Parameters("@DocumentDate").Value = CDate(DRAccsM("DocumentDate"))
            Cmd.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            Cmd.Parameters("@DocumentNo").Value = DRAccsM("DocumentNo").ToString
            Cmd.Parameters.Add(New SqlParameter("@ItemNo", SqlDbType.Int, 8))
            Cmd.Parameters("@ItemNo").Value = iItemNo
            Cmd.Parameters.Add(New SqlParameter("@Barcode", SqlDbType.VarChar, 20))
            Cmd.Parameters("@Barcode").Value = sBarcode
            Cmd.Parameters.Add(New SqlParameter("@TableType", SqlDbType.VarChar, 20))
            Cmd.Parameters("@TableType").Value = TableType
            Cmd.Parameters.Add(New SqlParameter("@ModifyType", SqlDbType.VarChar, 20))
            Cmd.Parameters("@ModifyType").Value = sChangeType
            Cmd.Parameters.Add(New SqlParameter("@BeforeQty", SqlDbType.Decimal, 5))
            Cmd.Parameters("@BeforeQty").Value = dBeforeQty
            Cmd.Parameters.Add(New SqlParameter("@AfterQty", SqlDbType.Decimal, 5))
            Cmd.Parameters("@AfterQty").Value = dAfterQty
            Cmd.Parameters.Add(New SqlParameter("@BeforePrice", SqlDbType.Decimal, 5))
            Cmd.Parameters("@BeforePrice").Value = dBeforePrice
            Cmd.Parameters.Add(New SqlParameter("@AfterPrice", SqlDbType.Decimal, 5))
            Cmd.Parameters("@AfterPrice").Value = dAfterPrice
            Cmd.Parameters.Add(New SqlParameter("@BeforeDiscount", SqlDbType.Decimal, 5))
            Cmd.Parameters("@BeforeDiscount").Value = dBeforeDiscount
            Cmd.Parameters.Add(New SqlParameter("@AfterDiscount", SqlDbType.Decimal, 5))
            Cmd.Parameters("@AfterDiscount").Value = dAfterDiscount
            Cmd.Parameters.Add(New SqlParameter("@BeforeTax", SqlDbType.Decimal, 5))
            Cmd.Parameters("@BeforeTax").Value = dBeforeTax
            Cmd.Parameters.Add(New SqlParameter("@AfterTax", SqlDbType.Decimal, 5))
            Cmd.Parameters("@AfterTax").Value = dAfterTax
            Cmd.Parameters.Add(New SqlParameter("@BeforeCashier", SqlDbType.VarChar, 10))
            Cmd.Parameters("@BeforeCashier").Value = sBeforeCashier
            Cmd.Parameters.Add(New SqlParameter("@AfterCashier", SqlDbType.VarChar, 10))
            Cmd.Parameters("@AfterCashier").Value = sAfterCashier
            Cmd.Parameters.Add(New SqlParameter("@BeforeCustomer", SqlDbType.VarChar, 20))
            Cmd.Parameters("@BeforeCustomer").Value = sBeforeCustomer
            Cmd.Parameters.Add(New SqlParameter("@AfterCustomer", SqlDbType.VarChar, 20))
            Cmd.Parameters("@AfterCustomer").Value = sAfterCustomer
            Cmd.Parameters.Add(New SqlParameter("@BeforeSalesPerson", SqlDbType.VarChar, 10))
            Cmd.Parameters("@BeforeSalesPerson").Value = sBeforeSalesPerson
            Cmd.Parameters.Add(New SqlParameter("@AfterSalesPerson", SqlDbType.VarChar, 10))
            Cmd.Parameters("@AfterSalesPerson").Value = sAfterSalesPerson
            Cmd.Parameters.Add(New SqlParameter("@BeforeTableNo", SqlDbType.VarChar, 10))
            Cmd.Parameters("@BeforeTableNo").Value = sBeforeTableNo
            Cmd.Parameters.Add(New SqlParameter("@AfterTableNo", SqlDbType.VarChar, 10))
            Cmd.Parameters("@AfterTableNo").Value = sAfterTableNo
            Cmd.Parameters.Add(New SqlParameter("@EditBy", SqlDbType.VarChar, 10))
            Cmd.Parameters("@EditBy").Value = frmLogin.sCashier
            Cmd.Parameters.Add(New SqlParameter("@EditDate", SqlDbType.DateTime, 4))
            Cmd.Parameters("@EditDate").Value = DateTime.Now
            Cmd.Parameters.Add(New SqlParameter("@AccessGrantedBy", SqlDbType.VarChar, 10))
            ' A supervisor code set by an access-grant step is recorded when present; otherwise
            ' the cashier counts as granting their own change.
            Cmd.Parameters("@AccessGrantedBy").Value = If(GrantAccessUserCode = String.Empty, frmLogin.sCashier, GrantAccessUserCode)
            ' Clearing the code here ties a grant to exactly one audit row, so a later change
            ' without a new grant falls back to the cashier.
            GrantAccessUserCode = String.Empty
            Cmd.Parameters.Add(New SqlParameter("@AccessGrantedDateTime", SqlDbType.DateTime, 4))
            Cmd.Parameters("@AccessGrantedDateTime").Value = DateTime.Now
            ' Opens the connection only if it is closed. The close that follows runs whatever the
            ' state was before this call.
            If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
            Cmd.ExecuteNonQuery()
            frmLogin.conn.Close()
        Catch ex As Exception
            ' Failures are reported through CatchError and not rethrown, so the edit that
            ' triggered the audit still goes ahead.
            CatchError(50097, "Error Insert Record Into Audit Track.", ex.Message)
            ' ConnectionState.Closed is 0, so any other state counts as true and the connection is
            ' closed.
            If frmLogin.conn.State Then frmLogin.conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Acts as a one-shot timer: it refreshes the customer display once and then disables itself.
    ''' Each EnableDisplay(True) therefore produces a single refresh after the timer interval.
    ''' </summary>
    Private Sub TimerDisplay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDisplay.Tick
        Call CustomerDisplay(DefaultSetting.sDisplay1, DefaultSetting.sDisplay2)
        TimerDisplay.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts or cancels the pending customer display refresh handled by TimerDisplay_Tick.
    ''' </summary>
    Public Sub EnableDisplay(ByVal sEnable As Boolean)
        If sEnable Then
            TimerDisplay.Enabled = True
        Else
            TimerDisplay.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After the lock dialog closes, the logged-in cashier may be a different user. The handler
    ''' optionally stamps that user as the bill's salesperson and reloads button visibility for
    ''' them.
    ''' </summary>
    Private Sub btnUserLock2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUserLock.Click
        ShowDialogWithSplash(Me, frmUserLock)
        If DefaultSetting.sAddUserToSm = "Y" Then
            ' The salesperson is overwritten only when iUserToSm is 1; other values leave the
            ' header unchanged.
            If DefaultSetting.iUserToSm = 1 Then   ' First User
                Dim iRow As DataRow = CType(BSAccsm.Current, DataRowView).Row
                iRow.BeginEdit()
                iRow("SalesPerson") = frmLogin.sCashier
                iRow.EndEdit()
            End If
        End If

        ' Rows(0) requires the cashier's code to exist in acPersonal.
        Dim userData As DataTable = FuncLib.OpenSql("Select * from acPersonal Where Code=" & stQuotedStr(frmLogin.sCashier) & "")
        ' A visibility template is applied only when its id is not null, not empty and not a
        ' single space. In any other case every button is made visible again.
        If Not IsDBNull(userData.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID")) AndAlso
           Not userData.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID").ToString = String.Empty AndAlso
           (userData.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID") <> " ").ToString = True Then

            UserButtonVisibility.Instance.ReadUserButtonVisibilty(frmLogin.sCashier)
            UserButtonVisibility.Instance.DoFormVisibility(Me)

        Else
            AllVisibleButton()

        End If

    End Sub

    Private Sub btnUserCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        ' Access code 10230 gates the backup screen. The Using block disposes the form once the
        ' modal dialog returns.
        If CheckUserAccess("10230") = False Then
            Exit Sub
        End If
        Using frm As New frmBackup
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Pads sData on the right with spaces up to iLength characters. Example: "AB" with iLength 5
    ''' runs the loop for i = 0 to 2 and returns "AB   ". When sData is already iLength long or
    ''' longer, the loop does not run and sData is returned unchanged.
    ''' </summary>
    Private Function CalcLengthField(ByVal sData As String, ByVal iLength As Integer) As String
        Dim sResult As String = sData
        Dim iLen As Integer = sData.Length
        Dim i As Integer

        For i = 0 To iLength - iLen - 1
            sResult = sResult & " "
        Next
        Return sResult
    End Function


    ''' <summary>
    ''' Overwrites sPath with sData. Any error, such as a missing folder, is ignored, and the caller
    ''' gets no signal.
    ''' </summary>
    Private Sub WriteToTextFile(ByVal sData As String, ByVal sPath As String)
        Try
            Using sw As New IO.StreamWriter(sPath)
                sw.Write(sData)
                sw.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Sets CardGroupDiscount on a sale line from the promo entries of the current card group
    ''' (sCardGroup). The item's stock attributes are looked up by StockID and Uom.
    ''' </summary>
    Private Sub CalCardGroup(ByVal dRow As DataRow)
        Dim dtDiscountType As DataTable = OpenSql("Select * From AcTnPPromoCardGroup Where CardGroup=" & stQuotedStr(sCardGroup))
        Dim dtMasterStock As DataTable = OpenSql("Select Category, Grp, Brand, Colour, Sizes From AcStkAll Where Code= " & stQuotedStr(dRow("StockID").ToString) & " And Uom=" & stQuotedStr(dRow("Uom").ToString))

        If dtMasterStock.Rows.Count > 0 Then
            ' Attributes are tried in a fixed order: Category, then Grp, Brand, Colour and Sizes.
            ' The first attribute with a matching DiscountTypeDesc wins, even when a later
            ' attribute would also match.
            Dim iRows() As DataRow = dtDiscountType.Select("DiscountTypeDesc=" & stQuotedStr(dtMasterStock.Rows(0)("Category").ToString))
            If iRows.Length = 0 Then
                iRows = dtDiscountType.Select("DiscountTypeDesc=" & stQuotedStr(dtMasterStock.Rows(0)("Grp").ToString))
                If iRows.Length = 0 Then
                    iRows = dtDiscountType.Select("DiscountTypeDesc=" & stQuotedStr(dtMasterStock.Rows(0)("Brand").ToString))
                    If iRows.Length = 0 Then
                        iRows = dtDiscountType.Select("DiscountTypeDesc=" & stQuotedStr(dtMasterStock.Rows(0)("Colour").ToString))
                        If iRows.Length = 0 Then
                            iRows = dtDiscountType.Select("DiscountTypeDesc=" & stQuotedStr(dtMasterStock.Rows(0)("Sizes").ToString))
                        End If
                    End If
                End If
            End If

            ' Only the first matched promo row is used.
            If iRows.Length > 0 Then
                ' The promo applies only when both StartDate and EndDate hold a date with no time
                ' part. Entries with a time of day are skipped here.
                If CDate(iRows(0)("StartDate")).TimeOfDay.ToString = "00:00:00" And CDate(iRows(0)("EndDate")).TimeOfDay.ToString = "00:00:00" Then
                    If Now.Date >= CDate(iRows(0)("StartDate")).Date And Now.Date <= CDate(iRows(0)("EndDate")).Date Then
                        dRow.BeginEdit()
                        ' The discount is a percentage of the unit price rounded to 2 places.
                        ' Example: Discount 10 and Price 12.50 give 10 * 12.50 / 100 = 1.25.
                        dRow("CardGroupDiscount") = stRound(CDec(iRows(0)("Discount")) * CDec(dRow("Price")) / 100, 2)
                        dRow.EndEdit()
                    End If
                End If
            End If

            dtDiscountType.Dispose()
            dtMasterStock.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Compiles every report file in the Report folder under the startup path that matches the
    ''' search pattern sReportFormat. Each file is compiled to a .dll with the same base name in the
    ''' same folder, overwriting any earlier build. The one Report object is reloaded for each file.
    ''' </summary>
    Public Sub GenReportDlls(ByVal sReportFormat As String)
        Dim sReportFolder As String = Application.StartupPath & "\Report"
        Dim dirReport As New IO.DirectoryInfo(sReportFolder)
        Dim fileReports As IO.FileInfo() = dirReport.GetFiles(sReportFormat)
        Dim fileReport As IO.FileInfo
        Dim sNewReportName As String

        For Each fileReport In fileReports
            sNewReportName = dirReport.FullName.ToString & "\" & IO.Path.GetFileNameWithoutExtension(fileReport.FullName) & ".dll"
            Report.Load(fileReport.FullName)
            Report.Compile(sNewReportName)
        Next
    End Sub

    Private Sub btnOpenCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenCounter.Click
        ' Access code 10184 gates opening a counter. The dialog is shown only when open-counter
        ' mode is on and the counter is currently closed ("C").
        If CheckUserAccess("10184") = False Then
            Exit Sub
        End If

        If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "C" Then
            ShowDialogWithSplash(Me, frmOpenCounter)
        End If

    End Sub

    ''' <summary>
    ''' Enables the sales controls only when the shift is open ("O") and the counter is either
    ''' marked "O" or flagged open in bOpenCounterStatus. When they are not enabled, the form
    ''' switches to the function tab so the counter and shift buttons are in reach.
    ''' </summary>
    Public Sub SetCounterButton()
        Dim bOpenCounter As Boolean

        'Open Counter Button Set
        If DefaultSetting.sCounterStatus = "O" And DefaultSetting.sShiftStatus = "O" Then
            bOpenCounter = True
        Else
            If DefaultSetting.bOpenCounterStatus And DefaultSetting.sShiftStatus = "O" Then
                bOpenCounter = True
            Else
                bOpenCounter = False
            End If
            TCSales.SelectedTab = tiFunction
        End If

        plGrid.Enabled = bOpenCounter
        plQty.Enabled = bOpenCounter
        Panel1.Enabled = bOpenCounter
        FlowLayoutPanel1.Enabled = bOpenCounter
        btnFastMenu.Enabled = bOpenCounter
        btnCashInOut.Enabled = bOpenCounter
        ' The fast-menu tab is hidden, not just disabled, while the counter is not open.
        tiFast.Visible = bOpenCounter

        btnCloseCounter.Enabled = bOpenCounter
        btnOpenCounter.Enabled = Not bOpenCounter

        btnCloseShift.Enabled = bOpenCounter
        btnOpenShift.Enabled = Not bOpenCounter

        ' Overrides the general rule for two states. Counter C with shift C leaves only Open
        ' Counter usable among the four counter and shift buttons. Counter O with shift C enables
        ' Close Counter and Open Shift, and disables Close Shift and Open Counter.
        If DefaultSetting.sCounterStatus = "C" And DefaultSetting.sShiftStatus = "C" Then
            btnOpenShift.Enabled = bOpenCounter
            btnCloseShift.Enabled = bOpenCounter
            btnCloseCounter.Enabled = bOpenCounter
        ElseIf DefaultSetting.sCounterStatus = "O" And DefaultSetting.sShiftStatus = "C" Then
            btnCloseCounter.Enabled = Not bOpenCounter
            btnOpenShift.Enabled = Not bOpenCounter
            btnCloseShift.Enabled = bOpenCounter
            btnOpenCounter.Enabled = bOpenCounter
        End If

        btnMemberEnquiry.Enabled = bOpenCounter
        btnMainCustomer.Enabled = bOpenCounter
        btnChangeMenu.Enabled = bOpenCounter

        ' When iRockey is 2, both counter buttons stay disabled whatever the counter state.
        If frmLogin.iRockey = 2 Then
            btnCloseCounter.Enabled = False
            btnOpenCounter.Enabled = False
        End If

        btnIncardCustomer.Enabled = bOpenCounter
        btnMifareBalance.Enabled = bOpenCounter
        btnPointRedemption.Enabled = bOpenCounter
        btnOnlineOrder.Enabled = bOpenCounter

    End Sub

    Private Sub btnCloseCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseCounter.Click
        ' Access code 10185 gates closing. Lines still in the current transaction (AcCSD) must be
        ' held or undone before any other check runs.
        If CheckUserAccess("10185") = False Then
            Exit Sub
        End If

        If FNBDataSet.AcCSD.Count > 0 Then
            ShowWaitDialog("Please Hold or Undo the Current Transaction before proceed Close Counter.", True, "")
        Else
            If DefaultSetting.sIsUseOpenCounter = "Y" And DefaultSetting.sCounterStatus = "O" Then
                ' Selects open bills that are not quotations, have a zero deposit and are not
                ' retrieved by any terminal. The result is used as the hold-sale check below.
                Dim msql As String = "SELECT DOCUMENTNO,STATUS FROM ACCSM WHERE STATUS='O' AND IsNull(IsQuotation,'')<>'Y' and Deposit = '0.00' AND Isnull(RetrieveByTerminal,'') = ''  "
                Dim bIsActive As Boolean = True
                Dim sTimeAttendQuery As String = String.Empty

                ' Type "N" finds people still clocked in with no time-out. Other types take each
                ' code's latest non-IN/OUT swap and list those not forced out and not WORKOUT.
                If DefaultSetting.sTimeAttendType = "N" Then
                    sTimeAttendQuery = "SELECT a.* FROM AcTimeAttend a WHERE (a.SwapTimeOut IS NULL AND a.SwapType IN ('IN', 'OUT')) AND a.IsForceOut <>'Y'"
                Else
                    sTimeAttendQuery = "SELECT a.* FROM AcTimeAttend a JOIN (SELECT x.Code, MAX(x.SwapTimeIn) AS LastSwapTimeIn FROM AcTimeAttend x WHERE x.SwapType NOT IN ('IN','OUT') GROUP BY x.Code) b ON b.Code = a.Code AND b.LastSwapTimeIn = a.SwapTimeIn WHERE a.IsForceOut <> 'Y' AND a.SwapType <> 'WORKOUT'"
                End If

                Dim bIsActiveTimeAttend As Boolean = True
                ' The clock-out check applies only when it is enabled and the attendance type is
                ' "N", so the other query is built but not used by these branches.
                Dim bIsEnableTimeAttend As Boolean = DefaultSetting.sIsCheckClockOut = "Y" And DefaultSetting.sTimeAttendType = "N"

                ' The payment link check runs before the bill and attendance checks. When it shows
                ' its own dialog, closing stops here.
                If DefaultSetting.sIsCheckHoldSale = "Y" Then
                    If CloseCounter_CheckRazerPaymentLink_IsNotProcess() Then Exit Sub
                End If

                ' With both checks on, a failed check shows the options dialog and stops closing.
                ' The button for a check that passed is disabled, so the user is sent to the
                ' failing one. When both checks pass, control falls through to the close counter
                ' form.
                If bIsEnableTimeAttend And DefaultSetting.sIsCheckHoldSale = "Y" Then
                    bIsActive = ExecuteSQLNonQuery(msql)
                    bIsActiveTimeAttend = ExecuteSQLNonQuery(sTimeAttendQuery)
                    frmCloseCounterOption.btnOptional.Visible = False
                    frmCloseCounterOption.btnOpenBill.Visible = True
                    frmCloseCounterOption.btnClockOut.Visible = True
                    frmCloseCounterOption.btnOpenBill.Enabled = True
                    frmCloseCounterOption.btnClockOut.Enabled = True
                    frmCloseCounterOption.LabelMessage.Text = "Cannot Close Counter!"

                    If Not bIsActive And Not bIsActiveTimeAttend Then
                        ShowDialogWithSplash(Me, frmCloseCounterOption)
                        Exit Sub
                    ElseIf Not bIsActive And bIsActiveTimeAttend Then
                        frmCloseCounterOption.btnClockOut.Enabled = False
                        ShowDialogWithSplash(Me, frmCloseCounterOption)
                        Exit Sub
                    ElseIf bIsActive And Not bIsActiveTimeAttend Then
                        frmCloseCounterOption.btnOpenBill.Enabled = False
                        ShowDialogWithSplash(Me, frmCloseCounterOption)
                        Exit Sub
                    End If

                ElseIf bIsEnableTimeAttend And DefaultSetting.sIsCheckHoldSale = "N" Then
                    bIsActiveTimeAttend = ExecuteSQLNonQuery(sTimeAttendQuery)

                    frmCloseCounterOption.btnOptional.Visible = True
                    frmCloseCounterOption.btnOpenBill.Visible = False
                    frmCloseCounterOption.btnClockOut.Visible = False
                    frmCloseCounterOption.btnOptional.Text = "Invalid Clock Out"
                    frmCloseCounterOption.LabelMessage.Text = "Cannot Close Counter!"

                    If Not bIsActiveTimeAttend Then
                        ShowDialogWithSplash(Me, frmCloseCounterOption)
                        Exit Sub
                    End If

                ElseIf DefaultSetting.sIsCheckHoldSale = "Y" Then
                    bIsActive = ExecuteSQLNonQuery(msql)

                    frmCloseCounterOption.btnOptional.Visible = True
                    frmCloseCounterOption.btnOpenBill.Visible = False
                    frmCloseCounterOption.btnClockOut.Visible = False
                    frmCloseCounterOption.btnOptional.Text = "Incomplete Bill"

                    If Not bIsActive Then
                        ShowDialogWithSplash(Me, frmCloseCounterOption)
                        Exit Sub
                    End If
                End If

            End If

            ' Reached when no check stopped the close, and also when open-counter mode is off or
            ' the counter is not marked "O".
            ShowDialogWithSplash(Me, frmCloseCounter)
        End If
    End Sub

    ''' <summary>
    ''' Returns True when a paid payment link has not yet been processed; in that case it has
    ''' already shown the options dialog. Local data is checked first, and the remote service is
    ''' queried only when the local check finds nothing. A remote error is logged and treated as no
    ''' pending link, so it does not block closing. The wait dialog is closed on both paths.
    ''' </summary>
    Private Function CloseCounter_CheckRazerPaymentLink_IsNotProcess() As Boolean
        Dim boolIsHasPaidPaymentLink As Boolean = False
        Dim dplAPI As frmMain.frmMain_CloseCounterCheck_RazerPaymentLink_Controller

        ShowWaitDialog("Fetching payment link status...", False, "")

        dplAPI = New frmMain.frmMain_CloseCounterCheck_RazerPaymentLink_Controller
        boolIsHasPaidPaymentLink = dplAPI.HasPaidPaymentLinkNotProcessInLocal

        If Not boolIsHasPaidPaymentLink Then
            Try
                boolIsHasPaidPaymentLink = dplAPI.HasPaidPaymentLinkNotProcessFromGalsaro()
            Catch ex As Exception
                WriteLog("dplHelper.HasPaidPaymentLinkNotProcess()," & ex.ToString)
            Finally
                CloseWaitDialog(Me)
            End Try
        End If

        CloseWaitDialog(Me)

        If boolIsHasPaidPaymentLink Then

            frmCloseCounterOption.btnOptional.Visible = True
            frmCloseCounterOption.btnOpenBill.Visible = False
            frmCloseCounterOption.btnClockOut.Visible = False
            frmCloseCounterOption.btnOptional.Text = "Process Payment Link"

            ShowDialogWithSplash(Me, frmCloseCounterOption)

            Return True

        End If

        Return False

    End Function

    Private Sub btnSetupDiscount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Access code 10188 gates the discount setup screen, and the Using block disposes the form
        ' when the dialog returns.
        If FuncLib.CheckUserAccess("10188") = False Then
            Exit Sub
        End If

        Using frm As New frmSetupDiscount
            ShowDialogWithSplash(Me, frm)
        End Using
    End Sub

End Class
