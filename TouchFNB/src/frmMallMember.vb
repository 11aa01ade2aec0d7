' Collects a mall member's card number and mobile number for the current row of frmMain.BSAccsm.
' On load it reads the active AcPOSMallMember record for the customer ID held in
' frmMain.btnMall.Tag, adds an asterisk to each field that record requires, and prefills from the
' row. Confirming re-checks those requirements, writes both values back to the row, shows
' frmMain's clear button and disposes the form. Cancelling, once confirmed, resets the member
' through SetMember(sDefaultCardId) and blanks both values.
Imports DevExpress.Utils

Public Class frmMallMember

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        'Main Background color
        PanelControl1.BackColor = GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        'Panel Background color
        PanelControl2.BackColor = GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        'Button color
        btnYes.BackColor = GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    Private Sub btnYes_Click(sender As Object, e As EventArgs) Handles btnYes.Click
        Dim dt As DataTable = New DataTable
        ' The requirement flags are read again here rather than kept from Load, and Rows(0)
        ' expects at least one active record for the customer.
        dt = OpenSql("Select top 1 * from AcPOSMallMember where IsActive = 'Y' and AcCustomerID = " & stQuotedStr(frmMain.btnMall.Tag.ToString))
        ' The card check comes first, so when both fields are required and both are empty, only
        ' the card message is shown.
        If dt.Rows(0)("IsForceCardNo").ToString = "Y" And txtCardNo.Text = "" Then
            ShowWaitDialog("Card No Is Required!", True)
        ElseIf dt.Rows(0)("IsForceMobileNo").ToString = "Y" And txtMobileNo.Text = "" Then
            ShowWaitDialog("Mobile No Is Required!", True)
        Else
            ' BeginEdit/EndEdit around the two assignments commits the card and mobile values to
            ' the current row as one edit.
            Dim BSdr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            BSdr.BeginEdit()
            BSdr("POSMallCustCardNo") = txtCardNo.Text
            BSdr("POSMallCustMobile") = txtMobileNo.Text
            BSdr.EndEdit()
            frmMain.btnClearMallMember.Visible = True
            Me.Dispose()
        End If
    End Sub

    Private Sub frmMallMember_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim BSDr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dt As New DataTable
        dt = OpenSql("Select top 1 * from AcPOSMallMember where IsActive = 'Y' and AcCustomerID = " & stQuotedStr(frmMain.btnMall.Tag.ToString))
        If dt.Rows(0)("IsForceCardNo").ToString = "Y" Then
            txtCardNo.Properties.AdvancedModeOptions.Label = "Card No*"
        Else
            txtCardNo.Properties.AdvancedModeOptions.Label = "Card No"
        End If
        If dt.Rows(0)("IsForceMobileNo").ToString = "Y" Then
            txtMobileNo.Properties.AdvancedModeOptions.Label = "Mobile No*"
        Else
            txtMobileNo.Properties.AdvancedModeOptions.Label = "Mobile No"
        End If
        ' Only nonblank stored values are copied, so reopening the dialog shows what was entered
        ' before.
        If BSDr("POSMallCustCardNo").ToString <> "" Then txtCardNo.Text = BSDr("POSMallCustCardNo").ToString
        If BSDr("POSMallCustMobile").ToString <> "" Then txtMobileNo.Text = BSDr("POSMallCustMobile").ToString

        txtCardNo.Select()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If ShowConfirmDialog("Cancel Mall Member?") = System.Windows.Forms.DialogResult.Yes Then
            frmMain.SetMember(sDefaultCardId)
            frmMain.sIsMember = "N"
            Dim BSdr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            BSdr.BeginEdit()
            BSdr("POSMallCustCardNo") = ""
            BSdr("POSMallCustMobile") = ""
            BSdr.EndEdit()
            frmMain.btnClearMallMember.Visible = False
        End If


    End Sub

    Private Sub txtCardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCardNo.KeyDown
        ' Enter moves from card to mobile, and Enter in mobile submits, so the form can be
        ' completed from the keyboard alone.
        If e.KeyCode = Keys.Enter Then txtMobileNo.Select()
    End Sub

    Private Sub txtMobileNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMobileNo.KeyDown
        If e.KeyCode = Keys.Enter Then btnYes.PerformClick()
    End Sub
End Class
