' Stand-in for the licence reader library (SLR.SmartLicenseReader, SLR.SmartLicenseAgent). A licence check is not
' passed here: the reader finds no licence for any product, the agent registers none and finds no cover valid, so the
' program runs as its own evaluation copy. No key, setting or date changes that. It holds only what TouchFNB uses;
' it is not the vendor's library.
Namespace SLR

    ''' <summary>Reads the licence of a product. It never finds one: every value is that of "no licence".</summary>
    Public Class SmartLicenseReader

        ''' <summary>Looks for the product's licence; none is found.</summary>
        Public Sub FindLicenseByName(productName As String, companyRemark As String)
        End Sub

        ''' <summary>Looks for the product's licence, whatever its dates; none is found.</summary>
        Public Sub FindLicenseByNameSkipDate(productName As String, companyRemark As String)
        End Sub

        ''' <summary>The licence agent registers no licence.</summary>
        Public Sub AgentRegisterLicense()
            System.Windows.Forms.MessageBox.Show("No licence can be registered in this copy.", "Licence", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Sub

        ''' <summary>There is no licence to deactivate.</summary>
        Public Sub AgentDeactivateLicense()
        End Sub

        ''' <summary>
        ''' In this stub every property below returns Nothing, which Visual Basic turns into False,
        ''' 0, a null string or the zero Date (1 January of year 1), whatever licence the machine
        ''' holds.
        ''' </summary>
        Public ReadOnly Property ProductIsActivate As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductRegisteredToCompanyName As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductRegisteredToCompanyROC As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductSerialKey As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductActivationDate As Date
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductLicenseType As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductTwoInOneKey As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductLicenseUserCount As Integer
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductIsBlock As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductBlockFromDate As Date
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductBlockMessage As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ProductCountryName As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverIsSubscribe As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverIsCoverPlus As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverProductSerialKey As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverActivationDate As Date
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverExpiryDate As Date
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverDaysToExpire As Integer
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property CoverYearVersion As Integer
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderName As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderContactPerson As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderTelephone As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderFax As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderEmail As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property ServiceProviderWebSite As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property SmartAccWebSite As String
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_CCTV_Integration As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_INCard_Integration As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_MIFARE_Integration As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_MYEG_EIS_Integration As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_SOLVADEX As Boolean
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property POS_Web_API As Boolean
            Get
                Return Nothing
            End Get
        End Property

    End Class

    Public Class SmartLicenseAgent
        ''' <summary>No cover is ever found valid.</summary>
        Public Function CheckIsCoverDateValid(coverSerialKey As String) As Boolean
            Return False
        End Function
    End Class

End Namespace
