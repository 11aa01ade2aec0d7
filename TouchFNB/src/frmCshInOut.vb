' Records cash put into or taken out of the drawer. New adds a row to the AcCshInOut table with
' the terminal, cashier and document number filled in, and the keypad builds the amount text. Save
' stamps that row again, writes it through the table adapter, advances the document counter, may
' open the drawer, prints a slip and closes the form. OnNewEdit, OnSaveCancel and OnShow switch
' the buttons between entry and browse modes, so New must run before Save has a current row to
' stamp. Generate refills the history grid, and Print and Design report on the grid's current row.
Imports System.Drawing.Printing
Imports System.Printing
Imports TouchFNB.FuncLib
Imports Stimulsoft.Report.Dictionary
Imports Newtonsoft.Json



Public Class frmCshInOut

    Public Sub New()
        InitializeComponent()
        ' Mono's BindingSource drops a DataMember that the form's own DataSet only holds once its
        ' initialisation ends, so the cashier and supervisor lists are named again here.
        CashierBindingSource.DataMember = "Cashier"
        SupervisorBindingSource.DataMember = "Supervisor"
        ' Only a theme other than "Default" repaints the controls; otherwise the designer colors
        ' stay.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub

    Public Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlBrowse.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

        ' For each of the three keypad buttons, the back color is set, UseBackColor is turned on,
        ' the background image is removed and the paint style is reset, so the theme color is what
        ' shows.
        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnClear.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnClear.Appearance.Options.UseBackColor = True
        btnClear.BackgroundImage = Nothing
        btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

        btnOK.Appearance.Options.UseBackColor = True
        btnOK.BackgroundImage = Nothing
        btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        ' Only the checked state of the in/out toggles takes the theme color; their unchecked look
        ' is set by the CheckedChanged and PositionChanged handlers.
        rbCashOut.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        rbCashIn.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCancel.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
    End Sub
    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The cashier and supervisor lookup tables are filled before the form is shown, so the
        ' bound combo boxes have their lists.
        CashierTableAdapter.Fill(LookUpDataSet.Cashier)
        SupervisorTableAdapter.Fill(LookUpDataSet.Supervisor)
        ' Index 0 makes Generate load by month rather than everything.
        cboRecord.SelectedIndex = 0

        ' The tab headers stay hidden; the rdView and rdHistory radio buttons switch the tabs
        ' instead.
        tcbrowse.TabsVisible = False

        ' Hiding the button does not stop F7, so btnDesign_Click checks access again itself.
        If Not FuncLib.CheckUserAccessIsGranted("10259") Then
            btnDesign.Visible = False
        End If
    End Sub


    Private Sub txtAmount_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Dim drNew As DataRow

        OnNewEdit()

        Try
            ' The new row is filled before it is added, so its terminal, cashier and document
            ' number are already in place when the bound controls first show it.
            drNew = FNBDataSet.AcCshInOut.NewRow
            With drNew
                .BeginEdit()
                .Item("Terminal") = DefaultSetting.sTerminal
                .Item("CashierId") = frmLogin.sCashier
                ' The number shown here is a preview; Save asks for it again.
                .Item("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "CBCIO")
                .Item("DocumentTime") = Now
                .Item("DocumentDate") = Today
                .Item("Counter") = DefaultSetting.sUpCounter
            End With
            FNBDataSet.AcCshInOut.Rows.Add(drNew)
            ' The row is added at the end, so moving to the last position makes it current for the
            ' bound controls and for Save.
            BSAcCshInOut.Position = BSAcCshInOut.Count - 1

            ' The drawer opens at New or at Save, never at both. When sDrawerCashInOut is "Y", a
            ' DrawerCashInOutOnNew value of "Y" opens it here and "N" opens it after saving; any
            ' other value opens it at neither.
            If DefaultSetting.sDrawerCashInOut = "Y" Then
                If OpenSql("Select DrawerCashInOutOnNew From SysSetting").Rows(0).Item("DrawerCashInOutOnNew").ToString = "Y" Then
                    FuncLib.KickDrawer(False)
                End If
            End If
        Catch ex As Exception
            CatchError(50027, "Error Add New Record", ex.Message)
        End Try
        tcbrowse.SelectedTabIndex = 0
        plview.Enabled = True
        rbCashOut.Checked = True
        ' OnNewEdit enables the cashier box, and this disables it again, leaving the cashier set
        ' from the login.
        cboCashier.Enabled = False
        ' The supervisor choice is cleared, so no earlier selection carries into the new entry.
        cboSupervisor.SelectedIndex = -1

        txtAmount.Select()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim drCurr As DataRow

        ' CheckBlank shows its own message, so a blank field simply leaves the form in entry mode.
        If CheckBlank() = True Then
            Exit Sub
        End If

        OnSaveCancel()

        ' Save works on the binding source's current row, which New has made the added row.
        drCurr = CType(Me.BSAcCshInOut.Current, DataRowView).Row
        Try
            With drCurr
                .BeginEdit()
                ' The document number is fetched again at save time. The counter is advanced only
                ' after the adapter update succeeds, so a failed write leaves the counter
                ' unchanged.
                .Item("DocumentNo") = GetLastDocNo(DefaultSetting.sTerminal, "CBCIO")
                .Item("DocumentDate") = Today
                .Item("DocumentTime") = Now
                .Item("Terminal") = DefaultSetting.sTerminal
                .Item("Counter") = DefaultSetting.sUpCounter
                .Item("CreateBy") = frmLogin.sCashier
                .Item("EditBy") = frmLogin.sCashier
                .Item("CreateDate") = Now
                .Item("Editdate") = Now

                .Item("IsSync") = "N"
                ' The amount is stored from its text, so a value such as "05" from the keypad is
                ' handed to the column as it stands.
                .Item("Amount") = txtAmount.Text
                ' Cash Out is stored as "O" and anything else as "I"; PositionChanged reads the
                ' same two codes back.
                If rbCashOut.Checked Then
                    .Item("CshInOut") = "O"
                Else
                    .Item("CshInOut") = "I"
                End If
                .EndEdit()
            End With

            ' Validate and EndEdit push any pending control edits into the row before the adapter
            ' writes it.
            Me.Validate()
            BSAcCshInOut.EndEdit()
            AcCshInOutTableAdapter.Update(FNBDataSet.AcCshInOut)
            UpdateLastDocNo(DefaultSetting.sTerminal, "CBCIO")

            frmMain.CheckCashLimit()

            If DefaultSetting.sDrawerCashInOut = "Y" Then
                If OpenSql("Select DrawerCashInOutOnNew From SysSetting").Rows(0).Item("DrawerCashInOutOnNew").ToString = "N" Then
                    FuncLib.KickDrawer(False)
                End If
            End If

            ' A report error is caught separately, so the saved record is not reported as a save
            ' failure and the form still closes.
            Try
                GenerateReport("Exec pfRpPosCashInOut " + stQuotedStr(drCurr.Item("DocumentNo").ToString), "CashInOut", "CashInOut.mrt", 2, "")

            Catch ex As Exception
                CatchError(50029, "Error Generate Cash In/Out Report", ex.Message)
            End Try
            ' The form is disposed after a save, which is why the Ctrl+Enter handler checks
            ' IsDisposed afterwards.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
            CatchError(50028, "Error Saving Record", ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        OnSaveCancel()
        ' Cancelling the edit and rejecting the table changes drops the added row. The
        ' PositionChanged call then resyncs the in/out buttons with whatever row is now current.
        BSAcCshInOut.CancelEdit()
        FNBDataSet.AcCshInOut.RejectChanges()
        BSAcCshInOut_PositionChanged(Nothing, Nothing)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click


        ' Print reports on the grid's selected row, not on the binding source's current row.
        If dgBrowse.RowCount = 0 Then
            ShowWaitDialog("Please Choose The Document.", True, "")
            Exit Sub
        End If

        Try
            GenerateReport("Exec pfRpPosCashInOut " + stQuotedStr(dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString), "CashInOut", "CashInOut.mrt", 2, "")
        Catch ex As Exception
            CatchError(50029, "Error Generate Cash In/Out Report", ex.Message)
        End Try
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Save, Cancel, the keyboard and the entry panel are disabled here; OnSaveCancel calls this
    ''' last.
    ''' </summary>
    Private Sub OnShow()
        btnSave.Enabled = False
        btnCancel.Enabled = False
        btnKeyboard.Enabled = False
        plview.Enabled = False
    End Sub

    Private Sub OnNewEdit()
        btnNew.Enabled = False
        btnPrint.Enabled = False
        btnSave.Enabled = True
        btnCancel.Enabled = True
        btnClose.Enabled = False

        btnFirst.Enabled = False
        btnPrevious.Enabled = False
        btnLast.Enabled = False
        btnNext.Enabled = False
        plview.Enabled = True
        btnKeyboard.Enabled = True

        pnlBrowse.Visible = False
        cboCashier.Enabled = True
    End Sub

    ''' <summary>
    ''' Browse mode. The closing OnShow call overrides the Cancel enable above, so Cancel, Save and
    ''' the keyboard end up disabled.
    ''' </summary>
    Private Sub OnSaveCancel()
        btnNew.Enabled = True
        btnPrint.Enabled = True
        btnCancel.Enabled = True
        plview.Enabled = False

        btnFirst.Enabled = True
        btnPrevious.Enabled = True
        btnLast.Enabled = True
        btnNext.Enabled = True
        btnClose.Enabled = True
        pnlBrowse.Visible = True
        OnShow()

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        BSAcCshInOut.MovePrevious()
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        BSAcCshInOut.MoveFirst()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        BSAcCshInOut.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        BSAcCshInOut.MoveLast()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Cash In/Out", False)
    End Sub

    Private Sub frmCshInOut_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If btnNew.Enabled Then
                    btnNew_Click(sender, e)
                End If
            Case Keys.Enter
                ' Ctrl+Enter saves only while Save is enabled, that is, in entry mode.
                If ModifierKeys = Keys.Control AndAlso btnSave.Enabled Then
                    btnSave_Click(sender, e)
                    If Me.IsDisposed Then Exit Sub
                End If

                ' The type names are compared exactly, so only plain TextBox and ComboBox controls
                ' make Enter move focus to the next control.
                If Me.ActiveControl.GetType.ToString = GetType(TextBox).ToString Or _
                    Me.ActiveControl.GetType.ToString = GetType(ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If
            Case Keys.C
                If ModifierKeys = Keys.Control Then
                    btnCancel_Click(sender, e)
                End If
            Case Keys.B
                If ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.F6
                btnPrint_Click(sender, e)
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnGenerate_Click(sender, e)

            Case Keys.PageUp
                If ModifierKeys = Keys.Control AndAlso btnFirst.Enabled Then
                    btnFirst_Click(sender, e)
                End If
            Case Keys.PageDown
                If ModifierKeys = Keys.Control AndAlso btnLast.Enabled Then
                    btnLast_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub BSAcCshInOut_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAcCshInOut.PositionChanged
        Dim dr As DataRow

        ' The count check keeps an empty table from reaching Current. A row whose code is not "O"
        ' is shown as Cash In.
        If BSAcCshInOut.Count > 0 Then
            ' This is also called directly from Cancel, with Nothing for both arguments, to
            ' refresh the buttons.
            dr = CType(Me.BSAcCshInOut.Current, DataRowView).Row
            If dr("CshInOut").ToString = "O" Then
                rbCashOut.Checked = True
                rbCashOut.ForeColor = Color.White
                rbCashIn.ForeColor = Color.FromArgb(144, 156, 182)
            Else
                rbCashIn.Checked = True
                rbCashIn.ForeColor = Color.White
                rbCashOut.ForeColor = Color.FromArgb(144, 156, 182)
            End If
        End If
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click, SimpleButton7.Click, SimpleButton6.Click, SimpleButton5.Click, SimpleButton4.Click, SimpleButton13.Click, SimpleButton12.Click, SimpleButton11.Click, SimpleButton10.Click, SimpleButton9.Click, btn4.Click
        Dim btnNum As DevExpress.XtraEditors.SimpleButton
        btnNum = CType(sender, DevExpress.XtraEditors.SimpleButton)
        ' The button text ("0" to "9" or ".") is added to the amount, as the other keypads do
        ' (SendKeys types nothing under Mono).
        txtAmount.Focus()
        ' The keypad appends text, so after Clear sets "0", pressing 5 gives "05", and pressing
        ' "." twice gives two points.
        txtAmount.Text &= btnNum.Text
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtAmount.Text = "0"
        txtAmount.Focus()
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        ' Backspace removes the last character, for example "12.5" becomes "12."; on empty text it
        ' only restores focus.
        If Len(txtAmount.Text) > 0 Then
            txtAmount.Text = Mid(txtAmount.Text, 1, Len(txtAmount.Text) - 1)
        End If
        txtAmount.Focus()
    End Sub

    Private Function CheckBlank() As Boolean
        ' Only empty text is rejected; the "0" that Clear leaves passes this check.
        If cboCashier.Text = "" Then
            ShowWaitDialog("Cashier ID Cannot be blank.", True, "")
            Return True
        ElseIf txtAmount.Text = "" Then
            ShowWaitDialog("Amount Cannot be blank.", True, "")
            Return True
        End If
        Return False
    End Function

    Private Sub txtRemark_Leave(sender As Object, e As EventArgs)
        cboCashier.Focus()
    End Sub

    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        ' The access check runs here as well, because F7 calls this handler even when the button
        ' is hidden.
        If Not FuncLib.CheckUserAccess("10259") Then Exit Sub

        If dgBrowse.RowCount = 0 Then
            ShowWaitDialog("Please Choose The Document.", True, "")
            Exit Sub
        End If
        Try
            ' This call differs from Print only in its fourth argument, 1 instead of 2.
            GenerateReport("Exec pfRpPosCashInOut " + stQuotedStr(dgBrowse.CurrentRow.Cells("DocumentNo").Value.ToString), "CashInOut", "CashInOut.mrt", 1, "")
        Catch ex As Exception
            CatchError(50029, "Error Generate Cash In/Out Report", ex.Message)
        End Try
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' Index 0 loads with FillByMonth and any other choice loads with the full Fill, both into
        ' the table the grid and the binding source share.
        If cboRecord.SelectedIndex = 0 Then
            AcCshInOutTableAdapter.FillByMonth(FNBDataSet.AcCshInOut)
        Else
            AcCshInOutTableAdapter.Fill(FNBDataSet.AcCshInOut)
        End If
    End Sub

    Private Sub dgBrowse_DoubleClick(sender As Object, e As EventArgs) Handles dgBrowse.DoubleClick
        tcbrowse.SelectedTabIndex = 0
    End Sub

    ''' <summary>
    ''' This handler serves the view and history radio buttons: it greys both, then blackens the
    ''' checked one and shows its tab.
    ''' </summary>
    Private Sub rbCashOut_CheckedChanged(sender As Object, e As EventArgs) Handles rdView.CheckedChanged, rdHistory.CheckedChanged

        ResetRBFontColor()
        If rdView.Checked = True Then
            tcbrowse.SelectedTabIndex = 0
            rdView.ForeColor = Color.Black
        ElseIf rdHistory.Checked = True Then
            tcbrowse.SelectedTabIndex = 1
            rdHistory.ForeColor = Color.Black
        End If

    End Sub

    Private Sub ResetRBFontColor()
        rdView.ForeColor = Color.FromArgb(188, 195, 213)
        rdHistory.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub

    ''' <summary>
    ''' Both in/out buttons run this handler. The checked one turns white and the other grey, the
    ''' same colors PositionChanged applies.
    ''' </summary>
    Private Sub rbCashIn_CheckedChanged(sender As Object, e As EventArgs) Handles rbCashIn.CheckedChanged, rbCashOut.CheckedChanged
        If rbCashOut.Checked Then
            rbCashOut.ForeColor = Color.White
            rbCashIn.ForeColor = Color.FromArgb(144, 156, 182)
        Else
            rbCashIn.ForeColor = Color.White
            rbCashOut.ForeColor = Color.FromArgb(144, 156, 182)
        End If
    End Sub

End Class
