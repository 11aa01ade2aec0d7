' Keeps one shared, process-wide copy of licence, cover-subscription, service-provider and
' integration-flag values read from an SLR.SmartLicenseReader. A caller gets the shared object
' through Instance, then calls RefreshData with a reader; that copies the reader's current values
' into private fields. After that, the properties only return or overwrite those copies and do not
' contact the reader again. Until RefreshData runs, each property returns its type's default:
' False, 0, Nothing or Date.MinValue. Several properties are not filled by RefreshData at all and
' change only when a caller assigns them.
Imports SLR

Public Class SmartLicenseReader
#Region "Singleton"
    ''' <summary>
    ''' The shared instance is created lazily and stays Nothing until the first call to Instance.
    ''' </summary>
    Private Shared FInstance As SmartLicenseReader

    ''' <summary>
    ''' Creates the object on the first call and returns that same object on every later call.
    ''' Values stored by RefreshData or by any setter are therefore seen by every caller that holds
    ''' the result.
    ''' </summary>
    Public Shared Function Instance() As SmartLicenseReader

        If FInstance Is Nothing Then
            FInstance = New SmartLicenseReader
        End If

        Return FInstance

    End Function

#End Region

    ''' <summary>
    ''' Private, so code outside the class cannot create a second copy and must go through Instance.
    ''' </summary>
    Private Sub New()

    End Sub

#Region "Refresh Data"
    ''' <summary>
    ''' The parameter is qualified with the SLR namespace because this class has the same name, so
    ''' an unqualified SmartLicenseReader here would mean this class. Each value is read once and
    ''' stored, so later property reads give the reader's state at the time of this call. A Nothing
    ''' reader makes the first member access in the With block throw NullReferenceException. If any
    ''' reader call throws, copying stops part way: earlier fields hold new values and later ones
    ''' keep their old values.
    ''' </summary>
    Public Sub RefreshData(ByVal LicenseReader As SLR.SmartLicenseReader)
        With LicenseReader
            Me.FProductIsActivate = .ProductIsActivate()
            Me.FProductRegisteredToCompanyName = .ProductRegisteredToCompanyName()
            Me.FProductRegisteredToCompanyROC = .ProductRegisteredToCompanyROC()
            Me.FProductSerialKey = .ProductSerialKey()
            Me.FProductActivationDate = .ProductActivationDate()
            Me.FProductLicenseType = .ProductLicenseType()
            Me.FProductTwoInOneKey = .ProductTwoInOneKey()
            Me.FProductLicenseUserCount = .ProductLicenseUserCount()
            Me.FProductIsBlock = .ProductIsBlock()
            Me.FProductBlockFromDate = .ProductBlockFromDate()
            Me.FProductBlockMessage = .ProductBlockMessage()

            ' Cover values are copied the same way. CoverDaysToExpire is taken as the reader
            ' reports it and is not worked out here from CoverExpiryDate.
            Me.FCoverIsSubscribe = .CoverIsSubscribe()
            Me.FCoverIsCoverPlus = .CoverIsCoverPlus()
            ' The reader member is CoverProductSerialKey, but the value is stored under
            ' CoverSerialKey, so search for both names when tracing this value.
            Me.FCoverSerialKey = .CoverProductSerialKey()
            Me.FCoverActivationDate = .CoverActivationDate()
            Me.FCoverExpiryDate = .CoverExpiryDate()
            Me.FCoverDaysToExpire = .CoverDaysToExpire()
            Me.FCoverYearVersion = .CoverYearVersion()

            ' Service-provider contact details are copied as plain strings, with no checking,
            ' trimming or formatting here.
            Me.FServiceProviderName = .ServiceProviderName()
            Me.FServiceProviderContactPerson = .ServiceProviderContactPerson()
            Me.FServiceProviderTelephone = .ServiceProviderTelephone()
            Me.FServiceProviderFax = .ServiceProviderFax()
            Me.FServiceProviderEmail = .ServiceProviderEmail()
            Me.FServiceProviderWebSite = .ServiceProviderWebSite()
            Me.FSmartAccWebSite = .SmartAccWebSite()

            ' Integration flags are copied one to one. ICenter_Allow_Business_Intelligence and
            ' ICenter_Allow_Promotion sit in the same region but are not read from the reader
            ' here.
            Me.FPOS_CCTV_Integration = .POS_CCTV_Integration()
            Me.FPOS_INCard_Integration = .POS_INCard_Integration()
            Me.FPOS_MIFARE_Integration = .POS_MIFARE_Integration()
            Me.FPOS_MYEG_EIS_Integration = .POS_MYEG_EIS_Integration()
            Me.FPOS_SOLVADEX = .POS_SOLVADEX()
            ' VB names are case-insensitive, so POS_Web_API on the reader and POS_WEB_API here
            ' differ only in how they are written.
            Me.FPOS_WEB_API = .POS_Web_API()
            ' Country name is copied last, after the integration flags, although its property is
            ' declared in the Properties region.
            Me.FProductCountryName = .ProductCountryName()

        End With
    End Sub
#End Region

#Region "Properties"
    ''' <summary>
    ''' Not set by RefreshData, so it holds Nothing until a caller assigns it through the setter.
    ''' </summary>
    Private FAcLicenseModuleHID As String
    Public Property AcLicenseModuleHID() As String
        Get
            Return Me.FAcLicenseModuleHID
        End Get
        Set(ByVal value As String)
            Me.FAcLicenseModuleHID = value
        End Set
    End Property

    ''' <summary>
    ''' Like every property in this class, the setter writes straight to the cached field. An
    ''' assignment overrides the value from the last RefreshData until the next refresh replaces it.
    ''' </summary>
    Public Property ProductIsActivate() As Boolean
        Get
            Return Me.FProductIsActivate
        End Get
        Set(ByVal value As Boolean)
            Me.FProductIsActivate = value
        End Set
    End Property
    Private FProductIsActivate As Boolean
    Public Property ProductRegisteredToCompanyName() As String
        Get
            Return Me.FProductRegisteredToCompanyName
        End Get
        Set(ByVal value As String)
            Me.FProductRegisteredToCompanyName = value
        End Set
    End Property
    Private FProductRegisteredToCompanyName As String
    Public Property ProductRegisteredToCompanyROC() As String
        Get
            Return Me.FProductRegisteredToCompanyROC
        End Get
        Set(ByVal value As String)
            Me.FProductRegisteredToCompanyROC = value
        End Set
    End Property
    Private FProductRegisteredToCompanyROC As String
    Public Property ProductSerialKey() As String
        Get
            Return Me.FProductSerialKey
        End Get
        Set(ByVal value As String)
            Me.FProductSerialKey = value
        End Set
    End Property
    Private FProductSerialKey As String
    ''' <summary>
    ''' Date is a value type, so before a refresh these date fields hold Date.MinValue, which is
    ''' also what Nothing converts to for a Date in VB.
    ''' </summary>
    Public Property ProductActivationDate() As Date
        Get
            Return Me.FProductActivationDate
        End Get
        Set(ByVal value As Date)
            Me.FProductActivationDate = value
        End Set
    End Property
    Private FProductActivationDate As Date
    Public Property ProductLicenseType() As String
        Get
            Return Me.FProductLicenseType
        End Get
        Set(ByVal value As String)
            Me.FProductLicenseType = value
        End Set
    End Property
    Private FProductLicenseType As String
    Public Property ProductTwoInOneKey() As Boolean
        Get
            Return Me.FProductTwoInOneKey
        End Get
        Set(ByVal value As Boolean)
            Me.FProductTwoInOneKey = value
        End Set
    End Property
    Private FProductTwoInOneKey As Boolean
    ''' <summary>
    ''' Integer count copied from the reader; it is 0 before any refresh.
    ''' </summary>
    Public Property ProductLicenseUserCount() As Integer
        Get
            Return Me.FProductLicenseUserCount
        End Get
        Set(ByVal value As Integer)
            Me.FProductLicenseUserCount = value
        End Set
    End Property
    Private FProductLicenseUserCount As Integer
    ''' <summary>
    ''' RefreshData copies ProductIsBlock, ProductBlockFromDate and ProductBlockMessage separately.
    ''' This class does not relate them to each other or compare the block date with the current
    ''' date.
    ''' </summary>
    Public Property ProductIsBlock() As Boolean
        Get
            Return Me.FProductIsBlock
        End Get
        Set(ByVal value As Boolean)
            Me.FProductIsBlock = value
        End Set
    End Property
    Private FProductIsBlock As Boolean
    Public Property ProductBlockFromDate() As Date
        Get
            Return Me.FProductBlockFromDate
        End Get
        Set(ByVal value As Date)
            Me.FProductBlockFromDate = value
        End Set
    End Property
    Private FProductBlockFromDate As Date
    Public Property ProductBlockMessage() As String
        Get
            Return Me.FProductBlockMessage
        End Get
        Set(ByVal value As String)
            Me.FProductBlockMessage = value
        End Set
    End Property
    Private FProductBlockMessage As String
    ''' <summary>
    ''' ProductExpiryDate and ProductIsExpired are not filled by RefreshData, so they keep their
    ''' defaults until assigned. Nothing here keeps the flag consistent with the date.
    ''' </summary>
    Public Property ProductExpiryDate() As Date
        Get
            Return Me.FProductExpiryDate
        End Get
        Set(ByVal value As Date)
            Me.FProductExpiryDate = value
        End Set
    End Property
    Private FProductExpiryDate As Date
    Public Property ProductIsExpired() As Boolean
        Get
            Return Me.FProductIsExpired
        End Get
        Set(ByVal value As Boolean)
            Me.FProductIsExpired = value
        End Set
    End Property
    Private FProductIsExpired As Boolean

    Public Property ServiceProviderName() As String
        Get
            Return Me.FServiceProviderName
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderName = value
        End Set
    End Property
    Private FServiceProviderName As String
    Public Property ServiceProviderContactPerson() As String
        Get
            Return Me.FServiceProviderContactPerson
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderContactPerson = value
        End Set
    End Property
    Private FServiceProviderContactPerson As String
    Public Property ServiceProviderTelephone() As String
        Get
            Return Me.FServiceProviderTelephone
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderTelephone = value
        End Set
    End Property
    Private FServiceProviderTelephone As String
    Public Property ServiceProviderFax() As String
        Get
            Return Me.FServiceProviderFax
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderFax = value
        End Set
    End Property
    Private FServiceProviderFax As String
    Public Property ServiceProviderEmail() As String
        Get
            Return Me.FServiceProviderEmail
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderEmail = value
        End Set
    End Property
    Private FServiceProviderEmail As String
    Public Property ServiceProviderWebSite() As String
        Get
            Return Me.FServiceProviderWebSite
        End Get
        Set(ByVal value As String)
            Me.FServiceProviderWebSite = value
        End Set
    End Property
    Private FServiceProviderWebSite As String
    Public Property SmartAccWebSite() As String
        Get
            Return Me.FSmartAccWebSite
        End Get
        Set(ByVal value As String)
            Me.FSmartAccWebSite = value
        End Set
    End Property
    Private FSmartAccWebSite As String
    Public Property CoverIsSubscribe() As Boolean
        Get
            Return Me.FCoverIsSubscribe
        End Get
        Set(ByVal value As Boolean)
            Me.FCoverIsSubscribe = value
        End Set
    End Property
    Private FCoverIsSubscribe As Boolean
    Public Property CoverIsCoverPlus() As Boolean
        Get
            Return Me.FCoverIsCoverPlus
        End Get
        Set(ByVal value As Boolean)
            Me.FCoverIsCoverPlus = value
        End Set
    End Property
    Private FCoverIsCoverPlus As Boolean
    Public Property CoverSerialKey() As String
        Get
            Return Me.FCoverSerialKey
        End Get
        Set(ByVal value As String)
            Me.FCoverSerialKey = value
        End Set
    End Property
    Private FCoverSerialKey As String
    Public Property CoverActivationDate() As Date
        Get
            Return Me.FCoverActivationDate
        End Get
        Set(ByVal value As Date)
            Me.FCoverActivationDate = value
        End Set
    End Property
    Private FCoverActivationDate As Date
    Public Property CoverExpiryDate() As Date
        Get
            Return Me.FCoverExpiryDate
        End Get
        Set(ByVal value As Date)
            Me.FCoverExpiryDate = value
        End Set
    End Property
    Private FCoverExpiryDate As Date
    ''' <summary>
    ''' Holds the count as it stood at refresh time. A later read returns that same number even
    ''' after days have passed, until RefreshData runs again.
    ''' </summary>
    Public Property CoverDaysToExpire() As Integer
        Get
            Return Me.FCoverDaysToExpire
        End Get
        Set(ByVal value As Integer)
            Me.FCoverDaysToExpire = value
        End Set
    End Property
    Private FCoverDaysToExpire As Integer
    ''' <summary>
    ''' Integer taken from CoverYearVersion on the reader; it is 0 before any refresh.
    ''' </summary>
    Public Property CoverYearVersion() As Integer
        Get
            Return Me.FCoverYearVersion
        End Get
        Set(ByVal value As Integer)
            Me.FCoverYearVersion = value
        End Set
    End Property
    Private FCoverYearVersion As Integer

    ''' <summary>
    ''' Not filled by RefreshData, so it holds Nothing until a caller assigns it.
    ''' </summary>
    Public Property SmartBizModuleName() As String
        Get
            Return Me.FSmartBizModuleName
        End Get
        Set(ByVal value As String)
            Me.FSmartBizModuleName = value
        End Set
    End Property
    Private FSmartBizModuleName As String

    Public Property ProductCountryName() As String
        Get
            Return Me.FProductCountryName
        End Get
        Set(ByVal value As String)
            Me.FProductCountryName = value
        End Set
    End Property
    Private FProductCountryName As String
