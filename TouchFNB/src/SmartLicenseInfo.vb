Imports System.Drawing
Imports System.Text
Imports SLR
Imports System

Public Class SmartLicenseInfo
    Private Shared FInstance As SmartLicenseInfo
    ''' <summary>
    ''' Holds 3 when TouchPOS is activated, 2 when i-Kiosk is activated and 0 otherwise, matching
    ''' the SystemLicenseType values; only the init methods below assign these values.
    ''' </summary>
    Private FLicenseRockeyNumber As Integer
    ''' <summary>
    ''' Reader created by the most recent init method; ShowLicenseActivationScreen and
    ''' DeactivateLicense call into it, so one of those init methods must have run first or the
    ''' field is still Nothing.
    ''' </summary>
    Private FSLRLicenseReader As SLR.SmartLicenseReader

    Public Property LicenseRockeyNumber As Integer
        Get
            Return FLicenseRockeyNumber
        End Get
        Set(value As Integer)
            FLicenseRockeyNumber = value
        End Set
    End Property

    Public ReadOnly Property IsActivated As Boolean
        Get
            ' True only for 3 or 2, so any other value, including 0, counts as not activated.
            Return FLicenseRockeyNumber <> 0 And (FLicenseRockeyNumber = 3 Or FLicenseRockeyNumber = 2)
        End Get
    End Property

    Public ReadOnly Property LicenseToDisplayText As String
        Get
            ' The company name comes from the shared SmartLicenseReader.Instance, which each init
            ' method refreshes with its own reader, so this text reflects the most recent init
            ' call.
            Select Case LicenseType
                Case SystemLicenseType.TouchPOS
                    Return "Licensed (TouchPOS) To : " & SmartLicenseReader.Instance.ProductRegisteredToCompanyName
                Case SystemLicenseType.iKiosk
                    Return "Licensed (i-Kiosk) To : " & SmartLicenseReader.Instance.ProductRegisteredToCompanyName
                Case Else
                    Return "Evaluation Copy"
            End Select
        End Get
    End Property

    Public ReadOnly Property LicenseSloganDisplayText As String
        Get
            Return "Experience POSsibilities"
        End Get
    End Property

    Public ReadOnly Property LicenseProductBackgroundImage As Bitmap
        Get
            Return My.Resources.TouchPOS_BackGround
        End Get
    End Property

    Public ReadOnly Property LicenseType As SystemLicenseType
        Get
            ' Any number other than 3 or 2, including 0 or a value set directly through
            ' LicenseRockeyNumber, falls back to the evaluation type.
            Select Case LicenseRockeyNumber
                Case 3
                    Return SystemLicenseType.TouchPOS
                Case 2
                    Return SystemLicenseType.iKiosk
                Case Else
                    Return SystemLicenseType.TouchPOS_Evaluation
            End Select
        End Get
    End Property

    Public Shared Function Instance() As SmartLicenseInfo
        ' Created on the first call; every later call returns the same object, so the license
        ' number and reader are shared application-wide.
        If FInstance Is Nothing Then
            FInstance = New SmartLicenseInfo()
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' Builds the remark passed to every license lookup: one line per company setting in fixed
    ''' order, then the contents of Terminal.ini from the startup folder.
    ''' </summary>
    Private Function GetCompanyRemark() As String
        Dim sSb As StringBuilder = New StringBuilder()
        sSb.AppendLine(DefaultSetting.sCompanyName)
        sSb.AppendLine(DefaultSetting.sCompanyRocNo)
        sSb.AppendLine(DefaultSetting.sCompanyAddress1)
        sSb.AppendLine(DefaultSetting.sCompanyAddress2)
        sSb.AppendLine(DefaultSetting.sCompanyAddress3)
        sSb.AppendLine(DefaultSetting.sCompanyAddress4)
        sSb.AppendLine(DefaultSetting.sCompanyTelNo)
        sSb.AppendLine(DefaultSetting.sCompanyFaxNo)
        sSb.AppendLine(DefaultSetting.sCompanyEmail)
        sSb.AppendLine(DefaultSetting.sCompanyWebsite)
        Try
            ' A missing or unreadable Terminal.ini is swallowed, so the remark then holds only the
            ' company lines.
            sSb.AppendLine(FuncLib.GetFileContents(Application.StartupPath & "\Terminal.ini"))
        Catch ex As Exception

        End Try
        Return sSb.ToString
    End Function

    Public Sub InitLicenseInfo()
        ' TouchPOS is tried first; i-Kiosk is looked up on the same reader only if TouchPOS is not
        ' activated. For example, with only i-Kiosk activated the number ends as 2, and with
        ' neither it ends as 0.
        FSLRLicenseReader = New SLR.SmartLicenseReader()
        '-- TouchPOS as default
        FSLRLicenseReader.FindLicenseByName("TouchPOS", GetCompanyRemark())
        If FSLRLicenseReader.ProductIsActivate Then
            LicenseRockeyNumber = 3
        Else
            FSLRLicenseReader.FindLicenseByName("i-Kiosk", GetCompanyRemark())
            If FSLRLicenseReader.ProductIsActivate() Then
                LicenseRockeyNumber = 2
            Else
                '-- no license --
                LicenseRockeyNumber = 0
            End If
        End If

        ' Runs after every branch, so the shared reader is refreshed even when no license was
        ' found.
        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub

    ' Use for license 'skip' expiry date
    Public Sub DownloadLicenseFile()
        ' Same TouchPOS-then-i-Kiosk order and numbers as InitLicenseInfo, but uses the SkipDate
        ' lookups.
        FSLRLicenseReader = New SLR.SmartLicenseReader()
        FSLRLicenseReader.FindLicenseByNameSkipDate("TouchPOS", GetCompanyRemark())
        If FSLRLicenseReader.ProductIsActivate Then
            LicenseRockeyNumber = 3
        Else
            FSLRLicenseReader.FindLicenseByNameSkipDate("i-Kiosk", GetCompanyRemark())
            If FSLRLicenseReader.ProductIsActivate() Then
                LicenseRockeyNumber = 2
            Else
                '-- no license --
                LicenseRockeyNumber = 0
            End If
        End If

        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub

    Public Sub TryInit_TouchPOS_License()
        ' Checks TouchPOS alone; failure sets 0 even if an i-Kiosk license exists, because i-Kiosk
        ' is never tried here.
        FSLRLicenseReader = New SLR.SmartLicenseReader()
        FSLRLicenseReader.FindLicenseByName("TouchPOS", GetCompanyRemark())
        If FSLRLicenseReader.ProductIsActivate Then
            LicenseRockeyNumber = 3
        Else
            LicenseRockeyNumber = 0
        End If
        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub

    Public Sub TryInit_iKiosk_License()
        ' Checks i-Kiosk alone; failure sets 0 without trying TouchPOS.
        FSLRLicenseReader = New SLR.SmartLicenseReader()
        FSLRLicenseReader.FindLicenseByName("i-Kiosk", GetCompanyRemark())
        If FSLRLicenseReader.ProductIsActivate Then
            LicenseRockeyNumber = 2
        Else
            LicenseRockeyNumber = 0
        End If
        SmartLicenseReader.Instance.RefreshData(FSLRLicenseReader)
    End Sub

    Public Sub ShowLicenseActivationScreen()
        FSLRLicenseReader.AgentRegisterLicense()
    End Sub

    Public Sub DeactivateLicense()
        FSLRLicenseReader.AgentDeactivateLicense()
    End Sub

#Region " Public methods"

    Public Enum SystemLicenseType
        TouchPOS = 3
        TouchPOS_Evaluation = 0
        iKiosk = 2
    End Enum

#End Region

End Class
