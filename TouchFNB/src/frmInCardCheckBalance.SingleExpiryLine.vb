' Looks up an InCard's balance through SmartIncardManager and shows the name, points, amount and
' credit, plus the first point-expiry row read from AcINCardPointExpiry. On load the form takes
' its card number and voucher count from frmIncardCustomer, and it runs the check at once when a
' number is present. Enter in the card box, Ctrl+Enter on the form or the button runs the check
' again. Each failure path blanks the labels and hides the expiry line, and a status other than
' BALANCE or COMPLETE is handed to frmIncardProcess.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json

Imports SmartAccLibrary.SmartAccModule

Public Class frmInCardCheckBalance
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then

            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        PanelControl3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnCheckBalance.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Dispose()
    End Sub

    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs) Handles btnCheckBalance.Click

        ' An empty box stops before any login or lookup, so the labels keep the previous card's
        ' values.
        If txtCardNo.Text = "" Then
            ShowWaitDialog("Please Key in the InCard No.", True, "")

            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Incard As SmartIncardManager = New SmartAccLibrary.SmartAccModule.SmartIncardManager
            Dim Smartcard As SmartAccLibrary.SmartAccModule.SmartIncard = New SmartAccLibrary.SmartAccModule.SmartIncard
            Dim CardNo As String
            ' DoLogin is given the shared frmMain.NewSmartInCard, and an empty SesCode afterwards
            ' is treated as a failed login.
            Incard.DoLogin(frmMain.NewSmartInCard)

            If frmMain.NewSmartInCard.SesCode <> "" Then
                ' A number shorter than 16 characters gets the configured bin in front, so bin
                ' "1234" with input "567890" looks up "1234567890". Input of 16 or more
                ' characters, or an empty bin, is used as typed.
                If frmMain.NewSmartInCard.CardBin <> "" And txtCardNo.Text.Length < 16 Then
                    CardNo = frmMain.NewSmartInCard.CardBin & txtCardNo.Text
                Else
                    CardNo = txtCardNo.Text
                End If

                Dim JsonResult As String = Incard.CheckBalance(CardNo, "", "2", 0)
                If JsonResult <> "" Then
                    Dim CardView = JsonConvert.DeserializeObject(JsonResult)
                    ' Only BALANCE or COMPLETE count as success. CardView is late-bound, so its
                    ' keys are read by name at run time.
                    If CardView("Status") = "BALANCE" Or CardView("Status") = "COMPLETE" Then


                        lblName.Text = CardView("name")
                        lblPoints.Text = CardView("balance")
                        lblAmount.Text = CardView("amount")
                        lblCredit.Text = CardView("creditBalance")

                        'increase some points expiry area

                        Dim ExpiryPointData As DataTable = OpenSQL("Select * from AcINCardPointExpiry where CardID = " & stQuotedStr(txtCardNo.Text))
                        ' cnt numbers the expiry rows from 1 so SetExpiryInfo knows which slot a
                        ' row belongs to.
                        Dim cnt As Integer = 0

                        If ExpiryPointData.Rows.Count > 0 Then
                            ' The expiry line is hidden first so that a previous card's expiry
                            ' does not stay on screen.
                            ResetExpiryPointsLabel()
                            For Each records As DataRow In ExpiryPointData.Rows
                                cnt += 1
                                SetExpiryInfo(cnt, records)
                            Next
                        Else
                            ResetExpiryPointsLabel()

                        End If


                    Else
                        lblName.Text = ""
                        lblPoints.Text = ""
                        lblAmount.Text = ""
                        lblCredit.Text = ""
                        ResetExpiryPointsLabel()

                        ' The raw JSON goes to frmIncardProcess to be shown there, and DoEvents
                        ' lets that form paint before this handler returns.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Check Point Balance"
                        frmIncardProcess.ProcessJsonResult(JsonResult)
                        Application.DoEvents()

                    End If
                Else
                    lblName.Text = ""
                    lblPoints.Text = ""
                    lblAmount.Text = ""
                    lblCredit.Text = ""
                    ResetExpiryPointsLabel()
                End If

            Else
                lblName.Text = ""
                lblPoints.Text = ""
                lblAmount.Text = ""
                lblCredit.Text = ""
                ResetExpiryPointsLabel()

            End If

        Catch ex As Exception
            ' Any exception, including a key missing from the JSON, is shown in a message box, and
            ' the cursor is still reset after the Try.
            MsgBox(ex.Message)
        End Try

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Row 1 makes lblPtExp visible with its point count and its date as yyyy-MM-dd. Rows 2 to 4
    ''' change nothing, and later rows match no case.
    ''' </summary>
    Private Sub SetExpiryInfo(number As Integer, records As DataRow)
        Select Case number
            Case 1
                lblPtExp.Visible = True
                lblPtExp.Text = records("PointExpiry").ToString & " points will be expiring on " & Convert.ToDateTime(records("PointExpDate")).ToString("yyyy-MM-dd")
            Case 2
            Case 3
            Case 4
        End Select
    End Sub

    Private Sub ResetExpiryPointsLabel()
        lblPtExp.Visible = False


    End Sub

    Private Sub txtCardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCardNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtCardNo.Text <> "" Then
                ' Input that starts with "%" and is longer than 30 characters is cut to the 16
                ' characters starting at index 12, so a 40-character entry keeps characters 13 to
                ' 28. Enter runs the check even when the box is empty, which then just shows the
                ' prompt.
                If txtCardNo.Text.Substring(0, 1) = "%" Then
                    If txtCardNo.Text.Length > 30 Then
                        txtCardNo.Text = txtCardNo.Text.Substring(12, 16)
                    End If
                End If
            End If
            btnCheckBalance.PerformClick()
        End If
    End Sub

    Private Sub txtCardNo_TextChanged(sender As Object, e As EventArgs) Handles txtCardNo.TextChanged

    End Sub

    Private Sub frmInCardCheckBalance_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Dispose()

            Case Keys.Enter
                ' ModifierKeys must equal Control exactly, so Ctrl+Shift+Enter does nothing.
                If ModifierKeys = Keys.Control Then
                    btnCheckBalance.PerformClick()
                End If
        End Select
    End Sub

    Private Sub frmInCardCheckBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Reads labels on frmIncardCustomer's default instance, and an empty card number leaves
        ' the form waiting for input.
        txtCardNo.Text = frmIncardCustomer.lblCardNo.Text

        Dim voucheramount As String = frmIncardCustomer.btnVoucher.Text

        If voucheramount <> "" Then
            lblVoucherCount.Text = voucheramount
        Else
            lblVoucherCount.Text = "0"
        End If

        If txtCardNo.Text <> "" Then
            btnCheckBalance.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' Each tick disposes the form, the same as Escape and the Close button.
    ''' </summary>
    Private Sub timerautoclose_Tick(sender As Object, e As EventArgs) Handles timerautoclose.Tick
        Dispose()
    End Sub
End Class
