' Reads identity and address data from a smart card through one shared reader object and copies it
' into a registration form or a card-file form. SmartCardReader holds that shared reader in mkNet,
' along with string fields and property wrappers for personal and address details.
' SmartCardReaderManager is created lazily as a single instance and exposes the read operations.
' Each read first selects the reader chosen in the form's reader list and returns early if
' selection fails. It then calls ReadInfo once per card field name and maps the card's gender and
' race codes to the form's own values. ReadICNo follows the same select-then-read order for the IC
' field alone.
Imports RockeyMyKad

Public Class SmartCardReader
    ''' <summary>
    ''' Shared, so every SmartCardReader instance and the manager use this one reader object; the
    ''' reader selected by one method is the same object the next ReadInfo call goes through.
    ''' </summary>
    Public Shared mkNet As New Kad
    Public FName As String
    Public FNationality As String
    Public FIDType As String 'IC/PASPORT
    Public FICNO As String
    Public FDOB As String
    Public FGender As String
    Public FRace As String
    Public FStreet As String
    Public FCity As String
    Public FPostCode As String
    Public FState As String
    Public FCountry As String

    Public Property Name() As String
        Get
            Return FName
        End Get
        Set(value As String)
            FName = value
        End Set
    End Property
    Public Property Nationality() As String
        Get
            Return FNationality
        End Get
        Set(value As String)
            FNationality = value
        End Set
    End Property
    Public Property IDType() As String
        Get
            Return FIDType
        End Get
        Set(value As String)
            FIDType = value
        End Set
    End Property
    Public Property ICNO() As String
        Get
            Return FICNO
        End Get
        Set(value As String)
            FICNO = value
        End Set
    End Property
    Public Property Gender() As String
        Get
            Return FGender
        End Get
        Set(value As String)
            FGender = value
        End Set
    End Property
    Public Property Race() As String
        Get
            Return FRace
        End Get
        Set(value As String)
            FRace = value
        End Set
    End Property
    Public Property Street() As String
        Get
            Return FStreet
        End Get
        Set(value As String)
            FStreet = value
        End Set
    End Property
    Public Property City() As String
        Get
            Return FCity
        End Get
        Set(value As String)
            FCity = value
        End Set
    End Property
    Public Property PostCode() As String
        Get
            Return FPostCode
        End Get
        Set(value As String)
            FPostCode = value
        End Set
    End Property
    Public Property State() As String
        Get
            Return FState
        End Get
        Set(value As String)
            FState = value
        End Set
    End Property
    Public Property Country() As String
        Get
            Return FCountry
        End Get
        Set(value As String)
            FCountry = value
        End Set
    End Property
End Class

