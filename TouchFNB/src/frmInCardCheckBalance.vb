' Looks up an InCard's balance through SmartIncardManager and shows the name, points, amount,
' credit and balance message, plus up to three point-expiry rows read from the local
' AcINCardPointExpiry table. On load the card number is copied from frmIncardCustomer and the
' check runs at once. Enter in the card box and Ctrl+Enter on the form also run it. A check logs
' in through frmMain.NewSmartInCard and queries only when that login leaves a non-empty session
' code. Any other reply status is handed to frmIncardProcess, and the form widens only when expiry
' rows exist.
Imports Newtonsoft

Public Class frmInCardCheckBalance
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If sSysTheme <> "Default" Then
            ' The theme is applied only when the system theme is not "Default"; otherwise the
            ' designer styling stays.
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs) Handles btnCheckBalance.Click
        ' An empty number shows a prompt and returns before the cursor changes, so nothing needs
        ' restoring.
        If txtCardNo.Text = "" Then
            ShowWaitDialog("Please Key in the InCard No.", True, "")
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim NewSmartInCard As New SmartIncardManager
            Dim smartincard As New SmartIncard
            Dim strResult, FullCardNo As String
            Dim UserJson As Object
            NewSmartInCard.DoLogin(frmMain.NewSmartInCard)
            If frmMain.NewSmartInCard.SesCode <> "" Then

                ' The stored card bin is prefixed only to numbers shorter than 16 characters, e.g.
                ' bin "1234" plus typed "567890" gives "1234567890"; 16 or more characters are
                ' sent as typed.
                If frmMain.NewSmartInCard.CardBin <> "" And txtCardNo.Text.Length < 16 Then
                    FullCardNo = frmMain.NewSmartInCard.CardBin & txtCardNo.Text
                Else
                    FullCardNo = txtCardNo.Text
                End If
                strResult = NewSmartInCard.CheckBalance(FullCardNo, "", "2", 0)
                ' An empty result clears the labels from the last check.
                If strResult <> "" Then
                    UserJson = Newtonsoft.Json.JsonConvert.DeserializeObject(strResult)

                    ' UserJson is late-bound, so keys are read by name at run time; only "BALANCE"
                    ' and "COMPLETE" count as success.
                    If UserJson("Status") = "BALANCE" Or UserJson("Status") = "COMPLETE" Then

                        lblName.Text = UserJson("name")
                        lblPoints.Text = UserJson("balance")
                        ' Int rounds down, so an amount of 12.75 shows as "RM 12".
                        lblAmount.Text = "RM " & Int(UserJson("amount"))
                        lblCredit.Text = UserJson("creditBalance")
                        '---------13/07/2021
                        lblBalanceMsg.Text = UserJson("balanceMsg")

                        'Get Point Validity value
                        Dim dtPointExpiry As DataTable = FuncLib.OpenSql("Select * from AcINCardPointExpiry where CardID = " & FuncLib.stQuotedStr(txtCardNo.Text))
                        Dim ctr As Integer = 0

                        ' The expiry table is queried with the typed number, not FullCardNo. The
                        ' labels are always reset first, and ctr gives each row a 1-based
                        ' position.
                        If dtPointExpiry.Rows.Count > 0 Then
                            Call ResetExpiryPointsLabel()
                            For Each dtr As DataRow In dtPointExpiry.Rows
                                ctr += 1
                                Call SetExpiryInfo(ctr, dtr)
                            Next

                            ' The form is widened and re-centred only when at least one expiry row
                            ' was found.
                            Call ShowExpiryPointsMode()
                        Else
                            Call ResetExpiryPointsLabel()
                        End If
                    Else
                        lblName.Text = ""
                        lblPoints.Text = ""
                        lblAmount.Text = ""
                        lblCredit.Text = ""
                        Call ResetExpiryPointsLabel()

                        ' Failure replies are passed as raw JSON to frmIncardProcess, which
                        ' interprets and displays them.
                        frmIncardProcess.Show()
                        frmIncardProcess.lblfunction.Text = "Check Point Balance"
                        frmIncardProcess.ProcessJsonResult(strResult)
                        ' DoEvents lets the process form paint before this handler returns.
                        Application.DoEvents()
                    End If
                Else
                    lblName.Text = ""
                    lblPoints.Text = ""
                    lblAmount.Text = ""
                    lblCredit.Text = ""
                    Call ResetExpiryPointsLabel()
                End If

            Else
                lblName.Text = ""
                lblPoints.Text = ""
                lblAmount.Text = ""
                lblCredit.Text = ""
                Call ResetExpiryPointsLabel()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Every exception is caught above, so the cursor is always restored here.
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Maps row position to a label pair: rows 2, 3 and 4 fill the first, second and third pair.
    ''' Row 1 and any row past 4 fall to the empty Case Else and are not shown.
    ''' </summary>
    Private Sub SetExpiryInfo(ByVal number As Integer, ByVal records As DataRow)
        Select Case number
            Case 2
                lblPtExpMonth01.Visible = True
                lblPtExpMonth1.Visible = True
                lblPtExpMonth1.Text = records("ValidInfo")
                lblPtExpMonth01.Text = records("PointExpiry")
            Case 3
                lblPtExpMonth02.Visible = True
                lblPtExpMonth2.Visible = True
                lblPtExpMonth2.Text = records("ValidInfo")
                lblPtExpMonth02.Text = records("PointExpiry")
            Case 4
                lblPtExpMonth03.Visible = True
                lblPtExpMonth3.Visible = True
                lblPtExpMonth3.Text = records("ValidInfo")
                lblPtExpMonth03.Text = records("PointExpiry")
            Case Else


        End Select



    End Sub

    ''' <summary>
    ''' Hides all six expiry labels and returns the form to its narrow width before any new rows are
    ''' filled.
    ''' </summary>
    Private Sub ResetExpiryPointsLabel()

        lblPtExpMonth01.Visible = False
        lblPtExpMonth1.Visible = False
        lblPtExpMonth02.Visible = False
        lblPtExpMonth2.Visible = False
        lblPtExpMonth03.Visible = False
        lblPtExpMonth3.Visible = False

        Me.Width = 758
        pnlExpiryPoint.Visible = True


    End Sub


    Private Sub ShowExpiryPointsMode()

        Me.Width = 1024
        Me.CenterToScreen()

    End Sub

    Private Sub txtCardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCardNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtCardNo.Text <> "" Then
                ' A swiped entry starting with "%" and longer than 30 characters is cut to the 16
                ' characters from index 12. The length test guarantees the 28 characters Substring
                ' needs.
                If txtCardNo.Text.Substring(0, 1) = "%" Then
                    If txtCardNo.Text.Length > 30 Then
                        txtCardNo.Text = txtCardNo.Text.Substring(12, 16)
                    End If
                End If
            End If
            ' Runs even on empty text, so the click handler's prompt appears.
            btnCheckBalance.PerformClick()
        End If
    End Sub

    Private Sub txtCardNo_TextChanged(sender As Object, e As EventArgs) Handles txtCardNo.TextChanged

    End Sub

    Private Sub frmInCardCheckBalance_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' ModifierKeys must equal Control exactly, so Ctrl+Shift+Enter does not trigger a
                ' check.
                If ModifierKeys = Keys.Control Then
                    btnCheckBalance.PerformClick()
                End If
            Case Keys.Escape
                Me.Dispose()
        End Select
    End Sub

    Private Sub frmInCardCheckBalance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCardNo.Text = frmIncardCustomer.lblCardNo.Text
        Dim voucherCnt As String
        voucherCnt = frmIncardCustomer.btnVoucher.Text
        If voucherCnt <> "" Then
            lblVoucherCount.Text = voucherCnt
        Else
            lblVoucherCount.Text = "0"
        End If

        ' The check runs on open only when frmIncardCustomer supplied a card number.
        If txtCardNo.Text <> "" Then
            btnCheckBalance.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Closes the form when the designer-configured timer fires.
    ''' </summary>
    Private Sub timerautoclose_Tick(sender As Object, e As EventArgs) Handles timerautoclose.Tick
        Me.Dispose()
    End Sub
End Class
