''' <summary>
''' Lets the operator pick a card renewal package, enter or swipe a card number and then renew that
''' card through the sale and payment flow on frmMain. On load, a panel is filled with one button
''' per active package from the stock tables; clicking a button records its barcode and fills the
''' renewal year. Renew Now logs in through SmartIncardManager, checks the card against the server,
''' then adds the chosen barcode as a one-quantity item and runs frmMain's payment while
''' frmMain.bIsSmartInCardRenew is set. The card number comes from frmIncardCustomer, and that form
''' is cleared or disposed when this one cancels or finishes.
''' </summary>
Public Class frmInCardRenew
    Private InCardRenewBtn() As InCardRenewButton
    Private FSelectedInCardValue As Integer
    ''' <summary>
    ''' Reads and writes the same Integer field, so any value set here is stored as an Integer.
    ''' </summary>
    Public Property SelectedInCardValue As Decimal
        Get
            Return FSelectedInCardValue
        End Get
        Set(ByVal Value As Decimal)
            FSelectedInCardValue = Value
        End Set
    End Property

    Private FSelectedInCardRenewCode As String
    ''' <summary>
    ''' Shares its backing field with the package buttons, which overwrite it on each click; Renew
    ''' Now sends whatever value it holds to frmMain.SetItem.
    ''' </summary>
    Public Property SelectedInCardCode As String
        Get
            Return FSelectedInCardRenewCode
        End Get
        Set(ByVal Value As String)
            FSelectedInCardRenewCode = Value
        End Set
    End Property
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Only a Yes answer clears the customer form's card details and closes this form; any
        ' other answer leaves both forms as they are.
        If ShowConfirmDialog("Are You Sure to Cancel InCard Renewal") = Windows.Forms.DialogResult.Yes Then
            frmIncardCustomer.ClearCardInfo()
            Me.Cursor = Cursors.Default
            Me.Close()
            MyBase.Dispose()
        End If
    End Sub

    Private Sub frmInCardRenew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcInCardRenewTableAdapter.Fill(Me.FNBDataSet.AcInCardRenew)
        Try
            pnlInCardButton.Controls.Clear()
            ' The panel is cleared first so that the generated buttons are the only controls in
            ' it.
            LoadINCardButton()
            ' Starts with the card number already shown on the customer form; the operator can
            ' still overwrite it.
            txtIncardNo.Text = frmIncardCustomer.lblCardNo.Text
        Catch ex As Exception
            CatchError(0, "Error Load INCard Button", ex.Message)
        End Try
    End Sub

    Private Sub txtIncardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtIncardNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtIncardNo.Text <> "" Then
                ' Input that starts with "%" and is longer than 30 characters is cut down to the
                ' 16 characters starting at index 12 when Enter is pressed; shorter or other input
                ' is left unchanged.
                If txtIncardNo.Text.Substring(0, 1) = "%" Then
                    If txtIncardNo.Text.Length > 30 Then
                        txtIncardNo.Text = txtIncardNo.Text.Substring(12, 16)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub frmInCardRenew_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtIncardNo.Focus()
    End Sub

    Private Sub frmInCardRenew_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape closes without the confirmation prompt and without clearing the customer
                ' form's card details, unlike the Close button.
                Me.Close()
                MyBase.Dispose()
            Case Keys.Enter
                ' Only Ctrl+Enter starts a renewal; a plain Enter does nothing here.
                If Control.ModifierKeys = Keys.Control Then btnRenewNow.PerformClick()
        End Select
    End Sub

    ''' <summary>
    ''' Count of buttons created so far; it is used to size the array and to give each button a
    ''' unique name.
    ''' </summary>
    Private cw As Integer

    Private Sub LoadINCardButton()

        Dim MaxCols As Integer = 6
        Dim buttonRow As Integer = 1
        Dim buttonCol As Integer = 1
        Dim dt As New DataTable

        ' Only rows that are active in both tables are returned, ordered by PosDisplaySeq, so the
        ' display sequence sets the order of the buttons.
        dt = FuncLib.OpenSQL("SELECT a.Barcode,a.Description,b.RenewalYear,b.POSDisplaySeq,a.PosPrice From AcStkAll a, AcINCardStockas b where a.Code = b.AcStockID and a.Uom = b.AcStockUOMID and a.Active = 'Y' and b.Active= 'Y' order by b.PosDisplaySeq")

        For Each r As DataRow In dt.Rows
            cw += 1

            ReDim InCardRenewBtn(cw)
            InCardRenewBtn(cw - 1) = New InCardRenewButton()
            With InCardRenewBtn(cw - 1)
                .Name = "InCardRenewBtn" & cw
                .Text = r.Item("Description")
                .InCardValue = r.Item("PosPrice")
                .InCardRenewBarCode = r.Item("Barcode")
                .InCardRenewYear = r.Item("RenewalYear")
                .Height = 100
                .Width = 150
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                .Font = New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
                ' Each button sits in a 155 by 105 grid cell (button size plus a 5 pixel gap) with
                ' a 5 pixel margin: for example, column 3 of row 2 goes at ((3-1)*155+5,
                ' (2-1)*105+5) = (315, 110).
                .Location = New Point((buttonCol - 1) * (.Width + 5) + If(buttonCol - 1 = 0, 5, 5), ((buttonRow - 1) * (.Height + 5) + If(buttonRow = 0, 5, 5)))
                .ForeColor = System.Drawing.Color.FromArgb(88, 92, 101)
                .Appearance.BorderColor = System.Drawing.Color.FromArgb(206, 210, 219)
                .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
                .LookAndFeel.UseDefaultLookAndFeel = False
                .Appearance.BackColor = System.Drawing.Color.FromArgb(232, 238, 252)
                .Appearance.Options.UseBackColor = True
            End With
            AddHandler InCardRenewBtn(cw - 1).Click, AddressOf InCardRenewBtnClick
            pnlInCardButton.Controls.AddRange(New Control() {InCardRenewBtn(cw - 1)})
            ' After the sixth column the layout wraps to column 1 of the next row, so the seventh
            ' button lands at (5, 110).
            If buttonCol Mod MaxCols = 0 Then
                buttonCol = 1
                buttonRow += 1
            Else
                buttonCol += 1
            End If
        Next

        dt.Dispose()
    End Sub

    ''' <summary>
    ''' The sender is always one of the generated package buttons, because this handler is attached
    ''' only to them in LoadINCardButton.
    ''' </summary>
    Private Sub InCardRenewBtnClick(sender As Object, e As EventArgs)
        Dim b As InCardRenewButton
        b = sender
        FSelectedInCardRenewCode = b.InCardRenewBarCode
        edtRenewYear.Text = b.InCardRenewYear
        txtIncardNo.Focus()
    End Sub

    Private Sub btnRenewNow_Click(sender As Object, e As EventArgs) Handles btnRenewNow.Click
        If txtIncardNo.Text = "" Then
            ShowWaitDialog("Please Key in InCard No.", True, "")
            txtIncardNo.Focus()
            Exit Sub
        End If
        ' Checks the year set by the last package clicked, so the renewal cannot start until a
        ' package with a nonzero year has been chosen.
        If edtRenewYear.Text = "" Or edtRenewYear.Text = "0" Then
            ShowWaitDialog("Renewal Year not allow Blank or Zero.", True, "")
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sIncardManager = New SmartIncardManager
            Dim SmartInCardResult As SmartIncard
            SmartInCardResult = New SmartIncard()
            ' Do Incard Login.
            sIncardManager.DoLogin(frmMain.NewSmartInCard)

            ' An empty session code after DoLogin counts as a failed server connection.
            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' End of Do Incard Login.
                ' Default CardNo when first Open Form
                If frmMain.NewSmartInCard.CardBin <> "" And txtIncardNo.Text.Length < 16 Then
                    ' An input shorter than 16 characters is taken as the part after the BIN, so
                    ' the configured CardBin is put in front of it; longer input, or an empty
                    ' CardBin, is used as typed.
                    frmMain.NewSmartInCard.CardNo = frmMain.NewSmartInCard.CardBin & txtIncardNo.Text
                Else
                    frmMain.NewSmartInCard.CardNo = txtIncardNo.Text
                End If
                Dim result As String = sIncardManager.CheckBalance(frmMain.NewSmartInCard.CardNo, "", "2", 1)    ' 1 Check SellPoint, 2 Check SmartAcc Voucher.
                If result <> "" Then
                    Dim ds As New DataSet()
                    Dim sr As New IO.StringReader(result)
                    ' The balance reply is XML; its first row's statusMSG is checked for the
                    ' not-found text, and any other status lets the renewal go on.
                    ds.ReadXml(sr)
                    If ds.Tables(0).Rows(0)("statusMSG").ToString.ToUpper.Contains("CARD DOES NOT EXIST") Then
                        ShowWaitDialog("Invalid INCard No, Please Check the Card No.", True, "")
                        Me.Cursor = Cursors.Default
                        Exit Sub
                    End If
                    If ShowConfirmDialog("Are You Sure to Renew the INCard?") <> Windows.Forms.DialogResult.Yes Then Me.Cursor = Cursors.Default : Exit Sub
                    frmMain.bIsSmartInCardRenew = True

                    ' The flag must be set before the item is added and payment runs, and it is
                    ' cleared right afterward, so frmMain treats only this one sale as a renewal.
                    frmMain.SetItem(FSelectedInCardRenewCode, 1)
                    Me.Hide()
                    frmMain.btnPayment_Click(frmMain.btnPayment, EventArgs.Empty)
                    frmMain.bIsSmartInCardRenew = False
                    Me.Cursor = Cursors.Default
                    MyBase.Dispose()
                Else
                    ShowWaitDialog("Not Able to connect to the server, InCard Renewal Failed.", True, "")
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            Else
                ShowWaitDialog("Not Able to connect to the server, InCard Renewal Failed.", True, "")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
        Catch ex As Exception
            ' Clears the flag so that a failure partway through does not leave frmMain in renewal
            ' mode.
            frmMain.bIsSmartInCardRenew = False
            Me.Cursor = Cursors.Default
            CatchError(99010, "INCard Process Error.", ex.Message)
            MyBase.Dispose()
        End Try
        ' This runs on success and after an exception. The card-not-found, declined-confirmation,
        ' failed-login and empty-balance exits return before it, leaving the renewal form open.
        frmIncardCustomer.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Renew InCard", False)
    End Sub

    ''' <summary>
    ''' Shared by both radio buttons: both are first reset to grey, then the checked one is shown in
    ''' black and picks the tab (Browse shows tab 1, View shows tab 0).
    ''' </summary>
    Private Sub rdBrowse_CheckedChanged(sender As Object, e As EventArgs) Handles rdView.CheckedChanged, rdBrowse.CheckedChanged
        ResetRBFontColor()
        If rdBrowse.Checked Then
            TabControl1.SelectedTabIndex = 1
            rdBrowse.ForeColor = System.Drawing.Color.Black
        ElseIf rdView.Checked Then
            TabControl1.SelectedTabIndex = 0
            rdView.ForeColor = System.Drawing.Color.Black
        End If
    End Sub


    Private Sub ResetRBFontColor()
        rdBrowse.ForeColor = System.Drawing.Color.FromArgb(188, 195, 213)
        rdView.ForeColor = System.Drawing.Color.FromArgb(188, 195, 213)
    End Sub
End Class
