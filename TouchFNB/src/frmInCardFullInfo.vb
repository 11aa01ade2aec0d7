''' <summary>
''' A read-only member-details form that shows one member row. The constructor stores the row and
''' applies the custom theme colours when the system theme is not "Default". On Load, each field is
''' copied into text boxes and check boxes by column name. The package name and its HTML
''' notification appear only when the main form's smart card has a tier notification, and balances
''' appear only when the user-access table has the matching TranID. Enter, Escape and the close
''' button all dispose the form.
''' </summary>
Public Class frmInCardFullInfo
    ''' <summary>
    ''' Load reads this row by column name, so a row lacking any listed column throws when the form
    ''' loads.
    ''' </summary>
    Dim memberRow As DataRow
    ''' <summary>Set by the Caring theme; this view edits nothing, so it has nothing to enforce.</summary>
    Public isCompulsoryLastName As Boolean

#Region "Load Custom Theme"

    Public Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

#End Region

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Dispose closes the form and frees its controls, so a closed instance cannot be shown
        ' again.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Both keys close the form because the view has no edits to confirm or cancel.
    ''' </summary>
    Private Sub frmInCardRegistration_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnClose_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
        End Select
    End Sub

    Public Sub New(ByVal fmemberRow As DataRow)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        memberRow = fmemberRow

        ' The designer colours stay in place whenever the theme is "Default".
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub

    Private Sub frmInCardFullInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtcardNo.Text = memberRow("CardNumber").ToString
        txtName.Text = memberRow("Name").ToString
        txtEmail.Text = memberRow("Email").ToString
        txtICNo.Text = memberRow("IDNo").ToString
        txtMobileNo.Text = memberRow("Mobile").ToString
        txtAddress1.Text = memberRow("Addr1").ToString
        txtAddress2.Text = memberRow("Addr2").ToString
        txtRegisteredDate.Text = memberRow("RegDate").ToString
        txtDOB.Text = memberRow("DOB").ToString
        txtStatus.Text = memberRow("Status").ToString
        txtRegisteredOutlet.Text = memberRow("RegOutlet").ToString
        txtExpiryDate.Text = memberRow("Expiry").ToString
        ' An empty notification leaves the package box and HTML panel at their designer
        ' visibility.
        If frmMain.NewSmartInCard.TierNotifyFull <> "" Then
            txtPackage.Text = frmMain.NewSmartInCard.CardPackageName
            txtPackage.Visible = True

            htmlPackageNotification.HtmlTemplate.Template = frmMain.NewSmartInCard.TierNotifyFull
            htmlPackageNotification.Visible = True
        End If

        txtMemberLevel.Text = memberRow("MemberLvl").ToString
        txtPriceLevel.Text = memberRow("PriceLvl").ToString
        txtOwnerID.Text = memberRow("OwnerID").ToString
        txtRemarks.Text = memberRow("Remarks").ToString
        txtRemarks2.Text = memberRow("Remarks2").ToString
        txtPostCode.Text = memberRow("Poskod").ToString
        txtCity.Text = memberRow("City").ToString
        txtState.Text = memberRow("State").ToString


        txtLastname.Text = memberRow("LastName").ToString
        txtSalutation.Text = memberRow("Salutation").ToString


        ' Any row with this TranID grants the balance view, because only a non-zero match count is
        ' checked.
        Dim foundRow As DataRow() = frmMain.dtUserAccess.Select("TranID = '10228'")
        If foundRow.Length > 0 Then
            txtPointBalance.Text = memberRow("PtBal").ToString
            txtPointValueBalance.Text = memberRow("PtValBal").ToString
            txtCreditBalance.Text = memberRow("CreditBal").ToString
        Else
            ' Without access, the balance boxes stay empty and are greyed to ButtonFace.
            txtPointBalance.BackColor = SystemColors.ButtonFace
            txtPointValueBalance.BackColor = SystemColors.ButtonFace
            txtCreditBalance.BackColor = SystemColors.ButtonFace
        End If


        ' Only the exact text "1" ticks the box, so "0", "true" or DBNull leave it unchanged.
        If memberRow("StampEn").ToString = "1" Then
            chkStampEnable.Checked = True
        End If
        If memberRow("PreActiveCard").ToString = "1" Then
            chkPrepaidActive.Checked = True
        End If

        txtInCardRefererNo.Text = memberRow("ReferrerCardNo").ToString

    End Sub

    Private Sub frmInCardFullInfo_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Moving SelectionStart to the text length puts the caret after the card number.
        txtcardNo.SelectionStart = txtcardNo.Text.Length
    End Sub
End Class
