Imports Newtonsoft.Json.Linq

''' <summary>
''' Updates the loaded member's email, name, ID and address on InCard. The fields start from the
''' member that frmIncardCustomer holds; only the parts that changed are sent.
''' </summary>
Public Class frmInCardUpdateEmail
    ''' <summary>
    ''' btnSave_Click reads this flag to refuse an empty last name.
    ''' </summary>
    Public isCompulsoryLastName As Boolean = False

    Public Sub New()
        InitializeComponent()
        Dim fields As Control() = {txtCardNo, cboSalutation, txtName, txtLastName, cboIDType, txtIDNo, txtEmail, txtAddress1, txtAddress2, txtCity, txtPostCode, txtState, txtCountry, txtPassword}
        ' Captions pair with the fields array by index. txtPassword is captioned "Card PIN" and is
        ' sent with the name, ID and address updates.
        Dim captions As String() = {"Card No", "Salutation", "Name", "Last Name", "ID Type", "ID No", "Email", "Address 1", "Address 2", "City", "Post Code", "State", "Country", "Card PIN"}
        For i As Integer = 0 To fields.Length - 1
            tlpFields.Controls.Add(New Label With {.Text = captions(i), .AutoSize = True}, 0, i)
            fields(i).Width = 380
            tlpFields.Controls.Add(fields(i), 1, i)
        Next
        cboSalutation.Items.AddRange({"MR", "MRS", "MS", "DR"})
        cboIDType.Items.AddRange({"IC", "PASSPORT"})
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmInCardUpdateEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The fields start from the values on frmIncardCustomer. btnSave_Click compares against
        ' these same values to find what changed. The PIN is not filled in.
        With frmIncardCustomer
            txtCardNo.Text = .lblCardNo.Text
            cboSalutation.Text = .sSalutation
            txtName.Text = .sName
            txtLastName.Text = .sLastName
            cboIDType.Text = .sIDType
            txtIDNo.Text = .sIDNo
            txtEmail.Text = .sEmail
            txtAddress1.Text = .sAddress1
            txtAddress2.Text = .sAddress2
            txtCity.Text = .sCity
            txtPostCode.Text = .sPostCode
            txtState.Text = .sState
            txtCountry.Text = .sCountry
        End With
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' An empty card number means no member was loaded on frmIncardCustomer.
        If txtCardNo.Text = "" Then
            ShowWaitDialog("Please search the member first.", True, "")
            Exit Sub
        End If
        If isCompulsoryLastName And txtLastName.Text.Trim = "" Then
            ShowWaitDialog("Please key in the member's last name.", True, "")
            Exit Sub
        End If
        Dim sm As New SmartIncardManager
        Dim c = frmIncardCustomer
        ' Each group is sent only when one of its fields differs from the loaded value. AndAlso
        ' skips the call when nothing changed. The first failed update stops the later groups, but
        ' updates already made stay on the server.
        If txtEmail.Text <> c.sEmail AndAlso Not Sent(sm.UpdateEmail(txtCardNo.Text, txtEmail.Text)) Then Exit Sub
        ' The "CustomerName" update carries the salutation, name, last name and PIN, with every
        ' other argument empty.
        If (cboSalutation.Text <> c.sSalutation Or txtName.Text <> c.sName Or txtLastName.Text <> c.sLastName) AndAlso Not Sent(sm.UpdateAddress(txtCardNo.Text, "CustomerName", "", "", "", "", "", "", txtPassword.Text, "", "", cboSalutation.Text, txtName.Text, txtLastName.Text)) Then Exit Sub
        ' The "IDNo" update carries the PIN, ID type and ID number.
        If (cboIDType.Text <> c.sIDType Or txtIDNo.Text <> c.sIDNo) AndAlso Not Sent(sm.UpdateAddress(txtCardNo.Text, "IDNo", "", "", "", "", "", "", txtPassword.Text, cboIDType.Text, txtIDNo.Text, "", "", "")) Then Exit Sub
        ' The "Address" update sends all six address fields together when any one of them changed.
        If (txtAddress1.Text <> c.sAddress1 Or txtAddress2.Text <> c.sAddress2 Or txtCity.Text <> c.sCity Or txtPostCode.Text <> c.sPostCode Or txtState.Text <> c.sState Or txtCountry.Text <> c.sCountry) AndAlso Not Sent(sm.UpdateAddress(txtCardNo.Text, "Address", txtAddress1.Text, txtAddress2.Text, txtCity.Text, txtPostCode.Text, txtState.Text, txtCountry.Text, txtPassword.Text, "", "", "", "", "")) Then Exit Sub
        ' This line is reached when no update failed, including when nothing changed at all.
        ShowWaitDialog("Member profile updated.", True, "")
        Me.Dispose()
    End Sub

    ''' <summary>True when InCard took the update; otherwise its reply is shown.</summary>
    Private Function Sent(ByVal sResult As String) As Boolean
        ' An empty reply counts as a failure and shows nothing.
        If sResult = "" Then Return False
        If JObject.Parse(sResult)("Status").ToString = "COMPLETE" Then Return True
        ' A reply other than COMPLETE is shown on frmIncardProcess, and the caller stops its
        ' remaining updates.
        frmIncardProcess.Show()
        frmIncardProcess.lblfunction.Text = "Update Member Profile"
        frmIncardProcess.ProcessJsonResult(sResult)
        Return False
    End Function

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
End Class