#End Region

#Region "POS function"

    ''' <summary>
    ''' This flag and ICenter_Allow_Promotion below are not filled by RefreshData. They stay False
    ''' unless a caller sets them through their setters.
    ''' </summary>
    Public Property ICenter_Allow_Business_Intelligence() As Boolean
        Get
            Return Me.FICenter_Allow_Business_Intelligence
        End Get
        Set(ByVal value As Boolean)
            Me.FICenter_Allow_Business_Intelligence = value
        End Set
    End Property
    Private FICenter_Allow_Business_Intelligence As Boolean

    Public Property ICenter_Allow_Promotion() As Boolean
        Get
            Return Me.FICenter_Allow_Promotion
        End Get
        Set(ByVal value As Boolean)
            Me.FICenter_Allow_Promotion = value
        End Set
    End Property
    Private FICenter_Allow_Promotion As Boolean

    ' POS_CCTV_Integration
    Public Property POS_CCTV_Integration() As Boolean
        Get
            Return Me.FPOS_CCTV_Integration
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_CCTV_Integration = value
        End Set
    End Property
    ''' <summary>
    ''' Each POS_ field in this region is overwritten by RefreshData from the reader member of the
    ''' matching name, so a value assigned here lasts only until the next refresh.
    ''' </summary>
    Private FPOS_CCTV_Integration As Boolean

    ' POS_INCard_Integration
    Public Property POS_INCard_Integration() As Boolean
        Get
            Return Me.FPOS_INCard_Integration
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_INCard_Integration = value
        End Set
    End Property
    Private FPOS_INCard_Integration As Boolean

    ' POS_MIFARE_Integration
    Public Property POS_MIFARE_Integration() As Boolean
        Get
            Return Me.FPOS_MIFARE_Integration
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_MIFARE_Integration = value
        End Set
    End Property
    Private FPOS_MIFARE_Integration As Boolean

    ' POS_MYEG_EIS_Integration
    Public Property POS_MYEG_EIS_Integration() As Boolean
        Get
            Return Me.FPOS_MYEG_EIS_Integration
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_MYEG_EIS_Integration = value
        End Set
    End Property
    Private FPOS_MYEG_EIS_Integration As Boolean

    ' POS_SOLVADEX
    Public Property POS_SOLVADEX() As Boolean
        Get
            Return Me.FPOS_SOLVADEX
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_SOLVADEX = value
        End Set
    End Property
    Private FPOS_SOLVADEX As Boolean

    ' POS_Web_API
    Public Property POS_WEB_API() As Boolean
        Get
            Return Me.FPOS_WEB_API
        End Get
        Set(ByVal value As Boolean)
            Me.FPOS_WEB_API = value
        End Set
    End Property
    ''' <summary>
    ''' Before any refresh this flag is False, like every Boolean field in this class, so callers
    ''' cannot tell an unread flag from a disabled one.
    ''' </summary>
    Private FPOS_WEB_API As Boolean
#End Region
End Class
