' Opens the terminal's cash counter by collecting an opening float on a numeric keypad and a
' business date. The date is checked against today, the stored cut-off date and the cut-off time.
' On success the opening is recorded in the terminal settings and the counter history, and the new
' business date is saved. The Shown handler seeds the amount, date and session number from shared
' globals. The keypad, backspace, clear and key filter only edit the amount text, while
' btnOK_Click runs the checks, writes, then either starts a new shift or reshows the main form
' before an optional pending-card upload.
Imports DevExpress.XtraEditors.Controls

Public Class frmOpenCounter
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The theme runs right after InitializeComponent so it overrides the designer colours;
        ' with "Default" the designer look is kept.
        If sSysTheme <> "Default" Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.Options.UseBackColor = True
        ' Clearing the background image and using the default paint style lets the themed back
        ' colour show.
        btnOK.BackgroundImage = Nothing
        btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        btnBackSpace.ImageOptions.Image = My.Resources.Delete_white_60
        btnClear.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnClear.Appearance.Options.UseBackColor = True
        btnClear.BackgroundImage = Nothing
        btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    Private Sub frmOpenCounter_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' The amount is pre-filled and fully selected, so the first keypad press replaces it
        ' rather than appending (see btn0_Click).
        txtInput.Text = fCounterOpenAmount
        txtInput.SelectAll()

        ' A counter in status "C" starts at the current time. Otherwise the stored business date
        ' is used, except on one fixed date. There, if the stored date is earlier and a SysSetting
        ' row has IsEnableSVT or IsEnableSLT set to 'Y', the date is forced to that fixed date and
        ' locked.
        If sCounterStatus = "C" Then
            BusinessCutOffDate.EditValue = Date.Now
        Else
            If Date.Now.Date = "1-9-2018" And sBusinessCutOffDate.ToShortDateString < CDate("1-9-2018") Then
                If OpenSql("Select IsEnableSVT from SysSetting Where IsEnableSVT = 'Y' or IsEnableSLT='Y'").Rows.Count > 0 Then
                    BusinessCutOffDate.EditValue = "1-9-2018 12:00AM"
                    BusinessCutOffDate.Enabled = False
                End If

            Else
                BusinessCutOffDate.EditValue = sBusinessCutOffDate
            End If

        End If


        txtInput.Select()
        ' The session label shows the last SHFT document number for this terminal.
        lblSessionID.Text = GetLastDocNo(sTerminal, "SHFT")
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtInput.Text = ""
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' An empty amount does nothing; other text has already been normalised by CheckIsNumeric
        ' in the Validating handler.
        If txtInput.Text = "" Then Exit Sub
        Dim sSql, sDateTime As String

        ' The checks run in this order: not after tomorrow, not before the saved cut-off date, not
        ' an already closed day, then confirm a back-dated choice. With today the 10th, the 12th
        ' is rejected and the 11th accepted.
        If Me.BusinessCutOffDate.EditValue > Today.AddDays(1) Then
            ShowWaitDialog("Invalid Business Date, System Only allow Up to Next Business Day", True, "")
            Exit Sub
        End If

        ' This expects SysSetting to return at least one row, since Rows(0) on an empty result
        ' throws.
        If Me.BusinessCutOffDate.EditValue < CDate(OpenSql("Select BusinessCutOffDate from SysSetting").Rows(0)!BusinessCutOffDate) Then
            ShowWaitDialog("Invalid Business Date, Not Allow Business Date Before The Last Transaction", True, "")
            Exit Sub
        End If


        ' Example with stored date 5th and cut-off time 06:00. Picking the 5th on the 7th fails
        ' clause one (7th > 6th). Picking the 6th on the 7th fails clause two. Picking the 5th on
        ' the 6th at 07:00 fails clause three. Picking the 5th on the 6th at 05:00 passes and then
        ' asks for back-date confirmation.
        If (CDate(BusinessCutOffDate.Text).Date = sBusinessCutOffDate And Date.Now.Date > sBusinessCutOffDate.AddDays(1)) Or _
            ((CDate(BusinessCutOffDate.Text).Date > sBusinessCutOffDate) And CDate(BusinessCutOffDate.Text).Date < Date.Now.Date) Or _
            (CDate(BusinessCutOffDate.Text).Date = sBusinessCutOffDate And Date.Now.TimeOfDay >= sBusinessCutOffTime And CDate(BusinessCutOffDate.Text).Date < Date.Now.Date) Then
            ShowWaitDialog("Invalid Business Date, the business date is over.", True, "")
            Exit Sub
        End If

        If Date.Now.Date > BusinessCutOffDate.EditValue Then
            If ShowConfirmDialog("Are You Sure to set back dated Business Date?") <> System.Windows.Forms.DialogResult.Yes Then Exit Sub
        End If
        ' The timestamp is taken once so the settings row and the history row carry the same open
        ' time.
        sDateTime = Date.Now.ToString
        ' Val reads the leading number and InvariantCulture keeps a dot decimal in the SQL
        ' whatever the locale; "12.50" becomes 12.5.
        ExecSQL("Update SysterminalSetting Set sCounterStatus ='O',OpeningAmt = " & Val(txtInput.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) _
        & ",CounterOpenBy=" & stQuotedStr(frmLogin.sCashier) _
        & ",CounterOpenTime=" & stSqlDateTime(CDate(sDateTime)) _
            & " Where terminal = " & stQuotedStr(sTerminal))


        ExecSQL("Insert SysterminalCounterHist (Terminal,sCounterStatus,CounterOpenBy,CounterOpenTime,CounterOpenAmount)Values(" & stQuotedStr(sTerminal) & ",'O'," & stQuotedStr(frmLogin.sCashier) & "," & stSqlDateTime(CDate(sDateTime)) & "," & Val(txtInput.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & ")")
        sSql = "Update SysSetting Set BusinessCutOffDate = ' " & CDate(Me.BusinessCutOffDate.EditValue).ToShortDateString & " ' "
        ' Only the business date update is wrapped; a failure is reported through CatchError and
        ' does not undo the two writes above.
        Try
            ExecSQL(sSql)
        Catch ex As Exception
            CatchError(51000, "Fail to update business cut off date", ex.ToString)
        End Try


        DefaultValue()
        GstMalaysia.ReInstance()

        ' The cash drawer is kicked only when sIsOpenDrawerAfterOpen is "Y".
        If sIsOpenDrawerAfterOpen = "Y" Then KickDrawer(False)

        ' With the shift closed, a new shift starts with the raw amount text; otherwise the main
        ' form is recreated and this form is disposed.
        If sShiftStatus = "C" Then
            Call frmOpenShift.StartNewShift(txtInput.Text)
        Else
            frmMain.Dispose()
            frmMain.Show()
            Me.Dispose()
        End If

        ' The pending-record check runs only when a secure code is set. Errors are shown as a
        ' warning instead of propagating, so the counter stays opened.
        Try
            If frmMain.NewSmartInCard.SecureCode <> "" Then
                If frmMain.NewSmartInCard.CheckIsInCardPendingRecord Then
                    Dim frm As New frmInCardUploadSale
                    With frm
                        .tpSubmitted.PageVisible = False
                        .tpFailedUpload.PageVisible = False
                        .lblTitle.Text = "Upload Brightleaf Record"
                        .ShowUploadSale(frmMain, True)
                    End With

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(String.Format("Unable to upload Brightleaf sales.{0}{1}", vbCrLf, ex.Message), "Upload Sales", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Private Sub txtInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInput.KeyPress

        ' A second dot is refused; 46 is the character code of '.'.
        If txtInput.Text.Contains(".") And Asc(e.KeyChar) = 46 Then
            e.Handled = True
            Exit Sub
        End If

        ' Keys outside '0'..'9' are dropped unless they are backspace or a dot.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            If Not Asc(e.KeyChar) = Keys.Back Then
                If Not Asc(e.KeyChar) = 46 Then '46 Is fully stop
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    Private Sub txtInput_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInput.Validating
        txtInput.Text = CheckIsNumeric(txtInput.Text)
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn6.Click, btn1.Click, btn9.Click, btn7.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn8.Click, btnDot.Click, btn0.Click

        ' When the whole text is selected, as after Shown, the pressed key replaces it; an empty
        ' text also matches and is harmless.
        If txtInput.SelectionLength = Len(txtInput.Text) Then
            txtInput.Text = ""
        End If
        Dim btnNum As DevExpress.XtraEditors.SimpleButton = sender
        ' This applies the same single-dot rule as the key filter.
        If txtInput.Text.Contains(".") And Asc(btnNum.Text) = 46 Then Exit Sub
        txtInput.Text = txtInput.Text & btnNum.Text

    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then
            ' Mid from position 1 with length minus one drops the last character.
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub


    Private Sub DateNavigator_Spin(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.SpinEventArgs) Handles DateNavigator.Spin
        ' Spinning acts only when the counter status is "C". Up always adds a day. Down normally
        ' works only while the picked day is after today, so it stops at today. The first branch
        ' still allows one step back from today to the stored date before the cut-off time: stored
        ' 5th, now the 6th at 05:00 with cut-off 06:00, picked 6th moves to the 5th.
        Dim selectedDay As Date = CDate(BusinessCutOffDate.Text).Date

        If sCounterStatus = "C" Then

            If e.IsSpinUp Then
                selectedDay = selectedDay.AddDays(1)
                BusinessCutOffDate.EditValue = selectedDay
            Else
                If Date.Now.TimeOfDay < sBusinessCutOffTime And selectedDay.ToShortDateString = sBusinessCutOffDate.AddDays(1) And Now.Date = selectedDay.Date Then
                    selectedDay = selectedDay.AddDays(-1)
                    BusinessCutOffDate.EditValue = selectedDay
                ElseIf (Now.Date - selectedDay.Date).Days < 0 Then
                    selectedDay = selectedDay.AddDays(-1)
                    BusinessCutOffDate.EditValue = selectedDay
                End If
            End If

        End If

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub frmOpenCounter_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Shift+F1 unlocks both the date editor and the navigator for manual editing.
        If e.KeyCode = Keys.F1 Then
            If Control.ModifierKeys = Keys.Shift Then
                BusinessCutOffDate.Properties.ReadOnly = False
                DateNavigator.Properties.ReadOnly = False
            End If
        End If
    End Sub
End Class
