Imports Newtonsoft.Json.Linq

''' <summary>
''' Registers a new InCard member. The server sends the member an OTP, which frmInCardVerifyMember
''' checks (it sets OTPVerified); the new member is then loaded on frmIncardCustomer.
''' </summary>
Public Class frmInCardRegistration
    ''' <summary>
    ''' btnRegisterNow_Click reads these two flags to decide whether the ID number and last name
    ''' must be filled in.
    ''' </summary>
    Public isCompulsoryID As Boolean = False
    Public isCompulsoryLastName As Boolean = False
    ''' <summary>
    ''' Load resets this flag, the verify dialog sets it, and btnRegisterNow_Click reads it after
    ''' that dialog closes.
    ''' </summary>
    Public OTPVerified As Boolean = False
    ''' <summary>
    ''' Set to the mobile number just before the verify dialog opens.
    ''' </summary>
    Public RegisteringNumber As String = ""

    Public Sub New()
        InitializeComponent()
        ' The fields and captions arrays are parallel: index i puts caption i in column 0 and
        ' control i in column 1 of row i. A field added to one array needs its entry at the same
        ' position in the other.
        Dim fields As Control() = {txtCardNo, cboSalutation, txtName, txtLastName, cboNationality, cboIDType, txtIDNo, dtpDOB, txtMobileNo, cboGender, cboRace, txtEmail, txtStreet, txtAddress2, txtCity, txtPostCode, txtState, txtCountry, txtHomeNo, txtReferrer, txtPassword, txtRemarks}
        Dim captions As String() = {"Card No", "Salutation", "Name", "Last Name", "Nationality", "ID Type", "ID No", "Date of Birth", "Mobile No", "Gender", "Race", "Email", "Address 1", "Address 2", "City", "Post Code", "State", "Country", "Home No", "Referrer Card No", "Password", "Remarks"}
        For i As Integer = 0 To fields.Length - 1
            tlpFields.Controls.Add(New Label With {.Text = captions(i), .AutoSize = True}, 0, i)
            fields(i).Width = 400
            tlpFields.Controls.Add(fields(i), 1, i)
        Next
        cboSalutation.Items.AddRange({"MR", "MRS", "MS", "DR"})
        cboNationality.Items.AddRange({"MALAYSIAN", "OTHERS"})
        cboIDType.Items.AddRange({"IC", "PASSPORT"})
        cboGender.Items.AddRange({"MALE", "FEMALE"})
        cboRace.Items.AddRange({"MALAY", "CHINESE", "INDIAN", "OTHERS"})
        ' New members default to this country.
        txtCountry.Text = "MALAYSIA"
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmInCardRegistration_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        OTPVerified = False
        lsbReader.Items.Clear()
        Dim devices As Char()() = Nothing
        ' A return value of 0 is taken as success. Each reader name comes back as a Char array and
        ' is turned into a string for the list.
        If SmartCardReader.mkNet.GetReaders(devices) = 0 Then
            For Each d As Char() In devices
                lsbReader.Items.Add(New String(d))
            Next
        End If
        ' The first reader found is selected in advance.
        If lsbReader.Items.Count > 0 Then lsbReader.SelectedIndex = 0
    End Sub

    Private Sub btnSmartCardReader_Click(sender As Object, e As EventArgs) Handles btnSmartCardReader.Click
        ' Reading the card is handed to SmartCardReaderManager, which is given this form.
        SmartCardReaderManager.Instance.ReadSmartCardDetails(Me)
    End Sub

    Private Sub btnRegisterNow_Click(sender As Object, e As EventArgs) Handles btnRegisterNow.Click
        ' The name and mobile number are always required. The ID number and last name are required
        ' only when their flags are set.
        If txtName.Text.Trim = "" Or txtMobileNo.Text.Trim = "" Or (isCompulsoryID And txtIDNo.Text.Trim = "") Or (isCompulsoryLastName And txtLastName.Text.Trim = "") Then
            ' The message names only the fields required right now. For example, with only
            ' isCompulsoryID set it reads "Please fill in the member's name, mobile no, ID no."
            ShowWaitDialog("Please fill in the member's name, mobile no" & If(isCompulsoryID, ", ID no", "") & If(isCompulsoryLastName, ", last name", "") & ".", True, "")
            Exit Sub
        End If
        Dim sm As New SmartIncardManager
        ' A login is done before each registration. An empty SesCode on the shared card object
        ' afterwards stops the registration.
        frmMain.dtStampTerminalInfo = sm.DoLogin(frmMain.NewSmartInCard)
        If frmMain.NewSmartInCard.SesCode = "" Then Exit Sub
        Dim sResult As String = sm.RegisterNewCard(txtCardNo.Text, txtName.Text, cboNationality.Text, cboIDType.Text, txtIDNo.Text, dtpDOB.Value.Date, txtMobileNo.Text, cboGender.Text, cboRace.Text, txtEmail.Text, txtStreet.Text, txtAddress2.Text, txtCity.Text, txtPostCode.Text, txtState.Text, txtCountry.Text, txtHomeNo.Text, txtReferrer.Text, txtPassword.Text, txtRemarks.Text, txtLastName.Text, cboSalutation.Text)
        If sResult = "" Then Exit Sub
        ' When the status is not COMPLETE, the reply is shown on frmIncardProcess and the OTP step
        ' is skipped.
        If JObject.Parse(sResult)("Status").ToString <> "COMPLETE" Then
            frmIncardProcess.Show()
            frmIncardProcess.lblfunction.Text = "Member Registration"
            frmIncardProcess.ProcessJsonResult(sResult)
            Exit Sub
        End If
        RegisteringNumber = txtMobileNo.Text
        Dim frmVerify As New frmInCardVerifyMember("Register")
        frmVerify.MemberName = txtName.Text
        ' ShowDialog blocks until the verify dialog closes, so OTPVerified holds its outcome on
        ' the next line.
        frmVerify.ShowDialog()
        If OTPVerified Then
            ' The new member is looked up on frmIncardCustomer by mobile number with search type
            ' 0. The search runs only after this form is disposed.
            frmIncardCustomer.txtCardNo.Text = txtMobileNo.Text
            frmIncardCustomer.cboSearchType.SelectedIndex = 0
            Me.Close()
            Me.Dispose()
            frmIncardCustomer.btnSearch2.PerformClick()
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