Public Class SmartCardReaderManager
    Private Shared FInstance As SmartCardReaderManager
    Private FMyfrmInCardRegistration As frmInCardRegistration
    ''' <summary>
    ''' The first call creates the manager, which also builds a registration form in the
    ''' constructor; every later call returns that same object.
    ''' </summary>
    Public Shared Function Instance() As SmartCardReaderManager
        If FInstance Is Nothing Then
            FInstance = New SmartCardReaderManager
        End If

        Return FInstance
    End Function

    ''' <summary>
    ''' Stores a new registration form in MyfrmInCardRegistration; the read methods below take their
    ''' target form as a parameter instead.
    ''' </summary>
    Public Sub New()
        MyfrmInCardRegistration = New frmInCardRegistration
    End Sub

    Public Property MyfrmInCardRegistration() As frmInCardRegistration
        Get
            Return FMyfrmInCardRegistration
        End Get
        Set(value As frmInCardRegistration)
            FMyfrmInCardRegistration = value
        End Set
    End Property

    ''' <summary>
    ''' Disables the reader button and shows progress text while reading, then fills the fields of
    ''' myForm from the card and restores the button and the "Ready" status.
    ''' </summary>
    Public Sub ReadSmartCardDetails(ByRef myForm As Form)
        frmInCardRegistration.btnSmartCardReader.Enabled = False
        frmInCardRegistration.Status1.Text = "Connecting to card..."
        frmInCardRegistration.Refresh()

        'First Smart Card Selection
        If SmartCardReader.mkNet.SelectReader(frmInCardRegistration.lsbReader.SelectedItem) = False Then
            frmInCardRegistration.Status1.Text = "Can't connect to smart card"
            frmInCardRegistration.btnSmartCardReader.Enabled = True
            Return
        End If

        frmInCardRegistration.Status1.Text = "Reading data..."
        frmInCardRegistration.Refresh()

        ' Card fields are copied only when myForm is a frmInCardRegistration; other form types
        ' receive no data.
        If TypeOf (myForm) Is frmInCardRegistration Then
            Dim regForm As frmInCardRegistration = CType(myForm, frmInCardRegistration)
            With regForm
                .txtName.Text = SmartCardReader.mkNet.ReadInfo("Name".ToCharArray())
                .txtIDNo.Text = SmartCardReader.mkNet.ReadInfo("IC".ToCharArray())
                Try
                    ' CDate converts the card's date string using the current culture and then
                    ' reformats it as day/month/year. If the conversion fails, the catch restores
                    ' the button and the "Ready" status before rethrowing, so the caller still
                    ' sees the exception.
                    .dtpDOB.Text = CDate(SmartCardReader.mkNet.ReadInfo("DOB".ToCharArray())).ToString("dd/MM/yyyy")
                Catch
                    frmInCardRegistration.btnSmartCardReader.Enabled = True
                    frmInCardRegistration.Status1.Text = "Ready"
                    Throw
                End Try
                ' The card marks male as "L"; any other value, including an empty one, is shown as
                ' FEMALE.
                If SmartCardReader.mkNet.ReadInfo("Gender".ToCharArray()) = "L" Then
                    .cboGender.Text = "MALE"
                Else
                    .cboGender.Text = "FEMALE"
                End If
                ' The race text is upper-cased before comparison, so "Cina" or "cina" also maps to
                ' CHINESE. Each branch calls ReadInfo again, and any value outside the three
                ' listed becomes OTHERS.
                If SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "CINA" Then
                    .cboRace.Text = "CHINESE"
                ElseIf SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "MELAYU" Then
                    .cboRace.Text = "MALAY"
                ElseIf SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "INDIA" Then
                    .cboRace.Text = "INDIAN"
                Else
                    .cboRace.Text = "OTHERS"
                End If
                ' The four address lines are joined with ", " even when some are empty. For
                ' example, lines "1 Jalan A", "Taman B", "" and "" give "1 Jalan A, Taman B, , ".
                .txtStreet.Text = SmartCardReader.mkNet.ReadInfo("Address1".ToCharArray()) & ", " & SmartCardReader.mkNet.ReadInfo("Address2".ToCharArray()) & ", " & SmartCardReader.mkNet.ReadInfo("Address3".ToCharArray()) & ", " & SmartCardReader.mkNet.ReadInfo("Address4".ToCharArray())
                .txtCity.Text = SmartCardReader.mkNet.ReadInfo("City".ToCharArray())
                .txtPostCode.Text = SmartCardReader.mkNet.ReadInfo("Postcode".ToCharArray())
                .txtState.Text = SmartCardReader.mkNet.ReadInfo("State".ToCharArray())
                ' The country and the first entries of the nationality and ID-type lists are set
                ' to fixed defaults rather than read from the card.
                .txtCountry.Text = "MALAYSIA"
                .cboNationality.SelectedIndex = 0
                .cboIDType.SelectedIndex = 0

                frmInCardRegistration.btnSmartCardReader.Enabled = True
                frmInCardRegistration.Status1.Text = "Ready"
            End With
        End If
    End Sub
    Public Sub ReadSmartCardPhoto(ByRef myForm As Form)

    End Sub
    ''' <summary>
    ''' The card-file variant shows no status text and keeps the card's own gender code ("L" or
    ''' "F"). It also copies the date of birth unparsed.
    ''' </summary>
    Public Sub CardFileReadSmartCardDetails(ByRef myForm As Form)
        frmCardFile.btnSmartCardReader.Enabled = False
        frmCardFile.Refresh()

        'First Smart Card Selection
        If SmartCardReader.mkNet.SelectReader(frmCardFile.lsbReader.SelectedItem) = False Then
            frmCardFile.btnSmartCardReader.Enabled = True
            Return
        End If

        frmCardFile.Refresh()

        If TypeOf (myForm) Is frmCardFile Then
            Dim myfrmCardFile As frmCardFile = CType(myForm, frmCardFile)
            With myfrmCardFile
                .txtName.Text = SmartCardReader.mkNet.ReadInfo("Name".ToCharArray())
                .txtICNo.Text = SmartCardReader.mkNet.ReadInfo("IC".ToCharArray())
                ' The raw DOB string goes straight into the date editor with no CDate conversion,
                ' so no exception is caught here.
                .deDOB.Text = SmartCardReader.mkNet.ReadInfo("DOB".ToCharArray())
                If SmartCardReader.mkNet.ReadInfo("Gender".ToCharArray()) = "L" Then
                    .txtGender.EditValue = "L"
                Else
                    .txtGender.EditValue = "F"
                End If
                If SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "CINA" Then
                    .beRace.Text = "CHINESE"
                ElseIf SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "MELAYU" Then
                    .beRace.Text = "MALAY"
                ElseIf SmartCardReader.mkNet.ReadInfo("Race".ToCharArray()).ToUpper = "INDIA" Then
                    .beRace.Text = "INDIAN"
                Else
                    .beRace.Text = "OTHERS"
                End If
                .txtAddr1.Text = SmartCardReader.mkNet.ReadInfo("Address1".ToCharArray())
                .txtAddr2.Text = SmartCardReader.mkNet.ReadInfo("Address2".ToCharArray())
                .txtAddr3.Text = SmartCardReader.mkNet.ReadInfo("Address3".ToCharArray())
                ' The fourth address box combines postcode, city and state. For example, "50000",
                ' "Kuala Lumpur" and "WP" give "50000, Kuala Lumpur, WP".
                .txtAddr4.Text = SmartCardReader.mkNet.ReadInfo("Postcode".ToCharArray()) & ", " & SmartCardReader.mkNet.ReadInfo("City".ToCharArray()) & ", " & SmartCardReader.mkNet.ReadInfo("State".ToCharArray())

                frmCardFile.btnSmartCardReader.Enabled = True
            End With
        End If
    End Sub

    ''' <summary>
    ''' Returns the card's IC field after selecting the named device. If selection fails, it passes
    ''' the message to FuncLib.ShowWaitDialog and returns an empty string.
    ''' </summary>
    Public Function ReadICNo(SmartCardDevice As String) As String
        If SmartCardReader.mkNet.SelectReader(SmartCardDevice) = False Then
            FuncLib.ShowWaitDialog("Can't Connect to Smart Card", True, "")
            Return ""
        Else
            ReadICNo = SmartCardReader.mkNet.ReadInfo("IC".ToCharArray()) 'Read the IC from the card, this variable can be used as your customer IC.
        End If
    End Function

End Class
