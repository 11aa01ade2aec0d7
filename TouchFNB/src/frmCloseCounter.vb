''' <summary>
''' Closes the cash counter for this terminal after the cashier confirms. On show, the form fills
''' its labels from DefaultSetting and looks up the opener's name in AcPersonal. Clicking Yes first
''' closes any open shift, then marks the counter closed in SysterminalSetting and its history
''' table, and reloads settings. It then runs the optional cash count, prints whichever reports the
''' settings enable and uploads pending card sales. Finally it returns to the login form, clears
''' this terminal's holds and disposes both the main form and itself. Clicking No simply disposes
''' the form, and nothing is written.
''' </summary>
Public Class frmCloseCounter

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub

    ''' <summary>
    ''' Called only from the constructor, and only when sSysTheme is not "Default", so the default
    ''' theme keeps its designer colours.
    ''' </summary>
    Sub LoadCustomTheme()
        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType4)
        btnYes.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub
    ''' <summary>
    ''' Besides showing the clock, this label's text later becomes the close timestamp in
    ''' btnYes_Click.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblDateTime.Text = Date.Now.ToString
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        Me.Dispose()
    End Sub

    Private Sub frmCloseCounter_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shows the opener's code itself if it has no AcPersonal row.
        Dim tblOpenBy As DataTable = OpenSql("Select Name from AcPersonal Where Code = " & stQuotedStr(DefaultSetting.sCounterOpenBy))
        If tblOpenBy.Rows.Count > 0 Then lblOpenBy.Text = tblOpenBy.Rows(0)("Name").ToString Else lblOpenBy.Text = DefaultSetting.sCounterOpenBy
        lblOpenAt.Text = DefaultSetting.dCounterOpenTime
        ' Fills the clock straight away instead of leaving it empty until the first tick.
        Timer1_Tick(Nothing, Nothing)
        lblSessionID.Text = DefaultSetting.sCurrentShiftNo
    End Sub
    Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        ' Stopping the timer freezes the label, so every close timestamp written below comes from
        ' one captured value and they all match.
        Timer1.Enabled = False
        Dim sDateTime As String = lblDateTime.Text
        Dim tblrshift As DataTable
        ' The shift is checked before the counter because the shift must be closed first when it
        ' is still open.
        tblrshift = OpenSql("Select sShiftStatus,CurrentShiftNo,ShiftOpenBy,ShiftOpenTime,ShiftCloseBy,ShiftCloseTime  from SysTerminalSetting where Terminal = " & stQuotedStr(DefaultSetting.sTerminal))
        If tblrshift.Rows.Count > 0 Then
            ' Only status "O" triggers the shift close. It sets 'C' on the terminal row and on the
            ' history row for CurrentShiftNo, flags that row IsSync='N' and requests an instant
            ' sync for that shift number.
            If tblrshift.Rows(0)("SShiftStatus").ToString = "O" Then
                ExecSQL("Update SysterminalSetting Set sShiftStatus ='C',ShiftCloseBy=" & stQuotedStr(frmLogin.sCashier) & ",ShiftCloseTime=" & stSqlDateTime(CDate(sDateTime)) & " Where terminal = " & stQuotedStr(DefaultSetting.sTerminal))
                ExecSQL("Update SysTerminalCounterShiftHist Set IsSync='N', sShiftStatus ='C',ShiftCloseBy=" & stQuotedStr(frmLogin.sCashier) & ",ShiftCloseTime=" & stSqlDateTime(CDate(sDateTime)) & " Where terminal = " & stQuotedStr(DefaultSetting.sTerminal) & " and ShiftNo = " & stQuotedStr(tblrshift.Rows(0)("CurrentShiftNo").ToString) & "")
                GenTriggerInstantSync("POSTerminalShift", tblrshift.Rows(0)("CurrentShiftNo").ToString)
            End If
        End If


        lblProcess.Visible = True
        ' Refresh paints the processing label before the following statements block the UI thread.
        Me.Refresh()
        ExecSQL("Update SysterminalSetting Set sCounterStatus ='C',CounterCloseBy=" & stQuotedStr(frmLogin.sCashier) & ",CounterCloseTime=" & stSqlDateTime(CDate(sDateTime)) & " Where terminal = " & stQuotedStr(DefaultSetting.sTerminal))
        ' Only history rows whose CounterCloseBy is still null are stamped, so rows closed earlier
        ' keep their own close data.
        ExecSQL("Update SysterminalCounterHist Set sCounterStatus ='C',CounterCloseBy=" & stQuotedStr(frmLogin.sCashier) & ",CounterCloseTime=" & stSqlDateTime(CDate(sDateTime)) & " Where terminal = " & stQuotedStr(DefaultSetting.sTerminal) & " and CounterCloseBy is null")
        ExecSQL("Exec dbo.pfRecoverAcCSMPaymentFromLog")
        ' The reports below pass dCounterOpenTime and dCounterCloseTime as they stand after this
        ' call.
        DefaultSetting.DefaultValue()
        frmMain.SetCounterButton()
        If DefaultSetting.sIsOpenDrawerAfterClose = "Y" Then KickDrawer(False)
        ' Choosing Yes opens the cash count, and the close-counter slip prints only when the cash
        ' count is declined.
        If ShowConfirmDialog("Would you like to do Cash Count?") = Windows.Forms.DialogResult.Yes Then
            Using frmSysTerminalSetting As New frmCashCount
                frmSysTerminalSetting.bAutoClose = True
                If DefaultSetting.sIsForceCashCount = "Y" Then
                End If
                frmSysTerminalSetting.cboSysTerminalSetting.Visible = False
                ' TopMost is turned off so the modal cash-count dialog is not covered by this
                ' form.
                Me.TopMost = False
                frmSysTerminalSetting.ShowDialog()
                frmSysTerminalSetting.bAutoClose = False
            End Using
        Else
            If DefaultSetting.sIsPrintCloseCounterSlip = "Y" Then
                GenerateReport("Exec pfRpPOSCloseCounter " & stQuotedStr(DefaultSetting.sCurrentShiftNo), "CloseCounter", "CloseCounter.mrt", 2, "")
            End If
        End If
        If DefaultSetting.sIsPrintEOD = "Y" Then GenEODReport(2, DefaultSetting.sTerminal, DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime)
        If DefaultSetting.sIsPrintDailySummary = "Y" Then GenDailySummaryReport(2, DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime)
        ' Each first/last key pair spans a whole table, so the detail report covers every
        ' terminal, cashier, SM code and card within the counter's time window.
        If DefaultSetting.sIsPrintDailyDetail = "Y" Then GenDailyDetailReport(2, GetFirstKey("SysTerminalSetting", "Terminal"), GetLastKey("SysTerminalSetting", "Terminal"), GetFirstKey("AcPersonal", "Code"), GetLastKey("AcPersonal", "Code"), GetFirstKey("AcSM", "Code"), GetLastKey("ACSM", "Code"), GetFirstKey("AcCard", "Code"), GetLastKey("AcCard", "Code"), DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime, GetFirstKey("AcPersonal", "Code"), GetLastKey("AcPersonal", "Code"), DefaultSetting.iDailyDetailOrderBy, DefaultSetting.iDailyDetailThenBy)
        If DefaultSetting.sIsPrintDailyCollection = "Y" Then GenDailyCollectionReport(2, DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime)
        If DefaultSetting.sIsPrintDepositCollection = "Y" Then GenDepositCollectionReport(2, DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime)
        If DefaultSetting.sIsPrintRefund = "Y" Then GenRefundReport(2, DefaultSetting.dCounterOpenTime, DefaultSetting.dCounterCloseTime)

        'start upload sales
        Try
            ' Sales are uploaded only when a SecureCode is set and pending records exist. Any
            ' exception is shown as a warning, and closing then carries on.
            If frmMain.NewSmartInCard.SecureCode <> "" Then
                If frmMain.NewSmartInCard.CheckIsInCardPendingRecord Then
                    Dim NewfrmInCardAddValue As New frmInCardUploadSale
                    NewfrmInCardAddValue.tpSubmitted.PageVisible = False
                    NewfrmInCardAddValue.tpFailedUpload.PageVisible = False
                    NewfrmInCardAddValue.lblTitle.Text = "Upload Sales Record"
                    NewfrmInCardAddValue.ShowUploadSale(Me, True)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Unable to upload sales.{0}{1}", vbCrLf, ex.Message), "Upload Sales", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

        frmLogin.Show()
        CustomerDisplay(DefaultSetting.sDisplayClose1, DefaultSetting.sDisplayClose2)
        If DefaultSetting.sIsLinkScreenDisplay = "Y" Then frmDisplay.CloseCounter()
        ' Releases every AcCSM and AcPosTable row that this terminal had on hold.
        ExecSQL("Update AcCSM Set TerminalHold=NULL Where TerminalHold=" & stQuotedStr(DefaultSetting.sTerminal))
        ExecSQL("Update AcPosTable Set TerminalHold=NULL Where TerminalHold=" & stQuotedStr(DefaultSetting.sTerminal))
        frmLogin.txtUserName.Focus()
        frmLogin.ShowCounterStatus()
        ' The main form is disposed before this one, which leaves the login form as the visible
        ' window.
        frmMain.Dispose()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Returns True when a process whose name exactly matches ApplicationName is found. Any
    ''' exception during the lookup yields False.
    ''' </summary>
    Private Function IsApplicationRunning(ApplicationName As String) As Boolean
        Dim isRunning As Boolean = False
        Try
            Dim processes As Process() = System.Diagnostics.Process.GetProcessesByName(ApplicationName)
            If processes.Length > 0 Then
                For Each clsProcess As Process In processes
                    If clsProcess.ProcessName = ApplicationName Then
                        isRunning = True
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            isRunning = False
        End Try
        Return isRunning
    End Function
End Class
