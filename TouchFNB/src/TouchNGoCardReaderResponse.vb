''' <summary>
''' Holds the fields of a TNG card reader response as plain text, with one private backing field per
''' public read-write property and no parsing, validation or derived values. Every value, balances
''' and dates included, is kept as String, so conversion falls to whoever reads it. Each property is
''' Nothing until set, since there is no constructor or initializer. Several properties share names
''' with parameters of the TNG validation and upload methods in SmartRMSManager, such as card
''' number, issuer ID, machine codes, cryptogram, batch random and blacklist code.
''' </summary>
Public Class TouchNGoCardReaderResponse
    ''' <summary>
    ''' Each backing field is written only through its matching property setter; nothing else in the
    ''' class touches them.
    ''' </summary>
    Private FMessageType As String
    Private FResponseCode As String
    Private FCardNumber As String
    Private FPurseBalance As String
    Private FUserCategory As String
    Private FIssuerFlag As String
    Private FCardExpiryDate As String
    Private FCertificateVersionNo As String
    Private FCardFormatVersionNo As String
    Private FKeyVerNo As String
    Private FIdentificationCode As String
    Private FCompanyCode As String
    Private FCode1 As String
    Private FAccountCode As String
    Private FLuhnKey As String
    Private FSerialNumber As String
    Private FSAMTerminalID As String
    Private FSAMPrePaidBalance As String
    Private FSAMDateTime As String
    Private FSAMRandom As String
    Private FSAMCryptogram As String
    Private FCryptogram As String
    Private FIssuerID As String
    Private FPOSIssuingMachineCode As String
    Private FCSCTransactionNoSector As String
    Private FLastRefillMachineCode As String
    Private FMachineNo As String
    Private FCardType As String
    Private FOBU As String
    Private FBatchRandom As String
    Private FBlacklistCode As String

    ''' <summary>
    ''' Stored exactly as given; it is never checked against any list of message types.
    ''' </summary>
    Public Property MessageType As String
        Get
            Return FMessageType
        End Get
        Set(value As String)
            FMessageType = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as text, so any leading zeros survive, which a numeric comparison would lose.
    ''' </summary>
    Public Property ResponseCode As String
        Get
            Return FResponseCode
        End Get
        Set(value As String)
            FResponseCode = value
        End Set
    End Property

    Public Property CardNumber As String
        Get
            Return FCardNumber
        End Get
        Set(value As String)
            FCardNumber = value
        End Set
    End Property

    ''' <summary>
    ''' A String, not a number; an empty or Nothing value is passed through as is, and a reader must
    ''' convert it.
    ''' </summary>
    Public Property PurseBalance As String
        Get
            Return FPurseBalance
        End Get
        Set(value As String)
            FPurseBalance = value
        End Set
    End Property

    Public Property UserCategory As String
        Get
            Return FUserCategory
        End Get
        Set(value As String)
            FUserCategory = value
        End Set
    End Property

    Public Property IssuerFlag As String
        Get
            Return FIssuerFlag
        End Get
        Set(value As String)
            FIssuerFlag = value
        End Set
    End Property

    ''' <summary>
    ''' No date parsing happens here, so the value keeps whatever format the setter received.
    ''' </summary>
    Public Property CardExpiryDate As String
        Get
            Return FCardExpiryDate
        End Get
        Set(value As String)
            FCardExpiryDate = value
        End Set
    End Property

    Public Property CertificateVersionNo As String
        Get
            Return FCertificateVersionNo
        End Get
        Set(value As String)
            FCertificateVersionNo = value
        End Set
    End Property

    Public Property CardFormatVersionNo As String
        Get
            Return FCardFormatVersionNo
        End Get
        Set(value As String)
            FCardFormatVersionNo = value
        End Set
    End Property

    Public Property KeyVerNo As String
        Get
            Return FKeyVerNo
        End Get
        Set(value As String)
            FKeyVerNo = value
        End Set
    End Property

    Public Property IdentificationCode As String
        Get
            Return FIdentificationCode
        End Get
        Set(value As String)
            FIdentificationCode = value
        End Set
    End Property

    Public Property CompanyCode As String
        Get
            Return FCompanyCode
        End Get
        Set(value As String)
            FCompanyCode = value
        End Set
    End Property

    Public Property Code1 As String
        Get
            Return FCode1
        End Get
        Set(value As String)
            FCode1 = value
        End Set
    End Property

    Public Property AccountCode As String
        Get
            Return FAccountCode
        End Get
        Set(value As String)
            FAccountCode = value
        End Set
    End Property

    Public Property LuhnKey As String
        Get
            Return FLuhnKey
        End Get
        Set(value As String)
            FLuhnKey = value
        End Set
    End Property

    Public Property SerialNumber As String
        Get
            Return FSerialNumber
        End Get
        Set(value As String)
            FSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' The SAM properties are separate fields from the card ones: setting SAMCryptogram does not
    ''' change Cryptogram, and setting SAMPrePaidBalance does not change PurseBalance.
    ''' </summary>
    Public Property SAMTerminalID As String
        Get
            Return FSAMTerminalID
        End Get
        Set(value As String)
            FSAMTerminalID = value
        End Set
    End Property

    ''' <summary>
    ''' Text like PurseBalance. SmartRMSManager.DoInitTNGHostAuth takes a SAM balance string and
    ''' converts it with Convert.ToDecimal, which throws on non-numeric text, so an empty value here
    ''' would fail there.
    ''' </summary>
    Public Property SAMPrePaidBalance As String
        Get
            Return FSAMPrePaidBalance
        End Get
        Set(value As String)
            FSAMPrePaidBalance = value
        End Set
    End Property

    ''' <summary>
    ''' Held as raw text, unlike the Date arguments of the SmartRMSManager methods, so no time zone
    ''' or format is applied.
    ''' </summary>
    Public Property SAMDateTime As String
        Get
            Return FSAMDateTime
        End Get
        Set(value As String)
            FSAMDateTime = value
        End Set
    End Property

    Public Property SAMRandom As String
        Get
            Return FSAMRandom
        End Get
        Set(value As String)
            FSAMRandom = value
        End Set
    End Property

    Public Property SAMCryptogram As String
        Get
            Return FSAMCryptogram
        End Get
        Set(value As String)
            FSAMCryptogram = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of SAMCryptogram; the scryptogram argument of the fund request and card
    ''' transaction uploads is a single string, so a caller has to choose which of the two to pass.
    ''' </summary>
    Public Property Cryptogram As String
        Get
            Return FCryptogram
        End Get
        Set(value As String)
            FCryptogram = value
        End Set
    End Property

    Public Property IssuerID As String
        Get
            Return FIssuerID
        End Get
        Set(value As String)
            FIssuerID = value
        End Set
    End Property

    ''' <summary>
    ''' This property, LastRefillMachineCode and MachineNo are independent strings, with no
    ''' cross-checks between them.
    ''' </summary>
    Public Property POSIssuingMachineCode As String
        Get
            Return FPOSIssuingMachineCode
        End Get
        Set(value As String)
            FPOSIssuingMachineCode = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as text; no numeric range or length is enforced.
    ''' </summary>
    Public Property CSCTransactionNoSector As String
        Get
            Return FCSCTransactionNoSector
        End Get
        Set(value As String)
            FCSCTransactionNoSector = value
        End Set
    End Property

    Public Property LastRefillMachineCode As String
        Get
            Return FLastRefillMachineCode
        End Get
        Set(value As String)
            FLastRefillMachineCode = value
        End Set
    End Property

    Public Property MachineNo As String
        Get
            Return FMachineNo
        End Get
        Set(value As String)
            FMachineNo = value
        End Set
    End Property

    Public Property CardType As String
        Get
            Return FCardType
        End Get
        Set(value As String)
            FCardType = value
        End Set
    End Property

    ''' <summary>
    ''' Passed as text, and shares its name with the obuNumber parameter of DoUploadTNGCardTrx.
    ''' </summary>
    Public Property OBU As String
        Get
            Return FOBU
        End Get
        Set(value As String)
            FOBU = value
        End Set
    End Property

    ''' <summary>
    ''' Stored without checks, like every other property here; an empty value is kept as empty.
    ''' </summary>
    Public Property BatchRandom As String
        Get
            Return FBatchRandom
        End Get
        Set(value As String)
            FBatchRandom = value
        End Set
    End Property

    ''' <summary>
    ''' Matches by name the sBlacklistCode argument of DoUploadTNGBlackList, but nothing in this
    ''' class ties the two together.
    ''' </summary>
    Public Property BlacklistCode As String
        Get
            Return FBlacklistCode
        End Get
        Set(value As String)
            FBlacklistCode = value
        End Set
    End Property

End Class
