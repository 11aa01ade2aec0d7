Imports System.Text
Imports System.Web.HttpUtility
Imports Newtonsoft.Json

''' <summary>
''' Holds one terminal's loyalty-card credentials, settings and current card details, and turns each
''' card operation into a form-encoded request string. Each BuildCommand method writes its finished
''' text into IncardCommandText and replaces whatever was there, so the caller must read or send
''' that text before building the next request. Values come from three places: fields loaded by the
''' constructor, method arguments, and a second SmartIncard passed as NewSmartInCard or reached
''' through frmMain.NewSmartInCard, which supplies the session code and usually the card number.
''' </summary>
Public Class SmartIncard

    ''' <summary>
    ''' Members carry no explicit values, so they are numbered from 0 in the order written:
    ''' invoiceNo is 0 and trxDateTime is 7. Moving or inserting a member changes the number of
    ''' every member after it.
    ''' </summary>
    Public Enum EnumInCardSalesInfo
        invoiceNo
        approvalcode
        cardNo
        cardPin
        staffID
        amount
        ipoint
        trxDateTime
    End Enum

    ''' <summary>
    ''' Activate is fixed at 1 and the later members count up from it in the order declared.
    ''' Inserting a member shifts the number of every member after it.
    ''' </summary>
    Public Enum IncardCommandName
        ''' <summary>
        ''' Each builder in this class passes a member by name to GetIncardCommandName, never as a
        ''' number. The numbering set here therefore matters only to code that stores these values
        ''' as integers or compares them as integers.
        ''' </summary>
        Activate = 1
        Login
        Sales
        Sales_Void
        Redeem
        Redeem_Void
        CheckBalance
        Card_Register
        Card_Renew
        Logout
        PartialSales_Void
        UpdateEmail
        MemberSearch
        TopUpCredit
        TopDownCredit
        GetStamp
        RedeemStamp
        SearchNewCard
        VerifyVoucher
        RedeemVoucher
        UpdateCardInfo
        MemberLevelChange
        Refunds
        UpdateMemberProfile
        TopUpCredit_Void
        TopDownCredit_Void
        Card_Renew_Void
        RedeemStampVoid
        GetStampVoid
        StampRefund
        VerifyMember
        RequestCardPinSMS
        MemberTransactionHistory
        FindNewMultiVoucher
        AwardMultiVoucher
        ''' <summary>
        ''' Counting up from Activate at 1, RefundCredit is the 36th member and holds the value 36.
        ''' A member appended after it takes 37 without shifting any existing value, which inserting
        ''' one in the middle would do.
        ''' </summary>
        RefundCredit
    End Enum
    ''' <summary>
    ''' Fields prefixed with F back the properties below. Several are also declared Public, so code
    ''' can write the field directly or go through the property. Both paths change the same storage,
    ''' and neither applies any checks.
    ''' </summary>
    Private FIncardCommand As String
    Private FMerchantID As String
    Private FTerminalID As String
    Private FSecureCode As String
    ''' <summary>
    ''' Loaded from the InCardServer column in GetInCardSetting. There the text "1" selects the
    ''' mode-based URL pairs, and any other value points both URLs at InCardAPIEndPointUrl.
    ''' </summary>
    Private FInCardServer As String
    Private FInCardServerTLS As String
    ''' <summary>
    ''' Configured adapter address read from IncardMacAddress in GetInCardSetting. It is only
    ''' compared and never sent: MACID carries FMacAddress, which getMacAddress derives by matching
    ''' this value against the adapters.
    ''' </summary>
    Private FInCardMacAddress As String
    ''' <summary>
    ''' Resolved once in the constructor and sent as MACID by the builders. Calling GetInCardSetting
    ''' again later does not refresh it, because only the constructor calls getMacAddress.
    ''' </summary>
    Public FMacAddress As String
    ''' <summary>
    ''' Session code for this instance. Builders that take a NewSmartInCard argument read that
    ''' object's SesCode instead, and the others read frmMain.NewSmartInCard.SesCode. The value held
    ''' here is sent only when this same object is the one passed or referenced.
    ''' </summary>
    Public FSesCode As String
    ''' <summary>
    ''' Card number of the current member. Comparing with = treats Nothing as equal to an empty
    ''' string, so an unset value also counts as "no card". The sales, void sales and refund
    ''' builders, plus VerifyVoucher and RedeemVoucher, then send NonCardNo. The other builders send
    ''' the empty value as it is.
    ''' </summary>
    Public FCardNo As String
    Public FPhoneNo As String
    Public FCardBin As String
    ''' <summary>
    ''' Set in GetInCardSetting from one of three URL columns or from the API endpoint, depending on
    ''' InCardServer and the mode. It keeps its previous value when no branch there matches.
    ''' </summary>
    Public FInCardTransactionUrl As String
    Public FIncardRegistrationUrl As String
    ''' <summary>
    ''' Output of the builders. Each BuildCommand call overwrites it in full, so when two requests
    ''' are built back to back only the second remains.
    ''' </summary>
    Private FIncardCommandText As String
    Public FInCardResult As String
    ''' <summary>
    ''' Daily use cap loaded by GetInCardCompanySetting. 9999 is written when the cap is switched
    ''' off or the settings row is missing.
    ''' </summary>
    Public FInCardMaxTranCount As Integer
    ''' <summary>
    ''' Hold the IsDisableInCardPoint and IsDisableInCardPrepaid text as read. The constructor
    ''' always sets them, either from the settings row or to "N" when that row is missing or the
    ''' query fails.
    ''' </summary>
    Public FInCardDisablePoint As String
    Public FInCardDisablePrePaid As String
    ''' <summary>
    ''' Point method read from InCardPointMethod, with 1 substituted for null. CalcTotalPointEarned
    ''' takes the method as an argument instead of reading this field.
    ''' </summary>
    Public FIncardPointMethod As Integer
    ''' <summary>
    ''' These text flags start with the defaults shown. The sales-upload, default-password and
    ''' exclude-voucher flags are overwritten in GetInCardSetting, and the member-prompt flag in
    ''' GetInCardCompanySetting, each from AcINCardCompanySystemSetting.
    ''' </summary>
    Public FIncardIsEnableSendBarcodeForSalesUpload As String = "N"
    Public FIsEnableNewMemberChangeDefaultPassword As String = "Y"
    Public FIsEnableNewTranPromptScanINCardMember As String = "N"
    Public FIncardIsPointExcludeVoucher As String = "N" '20210827 Point Exclude Voucher
    ''' <summary>
    ''' Private Shared, so only this class can change it. Constructing a second SmartIncard reruns
    ''' GetInCardSetting(0), which can change it for objects created earlier as well.
    ''' </summary>
    Private Shared iInCardType As Integer
    ''' <summary>
    ''' Sent as PosType and PosCode in every request. Being constants, they are the same for every
    ''' instance and cannot be changed at run time.
    ''' </summary>
    Private Const PosType As String = "SMART"
    Private Const PosCode As String = "YOUR_POS_CODE"
    Public FCardType As Integer
    Public FCardPackage As String
    Public FCardPackageName As String
    Public FCardCreditBalance As Decimal
    ''' <summary>
    ''' Defaults to True. Nothing in this class changes it except the CardPinEnable setter.
    ''' </summary>
    Public FCardPinEnable As Boolean = True
    ''' <summary>
    ''' The MAP package switch and percentage keep their defaults of "0" and 0 unless a caller sets
    ''' them. No loader in this class reads them from the database.
    ''' </summary>
    Public FInCardPackageMAPEnable As String = "0"
    Public FInCardPackageMAPPercent As Decimal = 0
    ''' <summary>
    ''' Stamps start disabled (0) and coupons enabled (1). Both are plain integers, changed only
    ''' through their properties.
    ''' </summary>
    Private FStampEnable As Integer = 0
    Private FCouponEnable As Integer = 1
    ''' <summary>
    ''' Text flag compared with exactly "Y" by several builders, so "y" or " Y" counts as off. The
    ''' IsUsePOSPointCalc property gives a Boolean view of it.
    ''' </summary>
    Public FIsUsePOSPointCalc As String = "N"
    ''' <summary>
    ''' Stored as text but exposed through Boolean properties. The getters convert "0" to False and
    ''' a non-zero number to True, and the setters store the words "True" or "False".
    ''' </summary>
    Public FVoucherCardPinEn As String = "0"
    Public FIsUseEReceipt As String = "0"
    ''' <summary>
    ''' Point multipliers kept as Decimal but exposed through String properties, so the setters
    ''' parse text into a number and the getters format it back. They are separate from the
    ''' InCard_MXP, InCard_OXP and InCard_BXP row columns that CalcTotalPointEarned reads.
    ''' </summary>
    Private FMXP As Decimal = 0
    Private FOXP As Decimal = 0
    Private FBXP As Decimal = 0
    ''' <summary>
    ''' Plain values with no loader in this class. They stay 0 until set through their properties.
    ''' </summary>
    Private FMAPAmount As Decimal = 0
    Private FMAPPurchaseLimit As Decimal = 0
    Private FMAPPercentage As Decimal = 0
    ''' <summary>
    ''' Start empty and change only through their properties.
    ''' </summary>
    Private FPMRID As String = ""
    Private FPMRLink As String = ""
    Private FTierNotifyFull As String = ""
    ''' <summary>
    ''' Backing store for Instance. Being Shared, it lives for the whole process once created.
    ''' </summary>
    Private Shared FInstance As SmartIncard
    ''' <summary>
    ''' Each instance gets its own empty table with no columns. The setter replaces this object
    ''' instead of copying rows into it.
    ''' </summary>
    Private FINcardMemberStampInfo As New DataTable
    ''' <summary>
    ''' The instance is created on first use. Its constructor queries the database and reads the
    ''' network adapters, so the first call costs more than later ones.
    ''' </summary>
    Public Shared Function Instance() As SmartIncard
    ' Only the first call constructs the object. Later calls return it unchanged, so the settings
    ' loaded at that time stay until GetInCardSetting is called on it again.
    If FInstance Is Nothing Then
        FInstance = New SmartIncard()
    End If
    Return FInstance
    End Function

    ''' <summary>
    ''' Written at the end of every BuildCommand method. The caller reads it to get the finished
    ''' request text.
    ''' </summary>
    Public Property IncardCommandText() As String
        Get
            Return FIncardCommandText
        End Get
        Set(value As String)
            FIncardCommandText = value
        End Set
    End Property


    ''' <summary>
    ''' Plain storage with no checks. FInCardResult is also Public, so it can be written directly
    ''' without going through this setter.
    ''' </summary>
    Public Property IncardResult() As String
        Get
            Return FInCardResult
        End Get
        Set(value As String)
            FInCardResult = value
        End Set
    End Property

    ''' <summary>
    ''' Kept apart from IncardCommandText. The builders write only IncardCommandText and never touch
    ''' this value.
    ''' </summary>
    Public Property IncardCommand() As String
        Get
            Return FIncardCommand
        End Get
        Set(value As String)
            FIncardCommand = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded from InCardMechantId by GetInCardSetting. Every builder sends it as merchantID except
    ''' BuildCommandActivate, which sends its own argument instead.
    ''' </summary>
    Public Property MerchantID() As String
        Get
            Return FMerchantID
        End Get
        Set(value As String)
            FMerchantID = value
        End Set
    End Property

    Public Property TerminalID() As String
        Get
            Return FTerminalID
        End Get
        Set(value As String)
            FTerminalID = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the secure code exactly as the settings query returned it. It is appended to requests
    ''' as given, without URL encoding.
    ''' </summary>
    Public Property SecureCode() As String
        Get
            Return FSecureCode
        End Get
        Set(value As String)
            FSecureCode = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the InCardServer text. When choosing URLs, GetInCardSetting compares the row value
    ''' directly, not this property.
    ''' </summary>
    Public Property InCardServer() As String
        Get
            Return FInCardServer
        End Get
        Set(value As String)
            FInCardServer = value
        End Set
    End Property

    Public Property InCardServerTLS() As String
        Get
            Return FInCardServerTLS
        End Get
        Set(value As String)
            FInCardServerTLS = value
        End Set
    End Property

    ''' <summary>
    ''' Reads FMacAddress, which the constructor fills. Setting it changes what later requests send
    ''' as MACID.
    ''' </summary>
    Public Property MacAddress() As String
        Get
            Return FMacAddress
        End Get
        Set(value As String)
            FMacAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Builders that read NewSmartInCard.SesCode or frmMain.NewSmartInCard.SesCode go through this
    ''' getter on that other object.
    ''' </summary>
    Public Property SesCode() As String
        Get
            Return FSesCode
        End Get
        Set(value As String)
            FSesCode = value
        End Set
    End Property


    Public Property CardType As Integer
        Get
            Return FCardType
        End Get
        Set(value As Integer)
            FCardType = value
        End Set
    End Property

    Public Property CardPackage As String
        Get
            Return FCardPackage
        End Get
        Set(value As String)
            FCardPackage = value
        End Set
    End Property

    Public Property CardPackageName As String
        Get
            Return FCardPackageName
        End Get
        Set(value As String)
            FCardPackageName = value
        End Set
    End Property

    Public Property CardCreditBalance As Decimal
        Get
            Return FCardCreditBalance
        End Get
        Set(value As Decimal)
            FCardCreditBalance = value
        End Set
    End Property


    ''' <summary>
    ''' Builders test the card number against String.Empty. Visual Basic's = also treats Nothing as
    ''' equal to that, so an unset number is handled the same as an empty one.
    ''' </summary>
    Public Property CardNo() As String
        Get
            Return FCardNo
        End Get
        Set(value As String)
            FCardNo = value
        End Set
    End Property

    Public Property PhoneNo() As String
        Get
            Return FPhoneNo
        End Get
        Set(value As String)
            FPhoneNo = value
        End Set
    End Property

    Public Property CardBin() As String
        Get
            Return FCardBin
        End Get
        Set(value As String)
            FCardBin = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the raw IsDisableInCardPoint text. Nothing in this class turns it into a Boolean, so
    ''' callers compare it themselves.
    ''' </summary>
    Public Property InCardDisablePoint() As String
        Get
            Return FInCardDisablePoint
        End Get
        Set(value As String)
            FInCardDisablePoint = value
        End Set
    End Property

    Public Property InCardDisablePrepaid() As String
        Get
            Return FInCardDisablePrePaid
        End Get
        Set(value As String)
            FInCardDisablePrePaid = value
        End Set
    End Property

    ''' <summary>
    ''' Any stored text other than exactly "Y", including "N", "False" or Nothing, reads as False.
    ''' Setting the property always writes "Y" or "N".
    ''' </summary>
    Public Property IsUsePOSPointCalc As Boolean
        Get
            Return FIsUsePOSPointCalc = "Y"
        End Get
        Set(value As Boolean)
            FIsUsePOSPointCalc = If(value, "Y", "N")
        End Set
    End Property

    ''' <summary>
    ''' Converts the stored text with Visual Basic rules: "0" gives False, "1" gives True, and
    ''' "True" or "False" round-trip. Text that is neither a number nor a Boolean word throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property VoucherCardPinEn As Boolean
        Get
            Return FVoucherCardPinEn
        End Get
        Set(value As Boolean)
            FVoucherCardPinEn = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same conversion as VoucherCardPinEn. It starts from "0", so it reads False until it
    ''' is set.
    ''' </summary>
    Public Property IsUseEReceipt As Boolean
        Get
            Return FIsUseEReceipt
        End Get
        Set(value As Boolean)
            FIsUseEReceipt = value
        End Set
    End Property

    ''' <summary>
    ''' The getter formats the Decimal using the current culture, and the setter converts text to
    ''' Decimal. In a culture with a dot decimal mark, "1.5" stores 1.5. An empty or non-numeric
    ''' string throws InvalidCastException.
    ''' </summary>
    Public Property MXP As String
        Get
            Return FMXP
        End Get
        Set(value As String)
            FMXP = value
        End Set
    End Property

    ''' <summary>
    ''' No access modifier is written, so Visual Basic makes this property Public, the same as MXP.
    ''' </summary>
    Property OXP As String
        Get
            Return FOXP
        End Get
        Set(value As String)
            FOXP = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same text-to-Decimal conversion as MXP. BuildXMultiplier takes its three values as
    ''' arguments and does not read these properties.
    ''' </summary>
    Property BXP As String
        Get
            Return FBXP
        End Get
        Set(value As String)
            FBXP = value
        End Set
    End Property

    Public Property MAPAmount As Decimal
        Get
            Return FMAPAmount
        End Get
        Set(value As Decimal)
            FMAPAmount = value
        End Set
    End Property

    Public Property MAPPurchaseLimit As Decimal
        Get
            Return FMAPPurchaseLimit
        End Get
        Set(value As Decimal)
            FMAPPurchaseLimit = value
        End Set
    End Property

    Public Property MAPPercentage As Decimal
        Get
            Return FMAPPercentage
        End Get
        Set(value As Decimal)
            FMAPPercentage = value
        End Set
    End Property

    Public Property PMRID As String
        Get
            Return FPMRID
        End Get
        Set(value As String)
            FPMRID = value
        End Set
    End Property

    Public Property PMRLink As String
        Get
            Return FPMRLink
        End Get
        Set(value As String)
            FPMRLink = value
        End Set
    End Property

    Public Property TierNotifyFull As String
        Get
            Return FTierNotifyFull
        End Get
        Set(value As String)
            FTierNotifyFull = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands back the stored table itself. Rows a caller adds or removes therefore
    ''' change the stored table too.
    ''' </summary>
    Public Property INcardMemberStampInfo As DataTable
        Get
            Return FINcardMemberStampInfo
        End Get
        Set(value As DataTable)
            FINcardMemberStampInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Set by GetInCardSetting. The builders here only produce request text, so they never read
    ''' either URL; sending the request is left to the caller.
    ''' </summary>
    Public Property InCardTransactionUrl As String
        Get
            Return FInCardTransactionUrl
        End Get
        Set(value As String)
            FInCardTransactionUrl = value
        End Set
    End Property

    Public Property IncardRegistrationUrl As String
        Get
            Return FIncardRegistrationUrl
        End Get
        Set(value As String)
            FIncardRegistrationUrl = value
        End Set
    End Property

    ''' <summary>
    ''' A value of 9999 means the daily cap is off, as GetInCardCompanySetting sets it.
    ''' </summary>
    Public Property InCardMaxTranCount As Integer
        Get
            Return FInCardMaxTranCount
        End Get
        Set(value As Integer)
            FInCardMaxTranCount = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by the value read from InCardPointMethod, which is 1 when that column is null.
    ''' </summary>
    Public Property InCardPointMethod As Integer
        Get
            Return FIncardPointMethod
        End Get
        Set(value As Integer)
            FIncardPointMethod = value
        End Set
    End Property

    ''' <summary>
    ''' Text flag kept as read from the settings table. It stays "N" when that table has no row or
    ''' cannot be read.
    ''' </summary>
    Public Property IncardIsEnableSendBarcodeForSalesUpload As String
        Get
            Return FIncardIsEnableSendBarcodeForSalesUpload
        End Get
        Set(value As String)
            FIncardIsEnableSendBarcodeForSalesUpload = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to "Y" at declaration and in both fallback paths of GetInCardSetting.
    ''' </summary>
    Public Property IsEnableNewMemberChangeDefaultPassword As String
        Get
            Return FIsEnableNewMemberChangeDefaultPassword
        End Get
        Set(value As String)
            FIsEnableNewMemberChangeDefaultPassword = value
        End Set
    End Property

    ''' <summary>
    ''' Loaded by GetInCardCompanySetting, and "N" when its settings table has no row.
    ''' </summary>
    Public Property IsEnableNewTranPromptScanINCardMember As String
        Get
            Return FIsEnableNewTranPromptScanINCardMember
        End Get
        Set(value As String)
            FIsEnableNewTranPromptScanINCardMember = value
        End Set
    End Property

    ''' <summary>
    ''' Integer view of a "Y"/"N" text. "Y" reads as 1 and anything else reads as 0. Any non-zero
    ''' value written stores "Y", so writing 5 and then reading gives 1.
    ''' </summary>
    Public Property IncardIsPointExcludeVoucher As Integer
        Get
            Return If(FIncardIsPointExcludeVoucher = "Y", 1, 0)
        End Get
        Set(value As Integer)
            FIncardIsPointExcludeVoucher = If(value <> 0, "Y", "N")
        End Set
    End Property

    Public Property CardPinEnable As Boolean
        Get
            Return FCardPinEnable
        End Get
        Set(value As Boolean)
            FCardPinEnable = value
        End Set
    End Property

    Public Property InCardPackageMAPEnable As String
        Get
            Return FInCardPackageMAPEnable
        End Get
        Set(value As String)
            FInCardPackageMAPEnable = value
        End Set
    End Property

    Public Property InCardPackageMAPPercent As Decimal
        Get
            Return FInCardPackageMAPPercent
        End Get
        Set(value As Decimal)
            FInCardPackageMAPPercent = value
        End Set
    End Property

    Public Property StampEnable As Integer
        Get
            Return FStampEnable
        End Get
        Set(value As Integer)
            FStampEnable = value
        End Set
    End Property

    Public Property CouponEnable As Integer
        Get
            Return FCouponEnable
        End Get
        Set(value As Integer)
            FCouponEnable = value
        End Set
    End Property


    ''' <summary>
    ''' These are the values passed as sOption to BuildCommandGetMemberTransactionHistory.
    ''' </summary>
    Public Const TrxHistOption_Transaction As String = "Transaction"
    Public Const TrxHistOption_Stamp As String = "Stamp"
    Public Const TrxHistOption_Voucher As String = "Voucher"

    ''' <summary>
    ''' Card number sent as cardNo when the current card number is empty. The sales, void sales and
    ''' refund builders use it, as do VerifyVoucher and RedeemVoucher.
    ''' </summary>
    Private Const NonCardNo As String = "1001100110011001"

    ''' <summary>
    ''' Shared, so it can be called without an instance. Its result depends only on the member
    ''' passed and the shared iInCardType. Each builder puts the returned text first, as command=.
    ''' </summary>
    Public Shared Function GetIncardCommandName(ByVal enumIncardCommandName As IncardCommandName) As String
        Dim vcommand As String
        ' iInCardType is Shared and is set only in GetInCardSetting. Changing the mode on any
        ' instance therefore switches the command names for every instance. While the value is
        ' still 0, which is its default, the second table below is used.
        If iInCardType = 3 Then
            Select Case enumIncardCommandName
                ' Type 3 uses its own names for the sales, redeem, balance, activate and partial
                ' void commands. All other commands share the same text in both tables, so a new
                ' command must be added to both.
                Case IncardCommandName.Activate

                    ' Eight members get LFS-prefixed names in this table: Activate through
                    ' CheckBalance in enum order, plus PartialSales_Void. The other table sends
                    ' IN-prefixed names for the same members.
                    vcommand = "LFSActivate"
                Case IncardCommandName.Login

                    vcommand = "LFSLogin"
                Case IncardCommandName.Sales

                    vcommand = "LFSSales"
                Case IncardCommandName.Sales_Void

                    vcommand = "LFSVoidSales"
                Case IncardCommandName.Redeem

                    vcommand = "LFSRedeem"
                Case IncardCommandName.Redeem_Void

                    vcommand = "LFSVoidRedeem"
                Case IncardCommandName.CheckBalance

                    vcommand = "LFSChkBalance"
                Case IncardCommandName.Card_Register

                    vcommand = "INRegister"
                Case IncardCommandName.Card_Renew

                    vcommand = "INRenewaL"
                Case IncardCommandName.Card_Renew_Void

                    vcommand = "INVoiDRenewaL"
                Case IncardCommandName.Logout

                    vcommand = "INLogOut"
                Case IncardCommandName.PartialSales_Void

                    vcommand = "LFSParVoidSales"
                Case IncardCommandName.UpdateEmail

                    vcommand = "INUpdtEmaiL"
                Case IncardCommandName.MemberSearch

                    vcommand = "INScrhMember"
                Case IncardCommandName.TopUpCredit

                    vcommand = "INCreditTopUP"
                Case IncardCommandName.TopDownCredit

                    vcommand = "INCreditTopDoWN"
                Case IncardCommandName.TopUpCredit_Void

                    vcommand = "INVoiDCreditTopUP"
                Case IncardCommandName.TopDownCredit_Void

                    vcommand = "INVoiDCreditToPDoWN"
                Case IncardCommandName.GetStamp

                    vcommand = "INGetStaMP2" '20200724
                Case IncardCommandName.GetStampVoid

                    vcommand = "INVoidGetStaMP2" '20200724
                Case IncardCommandName.RedeemStamp

                    vcommand = "INREdeeMStaMP2" '20200724
                Case IncardCommandName.RedeemStampVoid

                    vcommand = "INVoidREdeeMStaMP2" '20200724
                Case IncardCommandName.SearchNewCard

                    vcommand = "INSearchNewCard"
                Case IncardCommandName.VerifyVoucher

                    vcommand = "INRVoucherVeriFY"
                Case IncardCommandName.RedeemVoucher

                    vcommand = "INRVoucherReDEEM"
                Case IncardCommandName.UpdateCardInfo

                    vcommand = "INUpdateCardInfo"
                Case IncardCommandName.MemberLevelChange

                    vcommand = "INMeMLevELChaNGE" '20200720
                Case IncardCommandName.Refunds

                    vcommand = "INReFuNDs" '20200723
                Case IncardCommandName.StampRefund

                    vcommand = "INReFundStaMP2" '20200724
                Case IncardCommandName.UpdateMemberProfile

                    vcommand = "INUpdtMemProfile" '20200720
                Case IncardCommandName.VerifyMember

                    ' VerifyMember is the only command in either table whose text has neither the
                    ' IN nor the LFS prefix.
                    vcommand = "VerifyRegistration" '20201027
                Case IncardCommandName.RequestCardPinSMS

                    vcommand = "INReqCardPinSMS" '20210201
                Case IncardCommandName.MemberTransactionHistory

                    vcommand = "INSearchCardTrxHis" '20210924 Transaction History
                Case IncardCommandName.FindNewMultiVoucher

                    vcommand = "INRVoucherFindNEWMulti" '20220120 Request BookingID for Voucher Awarding
                Case IncardCommandName.AwardMultiVoucher

                    vcommand = "INRVoucherAWardMulti" '20220120 Award New Voucher
                Case IncardCommandName.RefundCredit

                    vcommand = "INCreditReFuNDs" '20220804 Credit Refund
                ' Any enum value not listed falls back to the login command instead of failing.
                Case Else

                    ' The fallback in this type 3 table is INLogiN, not LFSLogin. An unlisted
                    ' member therefore sends the non-type-3 login text even in type 3.
                    vcommand = "INLogiN"
            End Select
        Else
            ' Types 1 and 2 differ only in which URLs GetInCardSetting chose. Their command names
            ' are the same, since both come from this table.
            Select Case enumIncardCommandName
                Case IncardCommandName.Activate

                    vcommand = "INActivatE"
                Case IncardCommandName.Login

                    vcommand = "INLogiN"
                Case IncardCommandName.Sales

                    vcommand = "INSaleS"
                Case IncardCommandName.Sales_Void

                    vcommand = "INVoiDSales" '20200723
                Case IncardCommandName.Redeem

                    vcommand = "INRedeeM"
                Case IncardCommandName.Redeem_Void

                    vcommand = "INVoiDRedeem"
                Case IncardCommandName.CheckBalance

                    vcommand = "INChKBalance"
                Case IncardCommandName.Card_Register

                    vcommand = "INRegister"
                Case IncardCommandName.Card_Renew

                    vcommand = "INRenewaL" '20200724
                Case IncardCommandName.Card_Renew_Void

                    vcommand = "INVoiDRenewaL" '20200724
                Case IncardCommandName.Logout

                    vcommand = "INLogOut"
                Case IncardCommandName.PartialSales_Void

                    vcommand = "INParVoiDSales" '20200724
                Case IncardCommandName.UpdateEmail

                    vcommand = "INUpdtEmaiL" '20200706
                Case IncardCommandName.MemberSearch

                    vcommand = "INScrhMember"
                Case IncardCommandName.TopUpCredit

                    vcommand = "INCreditTopUP"
                Case IncardCommandName.TopDownCredit

                    vcommand = "INCreditTopDoWN"
                Case IncardCommandName.TopUpCredit_Void

                    vcommand = "INVoiDCreditTopUP" '20200722
                Case IncardCommandName.TopDownCredit_Void

                    vcommand = "INVoiDCreditToPDoWN" '20200722
                Case IncardCommandName.GetStamp

                    vcommand = "INGetStaMP2" '20200723
                Case IncardCommandName.GetStampVoid

                    vcommand = "INVoidGetStaMP2" '20200723
                Case IncardCommandName.RedeemStamp

                    vcommand = "INREdeeMStaMP2" '20200723
                Case IncardCommandName.RedeemStampVoid

                    vcommand = "INVoidREdeeMStaMP2" '20200723
                Case IncardCommandName.SearchNewCard

                    vcommand = "INSearchNewCard"
                Case IncardCommandName.VerifyVoucher

                    vcommand = "INRVoucherVeriFY" '20200723
                Case IncardCommandName.RedeemVoucher

                    vcommand = "INRVoucherReDEEM" '20200723
                Case IncardCommandName.UpdateCardInfo

                    vcommand = "INUpdateCardInfo"
                Case IncardCommandName.MemberLevelChange

                    vcommand = "INMeMLevELChaNGE" '20200723
                Case IncardCommandName.Refunds

                    vcommand = "INReFuNDs" '20200723
                Case IncardCommandName.StampRefund

                    vcommand = "INReFundStaMP2" '20200724
                Case IncardCommandName.UpdateMemberProfile

                    vcommand = "INUpdtMemProfile" '20200728
                Case IncardCommandName.VerifyMember

                    vcommand = "VerifyRegistration" '2000813 3.3.0.9
                Case IncardCommandName.RequestCardPinSMS

                    vcommand = "INReqCardPinSMS" '20210201
                Case IncardCommandName.MemberTransactionHistory

                    vcommand = "INSearchCardTrxHis" '20210924 Transaction History
                Case IncardCommandName.FindNewMultiVoucher

                    vcommand = "INRVoucherFindNEWMulti" '20220120 Request BookingID for Voucher Awarding
                Case IncardCommandName.AwardMultiVoucher

                    vcommand = "INRVoucherAWardMulti" '20220120 Award New Voucher
                Case IncardCommandName.RefundCredit

                    vcommand = "INCreditReFuNDs" '20220804 Credit Refund
                Case Else

                    vcommand = "INLogiN"
            End Select
        End If
        ' The returned text is sent exactly as written, so the mixed upper and lower case in these
        ' names must be kept character for character.
        Return vcommand
    End Function


    ''' <summary>
    ''' The command is always Login, whatever value is passed as enumIncardCommandName.
    ''' </summary>
    Public Sub BuildCommandLogin(ByVal enumIncardCommandName As IncardCommandName, ByVal PosVersion As String)
        ' Login sends no sesCode or staffID. PosVersion is appended as given, without URL
        ' encoding, and xml1json0 is always 0.
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Login)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&PosVersion={0}", PosVersion))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' The command is always Logout, whatever member is passed. No session code, staff ID or
    ''' xml1json0 field is sent.
    ''' </summary>
    Public Sub BuildCommandLogOut(ByVal enumIncardCommandName As IncardCommandName)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Logout)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Takes the merchant, terminal and secure code as arguments instead of reading the loaded
    ''' fields, and does not store them. The request can therefore carry values that differ from the
    ''' saved settings. MACID still comes from this instance.
    ''' </summary>
    Public Sub BuildCommandActivate(ByVal sMerchantID As String, ByVal sTerminalId As String, ByVal sSecureCode As String)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Activate)))
        sb.Append(String.Format("&merchantID={0}", sMerchantID))
        sb.Append(String.Format("&terminalID={0}", sTerminalId))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", sSecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' The card number and pin are appended without URL encoding, so they must not contain &amp;, =
    ''' or +, which would change how the query text splits. The caller's card type is sent as given.
    ''' </summary>
    Public Sub BuildCommandCheckBalance(ByVal sInCardNo As String, ByVal sInCardPassword As String, ByVal InputCardType As String, ByVal XMLJson As Integer)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.CheckBalance)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        ' The session code comes from frmMain.NewSmartInCard, not from this instance. This applies
        ' to every builder that takes no SmartIncard argument.
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        ' Here staffID is URL-encoded. Several other builders send frmLogin.sCashier unencoded.
        sb.Append(String.Format("&staffID={0}", UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        sb.Append(String.Format("&cardPin={0}", sInCardPassword))
        ' 0 sends xml1json0=0. Any other value sends 1.
        If XMLJson = 0 Then
            sb.Append(String.Format("&xml1json0={0}", 0))
        Else
            sb.Append(String.Format("&xml1json0={0}", 1))
        End If


        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Builds the registration request from the member's form data. Gender is mapped before any
    ''' field is written. Fields from DOB onward are optional: an empty string or Nothing leaves
    ''' them out, because Visual Basic treats Nothing as equal to "".
    ''' </summary>
    Public Sub BuildCommandRegisterNewCard(ByVal sInCardNo As String, ByVal sName As String, ByVal sNationality As String, ByVal sIDType As String, ByVal sICNo As String, ByVal dDOB As DateTime, ByVal sMobileNo As String, ByVal sGender As String, ByVal sRace As String, ByVal sEmail As String, ByVal sStreet As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sPostCode As String, ByVal sState As String, ByVal sCountry As String, ByVal sHomeNo As String, ByVal sInCardRefererNo As String, ByVal sPassword As String, ByVal sRemarks As String, ByVal sLastName As String, ByVal sSalutation As String)
        Dim sb As New StringBuilder
        ' Any value other than "FEMALE", including an empty one, is sent as "M", so Gender is
        ' always included.
        If sGender = "FEMALE" Then sGender = "F" Else sGender = "M"
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Card_Register)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        ' The card number and staff ID are appended as given here, while the name and ID fields
        ' after them are URL-encoded. Nationality and IDType are also sent without encoding.
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&Salutation={0}", UrlEncode(sSalutation)))
        sb.Append(String.Format("&Name={0}", UrlEncode(sName)))
        sb.Append(String.Format("&LastName={0}", UrlEncode(sLastName)))
        sb.Append(String.Format("&Nationality={0}", sNationality))
        sb.Append(String.Format("&IDType={0}", sIDType))
        sb.Append(String.Format("&IDNo={0}", UrlEncode(sICNo)))
        sb.Append(String.Format("&RefererCard={0}", UrlEncode(sInCardRefererNo)))
        sb.Append(String.Format("&Remarks={0}", UrlEncode(sRemarks)))
        ' A DateTime never formats to empty text, so DOB is always sent. An unset date goes out as
        ' 0001-01-01.
        If Not dDOB.ToString = "" Then sb.Append(String.Format("&DOB={0}", dDOB.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)))
        If Not sMobileNo = "" Then sb.Append(String.Format("&MobileNo={0}", UrlEncode(sMobileNo)))
        If Not sGender = "" Then sb.Append(String.Format("&Gender={0}", sGender))
        If Not sRace = "" Then sb.Append(String.Format("&Race={0}", UrlEncode(sRace)))
        If Not sEmail = "" Then sb.Append(String.Format("&Email={0}", UrlEncode(sEmail)))
        If Not sStreet = "" Then sb.Append(String.Format("&Address1={0}", UrlEncode(sStreet)))
        If Not sAddress2 = "" Then sb.Append(String.Format("&Address2={0}", UrlEncode(sAddress2)))
        If Not sCity = "" Then sb.Append(String.Format("&City={0}", UrlEncode(sCity)))
        If Not sPostCode = "" Then sb.Append(String.Format("&PostCode={0}", UrlEncode(sPostCode)))
        If Not sState = "" Then sb.Append(String.Format("&State={0}", UrlEncode(sState)))
        If Not sCountry = "" Then sb.Append(String.Format("&Country={0}", UrlEncode(sCountry)))
        If Not sHomeNo = "" Then sb.Append(String.Format("&HomeNo={0}", UrlEncode(sHomeNo)))
        ' The card password is sent as RCardPin only when one was given.
        If Not sPassword = "" Then sb.Append(String.Format("&RCardPin={0}", UrlEncode(sPassword)))
        ' Registration always sends card type "2", whatever card type the caller is using.
        sb.Append(String.Format("&cardType={0}", "2"))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Type is always "Terminal", and SendType goes out as Option. The caller's Usercode is sent as
    ''' staffID, not the logged-in cashier. The mobile number and pin are appended without encoding.
    ''' </summary>
    Public Sub BuildCommandVerifyRegistration(ByVal MobileNo As String, ByVal sPin As String, ByVal Usercode As String, ByVal SendType As String) '2000813
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.VerifyMember)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&Type={0}", "Terminal"))
        sb.Append(String.Format("&Option={0}", SendType))
        sb.Append(String.Format("&MobileNo={0}", MobileNo))
        ' The pin is added only when SendType is exactly "VERIFY", compared with case.
        If SendType = "VERIFY" Then sb.Append(String.Format("&pin={0}", sPin))
        sb.Append(String.Format("&staffID={0}", Usercode))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Sends the same header and the same Type, Option and MobileNo fields as the verify request,
    ''' but no pin or staffID.
    ''' </summary>
    Public Sub BuildCommandRequestCardPinSMS(ByVal MobileNo As String, ByVal SendType As String) '20210201
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.RequestCardPinSMS)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&Type={0}", "Terminal"))
        sb.Append(String.Format("&Option={0}", SendType))
        sb.Append(String.Format("&MobileNo={0}", MobileNo))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' The session code and card number come from NewSmartInCard, while the merchant, terminal and
    ''' MACID come from this instance. The invoice and cashier are URL-encoded, and the card type is
    ''' always "2".
    ''' </summary>
    Public Sub BuildCommandRenew(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal iRenewalYear As Integer)
        '20200724
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Card_Renew)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&RenewalYear={0}", iRenewalYear.ToString))
        sb.Append(String.Format("&cardType={0}", "2"))
        ' Renewals always go with retry=1 instead of a value from the caller.
        sb.Append(String.Format("&retry={0}", "1")) 'disable retry default to 1
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' approvalNo ties this request to the renewal being voided, and the card number sent is
    ''' NewSmartInCard.CardNo. Unlike BuildCommandRenew, no retry field is added.
    ''' </summary>
    Public Sub BuildCommandRenew_Void(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal iRenewalYear As Integer)
        '20200724
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Card_Renew_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&RenewalYear={0}", iRenewalYear.ToString))
        sb.Append(String.Format("&cardType={0}", "2"))
        Me.IncardCommandText = sb.ToString
    End Sub


    ''' <summary>
    ''' Builds a sale request. The card falls back to NonCardNo, the amount is made positive, and
    ''' ppoints follows FIsUsePOSPointCalc. product and xmultiplier take text like that returned by
    ''' BuildProductList and BuildXMultiplier.
    ''' </summary>
    Public Sub BuildCommandSales(ByVal NewSmartInCard As SmartIncard,
                                 ByVal sInvoiceNo As String,
                                 ByVal dAmount As Double,
                                 ByVal InputCardType As String,
                                 ByVal iRetry As Integer,
                                 ByVal dPointCollect As Decimal,
                                 ByVal sBarCodeList As String,
                                 ByVal sProductList As String,
                                 ByVal sXMultiplier As String
                                 )
        Dim vCardNo As String = String.Empty
        ' With no card number, the fixed NonCardNo is sent so the request still carries a cardNo.
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Sales)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        ' For a prepaid top-up or a renewal, the absolute point figure is sent as the amount
        ' instead of the sale total.
        If frmMain.isInCardPrepaidTopup Or frmMain.bIsSmartInCardRenew Then
            sb.Append(String.Format("&amount={0}", Math.Abs(dPointCollect).ToString))
        Else
            ' Math.Abs makes a negative total positive, so -25.5 is sent as 25.5. Double.ToString
            ' uses the current culture for the decimal mark, while the dates elsewhere use
            ' InvariantCulture.
            sb.Append(String.Format("&amount={0}", Math.Abs(dAmount).ToString))
        End If

        ' ppoints is sent only when the setting holds exactly "Y". The product and multiplier text
        ' goes as given, with no extra encoding.
        If Me.FIsUsePOSPointCalc = "Y" Then sb.Append(String.Format("&ppoints={0}", Math.Abs(dPointCollect).ToString))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&xmultiplier={0}", sXMultiplier))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        ' retry comes from the caller here. Renewals and credit refunds send a constant 1 instead.
        sb.Append(String.Format("&retry={0}", iRetry))
        Me.IncardCommandText = sb.ToString
    End Sub

    Public Sub BuildCommandSales_With_TrxDateTime(ByVal NewSmartInCard As SmartIncard,
                                 ByVal sInvoiceNo As String,
                                 ByVal dAmount As Double,
                                 ByVal InputCardType As String,
                                 ByVal iRetry As Integer,
                                 ByVal dPointCollect As Decimal,
                                 ByVal sBarCodeList As String,
                                 ByVal paramDocumentTime As DateTime,
                                 ByVal sProductList As String,
                                 ByVal sXMultiplier As String
                                 )
        Dim vCardNo As String = String.Empty
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Sales)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        If Me.FIsUsePOSPointCalc = "Y" Then sb.Append(String.Format("&ppoints={0}", dPointCollect.ToString))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&xmultiplier={0}", sXMultiplier))
        sb.Append(String.Format("&xml1json0={0}", 0))
        ' The "HH" pattern formats the hour on a 24-hour clock and the date runs year first, so
        ' 2:05 pm on the 3rd of March goes out as 2021-03-03 14:05:00. Unlike BuildCommandSales,
        ' this variant sends dAmount and dPointCollect with their sign kept and has no prepaid
        ' top-up or renewal switch.
        sb.Append(String.Format("&trxDateTime={0}", paramDocumentTime.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture))) '20220210
        sb.Append(String.Format("&cardType={0}", InputCardType))
        sb.Append(String.Format("&retry={0}", iRetry))
        Me.IncardCommandText = sb.ToString
    End Sub

    Public Sub BuildCommandSalesExchange(ByVal NewSmartInCard As SmartIncard,
                                 ByVal sInvoiceNo As String,
                                 ByVal dAmount As Double,
                                 ByVal InputCardType As String,
                                 ByVal iRetry As Integer,
                                 ByVal dPointCollect As Decimal,
                                 ByVal sBarCodeList As String,
                                 ByVal sProductList As String,
                                ByVal sXMultiplier As String,
                                ByVal RefunddAmount As [Double],
                                 ByVal RefunddPointCollect As Decimal,
                                 ByVal RefundsProductList As String,
                                 ByVal RefundsXMultiplier As String)
        Dim vCardNo As String = String.Empty
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Sales)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        ' The sale amount keeps its sign here, while ppoints on the next field is made positive.
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        ' This exchange request always sends ppoints, whatever FIsUsePOSPointCalc holds. The
        ' refund half goes in the RF-suffixed fields, and withRF=1 marks the request as having
        ' one.
        sb.Append(String.Format("&ppoints={0}", Math.Abs(dPointCollect).ToString))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&xmultiplier={0}", sXMultiplier))
        ' The refund amount and points are sent with whatever sign the caller gives, and nothing
        ' here makes them positive.
        sb.Append(String.Format("&amountRF={0}", RefunddAmount.ToString))
        sb.Append(String.Format("&ppointsRF={0}", RefunddPointCollect.ToString))
        sb.Append(String.Format("&productRF={0}", RefundsProductList))
        sb.Append(String.Format("&xmultiplierRF={0}", RefundsXMultiplier))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        sb.Append(String.Format("&retry={0}", iRetry))
        sb.Append(String.Format("&withRF={0}", "1"))

        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Redeems an amount against the card's pin. The invoice is encoded but the pin and staff ID
    ''' are not, and the amount keeps its sign. No xml1json0 field is sent.
    ''' </summary>
    Public Sub BuildCommandRedeem(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPin As String, ByVal dAmount As [Double], ByVal InputCardType As String)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Redeem)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&cardPin={0}", sCardPin))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Uses the same Redeem command as BuildCommandRedeem but sends no cardType. The points go in
    ''' ppoints while amount is 0.
    ''' </summary>
    Public Sub BuildCommandRedeemPoint(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPin As String, ByVal dpoint As Decimal)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Redeem)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&cardPin={0}", sCardPin))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", 0))
        ' The points keep their sign and are formatted with the current culture.
        sb.Append(String.Format("&ppoints={0}", dpoint.ToString))
        ' trxDateTime is the terminal's local clock at build time. The amount is fixed at 0, so
        ' only ppoints is redeemed.
        sb.Append(String.Format("&trxDateTime={0}", Date.Now.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Voids a redemption by its approval number. The card number sent is NewSmartInCard.CardNo,
    ''' and the amount keeps its sign.
    ''' </summary>
    Public Sub BuildCommandRedeemPointVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Decimal)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Redeem_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        Me.IncardCommandText = sb.ToString
    End Sub


    ''' <summary>
    ''' Voids a sale by invoice and approval number. The amount keeps its sign and the staff ID is
    ''' encoded. No cardType, xml1json0 or retry field is added.
    ''' </summary>
    Public Sub BuildCommandVoidSales(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Decimal)
        Dim vCardNo As String = String.Empty
        ' The empty check is on NewSmartInCard.CardNo, but when a card is present the sCardNo
        ' argument is what gets sent.
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = sCardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Sales_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' A partial void sends the voided amount as vamount beside the full amount. cardNo comes
    ''' straight from sCardNo with no NonCardNo fallback, and cardType is always "2".
    ''' </summary>
    Public Sub BuildCommandPartialVoidSales(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Decimal, ByVal dVAmount As Decimal, ByVal dPointCollect As Decimal)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.PartialSales_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&cardNo={0}", sCardNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        If Me.FIsUsePOSPointCalc = "Y" Then sb.Append(String.Format("&ppoints={0}", Math.Abs(dPointCollect).ToString))
        ' vamount keeps its sign, as does amount.
        sb.Append(String.Format("&vamount={0}", dVAmount.ToString))
        ' dAmount is a Decimal, so the product keeps its two decimal places: an amount of 12.50 is
        ' sent as points=1250.00. This value goes out whatever FIsUsePOSPointCalc holds; ppoints
        ' above is the only part that follows that setting.
        sb.Append(String.Format("&points={0}", (dAmount * 100).ToString))
        sb.Append(String.Format("&cardType={0}", "2"))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' The card type is always "2". The email and cashier are URL-encoded, but the card number is
    ''' not.
    ''' </summary>
    Public Sub BuildCommandUpdateEmail(ByVal sInCardNo As String, ByVal sEmail As String)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.UpdateEmail)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&cardType={0}", "2"))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&Email={0}", UrlEncode(sEmail)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    '20200720
    Public Sub BuildCommandUpdateName(ByVal sInCardNo As String, ByVal sName As String, ByVal sPassword As String)
        ' Uses the UpdateMemberProfile command with Request=CustomerName. The name goes as given,
        ' without URL encoding. BuildCommandUpdateAddress with "CustomerName" encodes it and also
        ' adds salutation and last name.
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.UpdateMemberProfile)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&cardPin={0}", sPassword))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&Request={0}", "CustomerName"))
        sb.Append(String.Format("&Name={0}", sName))
        Me.IncardCommandText = sb.ToString
    End Sub

    '20200720
    Public Sub BuildCommandUpdateMobileNo(ByVal sInCardNo As String, ByVal sMobileNo As String, ByVal sPassword As String)
        ' The same UpdateMemberProfile request with Request=Mobile. The mobile number and pin are
        ' appended without encoding.
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.UpdateMemberProfile)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&cardPin={0}", sPassword))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&Request={0}", "Mobile"))
        sb.Append(String.Format("&MobileNo={0}", sMobileNo))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' General profile update. The header, card and pin come first, then Request, then only the
    ''' fields that belong to that request type. The comparisons are case-sensitive, so "address"
    ''' adds no fields.
    ''' </summary>
    Public Sub BuildCommandUpdateAddress(ByVal sInCardNo As String, ByVal requestType As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sPostCode As String, ByVal sState As String, ByVal sCountry As String, ByVal sPassword As String, ByVal IDType As String, ByVal IDNumbers As String, ByVal salutation As String, ByVal name As String, ByVal lastName As String)
        '20200720
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.UpdateMemberProfile)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&cardPin={0}", sPassword))
        sb.Append(String.Format("&xml1json0={0}", 0))
        ' Request is sent as given, without encoding, before the type-specific fields.
        sb.Append(String.Format("&Request={0}", requestType))
        ' requestType decides which fields are added. Only "Address", "CustomerName" and "IDNo"
        ' add fields; any other value sends only the Request name. These values are
        ' URL-encoded.
        If requestType = "Address" Then
            sb.Append(String.Format("&Address1={0}", UrlEncode(sAddress1)))
            sb.Append(String.Format("&Address2={0}", UrlEncode(sAddress2)))
            sb.Append(String.Format("&City={0}", UrlEncode(sCity)))
            sb.Append(String.Format("&PostCode={0}", UrlEncode(sPostCode)))
            sb.Append(String.Format("&State={0}", UrlEncode(sState)))
            sb.Append(String.Format("&Country={0}", UrlEncode(sCountry)))
        ElseIf requestType = "CustomerName" Then
            sb.Append(String.Format("&Salutation={0}", UrlEncode(salutation)))
            sb.Append(String.Format("&Name={0}", UrlEncode(name)))
            sb.Append(String.Format("&LastName={0}", UrlEncode(lastName)))
        ElseIf requestType = "IDNo" Then
            sb.Append(String.Format("&IDType={0}", UrlEncode(IDType)))
            sb.Append(String.Format("&IDNo={0}", UrlEncode(IDNumbers)))
        End If


        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Updates the remarks on a card. No staff ID or card type is sent.
    ''' </summary>
    Public Sub BuildCommandUpdateCardInfo(ByVal sInCardNo As String, ByVal sRemark As String, ByVal sRemark1 As String)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.UpdateCardInfo)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", sInCardNo))
        sb.Append(String.Format("&xml1json0={0}", 0))
        ' Remarks fields are sent only when they are non-empty, so an empty argument leaves the
        ' stored remark unchanged in the request.
        If Not sRemark = "" Then sb.Append(String.Format("&Remarks={0}", UrlEncode(sRemark)))
        If Not sRemark1 = "" Then sb.Append(String.Format("&Remarks2={0}", UrlEncode(sRemark1)))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Searches by card number, IC number and name together, and only the name is URL-encoded.
    ''' Empty arguments still send their field names with empty values.
    ''' </summary>
    Public Sub BuildCommandMemberSearch(ByVal sInCardNo As String, ByVal sICNo As String, ByVal sName As String, ByVal XMLJson As Integer, ByVal dDocumentDate As DateTime)
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.MemberSearch)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&ScrhCardNo={0}", sInCardNo))
        sb.Append(String.Format("&ScrhName={0}", UrlEncode(sName)))
        sb.Append(String.Format("&ScrhIDNo={0}", sICNo))
        ' Only the date part of the document date is sent, in year-month-day order.
        sb.Append(String.Format("&CheckDate={0}", dDocumentDate.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)))
        ' For any XMLJson other than 0, the xml1json0 field is left out entirely.
        If XMLJson = 0 Then sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' A top-up uses the caller's card type, and the amount keeps its sign.
    ''' </summary>
    Public Sub BuildCommandTopUpCredit(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal InputCardType As String, ByVal sBarCode As String) '30/07/2020
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.TopUpCredit)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        ' The staff ID is the fixed text "USER" here, not the logged-in cashier.
        sb.Append(String.Format("&staffID={0}", "USER")) '30/07/2020 temp no need now
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        ' The barcode is URL-encoded and sent in the product field.
        sb.Append(String.Format("&product={0}", System.Web.HttpUtility.UrlEncode(sBarCode))) ' to manage specific package
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' A top-up void sends cardNo from sCardNo and the encoded cashier. The top-up itself sends
    ''' NewSmartInCard.CardNo and "USER" instead.
    ''' </summary>
    Public Sub BuildCommandTopUpCredit_void(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Decimal) '30/07/2020
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.TopUpCredit_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&cardNo={0}", sCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Credit refund: the card number comes from sCardNo, the product list is sent as given, and
    ''' the amount keeps its sign. No cardType or xml1json0 is added.
    ''' </summary>
    Public Sub BuildCommandRefundCredit(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sProductList As String, ByVal dAmount As Decimal)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.RefundCredit)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&cardNo={0}", sCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        ' retry is fixed at 1 for credit refunds.
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&retry={0}", 1))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Takes credit off a card using its pin. The card comes from NewSmartInCard, and the amount
    ''' keeps its sign.
    ''' </summary>
    Public Sub BuildCommandTopDownCredit(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal InputCardType As String, ByVal sCardPin As String)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.TopDownCredit)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&cardPin={0}", sCardPin))
        ' The staff ID here is also the fixed "USER".
        sb.Append(String.Format("&staffID={0}", "USER"))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&cardType={0}", InputCardType))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Voids a top-down. The card comes from NewSmartInCard, the staff ID is "USER" and the amount
    ''' is sent as given.
    ''' </summary>
    Public Sub BuildCommandTopDownCredit_void(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Decimal)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.TopDownCredit_Void)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&staffID={0}", "USER"))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' sStamp.ToString is called on the argument, so a Nothing there throws NullReferenceException
    ''' before any request text is stored.
    ''' </summary>
    Public Sub BuildCommandGetStamp(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal sStamp As String) '20200723
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.GetStamp)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        ' The amount is always sent as a positive number, for example -15.5 becomes 15.5.
        sb.Append(String.Format("&amount={0}", If(dAmount < 0, (dAmount * -1).ToString, dAmount.ToString)))
        sb.Append(String.Format("&stamp={0}", sStamp.ToString))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    Public Sub BuildCommandGetStampVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal sApprovalNo As String, ByVal sStamp As String) '20200723
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.GetStampVoid)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        ' dAmount.ToString is text, and multiplying it by -1 converts it back to a number and
        ' negates it. An amount of 15.5 is therefore sent as -15.5, and a negative input comes out
        ' positive.
        sb.Append(String.Format("&amount={0}", dAmount.ToString * -1))
        sb.Append(String.Format("&stamp={0}", sStamp.ToString))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    Public Sub BuildCommandGetStampRefund(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal sApprovalNo As String, ByVal sStamp As String, ByVal verifyonly As Boolean) '20200724
        'verifyonly parameter mean True for void and false for refund
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.StampRefund)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        ' True sends verifyOnly=1 and False sends 0. The amount is made positive in either case.
        sb.Append(String.Format("&verifyOnly={0}", If(verifyonly, 1, 0)))
        ' The If expression yields a Double, which is then formatted, so -3 becomes 3 and 0 stays
        ' 0.
        sb.Append(String.Format("&amount={0}", If(dAmount < 0, dAmount * -1, dAmount).ToString))
        sb.Append(String.Format("&stamp={0}", sStamp.ToString))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Redeeming stamps needs the card pin. Unlike GetStamp, the amount here keeps its sign.
    ''' </summary>
    Public Sub BuildCommandRedeemStamp(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As [Double], ByVal sStamp As String, ByVal sCardPin As String)
        '20200723
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.RedeemStamp)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&cardPin={0}", sCardPin))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&stamp={0}", sStamp.ToString))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' A redeem-stamp void sends the approval number and the amount with its sign. No pin is sent.
    ''' </summary>
    Public Sub BuildCommandRedeemStamp_Void(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As [Double], ByVal sStamp As String)
        '20200723
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.RedeemStampVoid)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&approvalNo={0}", sApprovalNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&stamp={0}", sStamp.ToString))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Takes no arguments. Only the header, the session and the encoded cashier are sent, with no
    ''' card number.
    ''' </summary>
    Public Sub BuildCommandSearchNewCard()
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.SearchNewCard)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", frmMain.NewSmartInCard.SesCode))
        sb.Append(String.Format("&staffID={0}", UrlEncode(frmLogin.sCashier)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub
    '20200720
    Public Sub BuildCommandMemberLevelChange(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPackage As String)
        ' Changes the member level. The package code and invoice are URL-encoded, but the cashier
        ' is not.
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.MemberLevelChange)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&staffID={0}", frmLogin.sCashier))
        sb.Append(String.Format("&CardPackage={0}", UrlEncode(sCardPackage)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Pages start at 1 with 20 rows by default. sOption is expected to be one of the TrxHistOption
    ''' constants below.
    ''' </summary>
    Public Sub BuildCommandGetMemberTransactionHistory(ByVal NewSmartInCard As SmartIncard, ByVal sOption As String, Optional ipage As Short = 1, Optional ilimit As Short = 20)
        ' The card number from NewSmartInCard goes out as ScrhCardNo. page and limit are Short, so
        ' each must fit in -32768 to 32767.
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.MemberTransactionHistory)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&ScrhCardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&Option={0}", sOption))
        ' Both are formatted as plain integers, so page 2 with limit 20 sends &page=2&limit=20.
        sb.Append(String.Format("&page={0}", ipage))
        sb.Append(String.Format("&limit={0}", ilimit))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Loads terminal and server settings, then the MAC address, then the company point settings.
    ''' Every step reads from the database or the system.
    ''' </summary>
    Public Sub New()
        ' This class does NOT need disposed.
        GetInCardSetting(0)
        ' This must run after GetInCardSetting, because getMacAddress compares each adapter
        ' against FInCardMacAddress, and that field is only loaded there.
        FMacAddress = getMacAddress()
        GetInCardCompanySetting() '20200725
    End Sub

    'Methods
    Private Function getMacAddress() As String
        ' Any failure while listing adapters lands in the Catch below.
        Try
            Dim nic As Net.NetworkInformation.NetworkInterface = Nothing
            Dim fnic As Boolean = True
            ' Stays empty when no adapter reports an address, and in that case the function
            ' returns an empty string.
            Dim firstmac As String = String.Empty
            ' The adapters are taken in the order the system reports them, and that order decides
            ' which address is used as the fallback.
            Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces
            ' Each pass first records the first non-empty address seen, then checks whether this
            ' adapter should be returned at once.
            For Each nic In nics
                If fnic Then
                    ' PhysicalAddress.ToString gives uppercase hex digits with no separators, such
                    ' as 001122AABBCC. It gives an empty string for adapters with no address, and
                    ' those are passed over.
                    If nic.GetPhysicalAddress().ToString <> "" Then
                        firstmac = nic.GetPhysicalAddress().ToString()
                        fnic = False
                    End If
                End If

                ' With a MAC configured, only an adapter whose address matches exactly is
                ' returned. With none configured, the first adapter that has an address wins.
                If FInCardMacAddress <> "" Then
                    ' The comparison is exact and case-sensitive. A configured value written as
                    ' 00-11-22-AA-BB-CC, or in lower case, never matches, and the fallback address
                    ' is used instead.
                    If FInCardMacAddress = nic.GetPhysicalAddress.ToString Then
                        getMacAddress = FInCardMacAddress
                        ' Returns the configured text itself, which here equals the adapter's
                        ' address.
                        Exit Function
                    End If
                Else
                    If nic.GetPhysicalAddress().ToString <> "" Then
                        getMacAddress = nic.GetPhysicalAddress().ToString
                        Exit Function
                    End If
                End If
            Next

            ' When a MAC is configured but no adapter matches, this falls back to the first
            ' non-empty adapter address seen in the loop.
            getMacAddress = firstmac

        Catch ex As Exception
            ' After this message the function returns Nothing, so MACID is sent empty in every
            ' request that follows.
            MessageBox.Show(ex.ToString, "Unable to get MacAddress", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try

    End Function

    '20200725
    Private Sub GetInCardCompanySetting()
        ' Only the first row of AcINCardCompanySystemSetting is read. IsNull supplies point method
        ' 1 and "N" when those columns are null.
        Dim dt As DataTable = OpenSql("Select MaxUseCountPerDay,IsEnableMaxUseCountPerDay,IsNull(InCardPointMethod,1) as InCardPointMethod, IsNull(IsUsePOSPointCalc,'N') as IsUsePOSPointCalc, IsEnableNewTranPromptScanINCardMember from AcINCardCompanySystemSetting")
        ' With no settings row, the defaults below apply: no daily cap, point method 1, POS point
        ' calculation off and no member prompt.
        If dt.Rows.Count = 0 Then
            ' 9999 stands in for "no daily cap" both when the settings row is missing and when
            ' IsEnableMaxUseCountPerDay is not "Y".
            FInCardMaxTranCount = 9999
            FIncardPointMethod = 1
            ' FIsUsePOSPointCalc is a String field, so False is stored as the text "False". That
            ' text never equals "Y", so POS point calculation stays off when the settings table is
            ' empty.
            FIsUsePOSPointCalc = False
            FIsEnableNewTranPromptScanINCardMember = "N"
        Else
            ' Only an exact "Y" turns the cap on. The count then comes from MaxUseCountPerDay,
            ' converted to Integer.
            If dt.Rows(0).Item("IsEnableMaxUseCountPerDay") = "Y" Then
                FInCardMaxTranCount = dt.Rows(0).Item("MaxUseCountPerDay")
            Else
                FInCardMaxTranCount = 9999
            End If

            ' Because of IsNull in the query, this is "N" and not a null when the column is empty.
            FIsUsePOSPointCalc = dt.Rows(0).Item("IsUsePOSPointCalc")

            FIncardPointMethod = dt.Rows(0).Item("InCardPointMethod")

            FIsEnableNewTranPromptScanINCardMember = dt.Rows(0).Item("IsEnableNewTranPromptScanINCardMember")
        End If

    End Sub

    ''' <summary>
    ''' Loads the terminal's credentials and URLs. A mode of 0 lets the InCardMode column decide,
    ''' while 1, 2 or 3 forces the main, test or other URL pair. The constructor passes 0. Calling
    ''' this again switches modes and also changes the shared iInCardType.
    ''' </summary>
    Public Sub GetInCardSetting(ByVal iIncardMode As Integer)
        Dim dt As New DataTable
        ' The two tables are listed without a join condition, so each Syssetting row pairs with
        ' the matching terminal row, and only the first resulting row is used. The terminal is
        ' chosen by sTerminal.
        dt = OpenSql("Select a.InCardMechantId,b.InCardTerminalId,dbo.fn_DesEncriptar(b.InCardSecureCode) as InCardSecureCode,b.IncardMacAddress,a.InCardMode,a.InCardTransactionUrl,a.InCardTransactionUrlTest,a.IncardRegistrationUrl,a.IncardRegistrationUrlTest,a.InCardTransactionUrlOther,a.InCardServer,a.InCardServerTLS,a.InCardAPIEndPointUrl from Syssetting a, SysTerminalSetting b where b.Terminal = " & stQuotedStr(sTerminal))
        ' When no terminal row matches sTerminal, the merchant, terminal, secure code and URL
        ' fields keep their earlier values.
        If dt.Rows.Count > 0 Then
            ' DataRow lookup by name ignores case when there is no exact match. InCardMechantID
            ' therefore finds InCardMechantId, and InCardMacAddress finds IncardMacAddress.
            FMerchantID = dt.Rows(0)("InCardMechantID").ToString
            FTerminalID = dt.Rows(0)("InCardTerminalId").ToString
            ' The secure code is decrypted inside the query by dbo.fn_DesEncriptar, so this field
            ' holds the plain value that is sent as secureCode.
            FSecureCode = dt.Rows(0)("InCardSecureCode").ToString
            FInCardServer = dt.Rows(0)("InCardServer").ToString
            FInCardServerTLS = dt.Rows(0)("InCardServerTLS").ToString
            FInCardMacAddress = dt.Rows(0)("InCardMacAddress").ToString

            '20200809
            If iIncardMode = 0 Then
                ' InCardServer "1" picks one of three URL pairs by InCardMode: 0 uses the main
                ' URLs (type 1), 1 uses the test URLs (type 2), and 2 uses the main registration
                ' URL with the other transaction URL (type 3). Any other InCardMode leaves the
                ' URLs and the type unchanged.
                If dt.Rows(0)("InCardServer").ToString = "1" Then
                    ' The modes are compared as text, so a stored "00" or " 0" matches none of
                    ' them and leaves the URLs and the type unchanged.
                    If dt.Rows(0)("InCardMode").ToString = "0" Then '20200730 Production
                        FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrl").ToString
                        FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrl").ToString
                        iInCardType = 1
                    ElseIf dt.Rows(0)("InCardMode").ToString = "1" Then '20200730 UAT
                        FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrlTest").ToString
                        FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrlTest").ToString
                        iInCardType = 2
                    ElseIf dt.Rows(0)("InCardMode").ToString = "2" Then '20200730 Others Production
                        FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrl").ToString
                        FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrlOther").ToString
                        iInCardType = 3
                    End If
                Else
                    ' When InCardServer is not "1", both URLs point at the same API endpoint and
                    ' iInCardType keeps whatever value it already had.
                    FIncardRegistrationUrl = dt.Rows(0)("InCardAPIEndPointUrl").ToString
                    FInCardTransactionUrl = dt.Rows(0)("InCardAPIEndPointUrl").ToString
                End If
            Else
                ' A non-zero argument overrides the database mode and uses the same URL pairs as
                ' above: 1 for main, 2 for test, 3 for other. Any other value leaves the URLs and
                ' the type as they were.
                If iIncardMode = 1 Then
                    FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrl").ToString
                    FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrl").ToString
                    iInCardType = 1
                ElseIf iIncardMode = 2 Then
                    FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrlTest").ToString
                    FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrlTest").ToString
                    iInCardType = 2
                ElseIf iIncardMode = 3 Then
                    FIncardRegistrationUrl = dt.Rows(0)("IncardRegistrationUrl").ToString
                    FInCardTransactionUrl = dt.Rows(0)("InCardTransactionUrlOther").ToString
                    iInCardType = 3
                End If
            End If

        End If

        ' A failed query here lands on the same defaults as an empty table, so the constructor
        ' never throws from this block.
        Try
            '20200725
            dt = OpenSql("Select IsDisableInCardPoint, IsDisableInCardPrepaid,IsPointExcludeVoucher,IsEnableSendBarcodeForSalesUpload ,IsEnableNewMemberChangeDefaultPassword from AcINCardCompanySystemSetting") '20210901 Point Exclude Voucher
            ' This second query reads company-wide switches and does not depend on the terminal
            ' row, so it runs even when no terminal matched.
            If dt.Rows.Count > 0 Then
                FInCardDisablePoint = dt.Rows(0)("IsDisableInCardPoint").ToString
                FInCardDisablePrePaid = dt.Rows(0)("IsDisableInCardPrepaid").ToString
                FIncardIsPointExcludeVoucher = dt.Rows(0)("IsPointExcludeVoucher").ToString '20210901 Point Exclude Voucher
                FIncardIsEnableSendBarcodeForSalesUpload = dt.Rows(0)("IsEnableSendBarcodeForSalesUpload").ToString
                FIsEnableNewMemberChangeDefaultPassword = dt.Rows(0)("IsEnableNewMemberChangeDefaultPassword").ToString
            Else
                FInCardDisablePoint = "N"
                FInCardDisablePrePaid = "N"
                FIncardIsPointExcludeVoucher = "N" '20210901 Point Exclude Voucher
                FIncardIsEnableSendBarcodeForSalesUpload = "N"
                FIsEnableNewMemberChangeDefaultPassword = "Y"
            End If

        Catch
            ' These defaults are the same as the empty-table defaults above, including "Y" for the
            ' default-password switch.
            FInCardDisablePoint = "N"
            FInCardDisablePrePaid = "N"
            FIncardIsPointExcludeVoucher = "N" '20210901 Point Exclude Voucher
            FIncardIsEnableSendBarcodeForSalesUpload = "N"
            FIsEnableNewMemberChangeDefaultPassword = "Y"
        End Try
    End Sub


    ''' <summary>
    ''' Inserts or updates the local member record from server data through pfInCardInsertAcCard.
    ''' </summary>
    Public Sub InCardInsertMemberRecord(ByVal sCode As String, ByVal sName As String, ByVal sICNo As String, ByVal dExpiryDate As DateTime, ByVal sCardPackageId As String, ByVal sMemberLv1 As String, ByVal sPriceLv1 As String, ByVal sCardType As String, ByVal sStampEn As String, ByVal sAddr1 As String,
                                      ByVal sAddr2 As String, ByVal sPosKod As String, ByVal sCity As String, ByVal sState As String, ByVal dRegDate As String, ByVal sMobileNo As String, ByVal sHomeNo As String, ByVal sMAPEn As String, ByVal sLastName As String, ByVal sSalutation As String)
        ' Any failure while building or running the call goes to the Catch below.
        Try
            Dim vResult As String = String.Empty

            ' Each placeholder in the SQL text carries a suffix after #. Each SetParameter call
            ' names the same parameter without that suffix, and each placeholder gets exactly one
            ' call on every path.
            Dim CmdExecPfIncard As SmartPOSCommand = New SmartPOSCommand(String.Empty)
            CmdExecPfIncard.SQL = "Exec pfInCardInsertAcCard @Code#s, @Name#s, @ICNo#s,@ExpiryDate#t,@RegDate#t,@CardPackageId#s,@MemberLv1#s,@PriceLv1#s,@CardType#s,@StampEn#s,@Addr1#s,@Addr2#s,@PosKod#s,@City#s,@State#s,@MobileNo#s,@HomeTelNo#s,@MAPEn#s,@LastName#s,@Salutation#s"
            CmdExecPfIncard.SetParameter("Code", sCode, True)
            CmdExecPfIncard.SetParameter("Name", sName, True)
            CmdExecPfIncard.SetParameter("ICNo", sICNo, True)

            ' dRegDate is a String despite its prefix. Nothing means no registration date was
            ' supplied, and today's date is used.
            If dRegDate Is Nothing Then
                CmdExecPfIncard.SetParameter("RegDate", Now.Date)
            Else
                ' Date.TryParse is used here only as a validity check. When the text parses, the
                ' original text is passed on, not a parsed date; when it does not, today's date is
                ' used.
                If Date.TryParse(dRegDate, Now.Date) Then
                    CmdExecPfIncard.SetParameter("RegDate", dRegDate, True)
                Else
                    CmdExecPfIncard.SetParameter("RegDate", Now.Date)
                End If
            End If

            ' Passed as the DateTime received, with no check. A DateTime cannot be Nothing, so an
            ' unset value arrives as 0001-01-01.
            CmdExecPfIncard.SetParameter("ExpiryDate", dExpiryDate)
            CmdExecPfIncard.SetParameter("CardPackageId", sCardPackageId, True)
            CmdExecPfIncard.SetParameter("MemberLv1", sMemberLv1, True)
            CmdExecPfIncard.SetParameter("PriceLv1", sPriceLv1, True)
            CmdExecPfIncard.SetParameter("CardType", sCardType, True)
            CmdExecPfIncard.SetParameter("StampEn", sStampEn, True)
            ' A Nothing in any of these optional fields is sent as an empty string, except MAPEn,
            ' which defaults to "0".
            If sAddr1 Is Nothing Then CmdExecPfIncard.SetParameter("Addr1", String.Empty, True) Else CmdExecPfIncard.SetParameter("Addr1", sAddr1, True)
            If sAddr2 Is Nothing Then CmdExecPfIncard.SetParameter("Addr2", String.Empty, True) Else CmdExecPfIncard.SetParameter("Addr2", sAddr2, True)
            If sPosKod Is Nothing Then CmdExecPfIncard.SetParameter("PosKod", String.Empty, True) Else CmdExecPfIncard.SetParameter("PosKod", sPosKod, True)
            If sCity Is Nothing Then CmdExecPfIncard.SetParameter("City", String.Empty, True) Else CmdExecPfIncard.SetParameter("City", sCity, True)
            If sState Is Nothing Then CmdExecPfIncard.SetParameter("State", String.Empty, True) Else CmdExecPfIncard.SetParameter("State", sState, True)
            If sMobileNo Is Nothing Then CmdExecPfIncard.SetParameter("MobileNo", String.Empty, True) Else CmdExecPfIncard.SetParameter("MobileNo", sMobileNo, True)
            If sHomeNo Is Nothing Then CmdExecPfIncard.SetParameter("HomeTelNo", String.Empty, True) Else CmdExecPfIncard.SetParameter("HomeTelNo", sHomeNo, True)
            ' MAPEn is the only optional value whose default is not empty.
            If sMAPEn Is Nothing Then CmdExecPfIncard.SetParameter("MAPEn", "0", True) Else CmdExecPfIncard.SetParameter("MAPEn", sMAPEn, True)
            If sLastName Is Nothing Then CmdExecPfIncard.SetParameter("LastName", String.Empty, True) Else CmdExecPfIncard.SetParameter("LastName", sLastName, True)
            If sSalutation Is Nothing Then CmdExecPfIncard.SetParameter("Salutation", String.Empty, True) Else CmdExecPfIncard.SetParameter("Salutation", sSalutation, True)


            ' Runs once, after all twenty parameters have been set.
            CmdExecPfIncard.ExecuteNonQueryCommand(vResult)


        Catch ex As Exception
            ' A failure is only shown to the user and not rethrown, so callers cannot tell whether
            ' the member record was written.
            MsgBox(ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Returns True when at least one sale or renewal still needs uploading to the card server.
    ''' </summary>
    Public Function CheckIsInCardPendingRecord() As Boolean
        Dim dtIncardPendingRecord As DataTable

        ' A pending record is either a completed, non-zero sale with a card number that has no
        ' approval number and is not marked as a failed upload, or a renewal without an approval
        ' number. A completed sale is skipped when its invoice is a renewal or when it contains
        ' any prepaid stock item.
        dtIncardPendingRecord = OpenSql("Select Top 1 InCardNo from ACCSM ,AcCard Where Status = 'C' and Amount <> 0 and InCardNo <> '' and not Exists (Select Invoiceno from AcIncardRenew Where Invoiceno = accsm.DOcumentno) and IsNull(InCardSaleApprovalNo,'')='' and ISNULL(InCardIsUploadFailed,'')<>'Y' and AcCSM.CardId = AcCard.Code and not exists (select DocumentNo from accsd where  documentno = accsm.documentno  and exists (select AcStockID from AcINCardPrepaidStockAs where AcStockID = accsd.Stockid and AcStockUOMID = UOM))  Union Select Top 1 CardNo as InCardNo from AcInCardRenew where IsNull(ApprovalNo,'') =''")

        ' The Union of two Top 1 selects gives at most two rows, one from each source, and Union
        ' drops a duplicate card number. One row is enough to return True.
        If dtIncardPendingRecord.Rows.Count > 0 Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Verifies a voucher against the card, or against NonCardNo when there is none. The voucher
    ''' number and invoice are URL-encoded, and no pin is sent.
    ''' </summary>
    Public Sub BuildCommandVerifyVoucher(ByVal NewSmartInCard As SmartIncard, ByVal VoucherNumber As String, ByVal sInvoiceNo As String, ByVal dAmount As Decimal)
        Dim sb As New Text.StringBuilder
        Dim vCardNo As String = String.Empty
        ' A voucher can be verified without a member card. NonCardNo fills the cardNo field in
        ' that case.
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.VerifyVoucher)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", Me.PosType))
        sb.Append(String.Format("&PosCode={0}", Me.PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&voucherNo={0}", System.Web.HttpUtility.UrlEncode(VoucherNumber)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Looks up vouchers by batch. CouponBatchID is sent encoded as Search, with the wanted
    ''' Quantity. No card number or invoice is sent.
    ''' </summary>
    Public Sub BuildCommandFindNewVoucher(ByVal NewSmartInCard As SmartIncard, ByVal CouponBatchID As String, ByVal Quantity As Integer)
        Dim sb As New Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.FindNewMultiVoucher)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", Me.PosType))
        sb.Append(String.Format("&PosCode={0}", Me.PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&Search={0}", System.Web.HttpUtility.UrlEncode(CouponBatchID)))
        sb.Append(String.Format("&Quantity={0}", Quantity))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' Here Search carries CouponBatchID unencoded, while BookingID and the invoice are encoded.
    ''' The card number comes from NewSmartInCard with no NonCardNo fallback.
    ''' </summary>
    Public Sub BuildCommandAwardVoucher(ByVal NewSmartInCard As SmartIncard, ByVal CouponBatchID As String, ByVal CouponBookingID As String, ByVal Quantity As Integer, ByVal dAmount As Decimal, ByVal sInvoiceNo As String)
        Dim sb As New Text.StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.AwardMultiVoucher)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", Me.PosType))
        sb.Append(String.Format("&PosCode={0}", Me.PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", NewSmartInCard.CardNo))
        sb.Append(String.Format("&Search={0}", CouponBatchID))
        sb.Append(String.Format("&BookingID={0}", System.Web.HttpUtility.UrlEncode(CouponBookingID)))
        sb.Append(String.Format("&Quantity={0}", Quantity))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        Me.IncardCommandText = sb.ToString
    End Sub

    ''' <summary>
    ''' The pin follows the card choice below. With a member card, sIncardPin is sent as given,
    ''' without encoding.
    ''' </summary>
    Public Sub BuildCommandRedeemVoucher(ByVal NewSmartInCard As SmartIncard, ByVal VoucherNumber As String, ByVal sInvoiceNo As String, ByVal dAmount As Decimal, ByVal sIncardPin As String)
        Dim sb As New Text.StringBuilder
        Dim vCardNo As String = String.Empty
        Dim vCardPin As String = String.Empty
        ' With no card number, both the NonCardNo number and a fixed pin are sent in place of the
        ' member's.
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
            ' This pin is only ever paired with NonCardNo. A member card always sends the caller's
            ' pin instead.
            vCardPin = "123456"
        Else
            vCardNo = NewSmartInCard.CardNo
            vCardPin = sIncardPin
        End If
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.RedeemVoucher)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", Me.PosType))
        sb.Append(String.Format("&PosCode={0}", Me.PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&amount={0}", dAmount.ToString))
        sb.Append(String.Format("&voucherNo={0}", System.Web.HttpUtility.UrlEncode(VoucherNumber)))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&cardPin={0}", vCardPin))
        Me.IncardCommandText = sb.ToString
    End Sub


    ''' <summary>
    ''' Refund request built like BuildCommandSales, but with the Refunds command and the refund
    ''' flags from frmMain. No cardType is sent.
    ''' </summary>
    Public Sub BuildCommandRefunds(ByVal NewSmartInCard As SmartIncard,
                                 ByVal sInvoiceNo As String,
                                 ByVal dAmount As Double,
                                 ByVal iRetry As Integer,
                                 ByVal dPointCollect As Decimal,
                                 ByVal sProductList As String,
                                 ByVal sXMultiplier As String
                                 )
        Dim vCardNo As String = String.Empty
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Refunds)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        ' For a prepaid top-up refund or a renewal refund, the absolute point figure is sent as
        ' the amount instead of the refund total.
        If frmMain.isInCardPrepaidTopupRefund Or frmMain.bIsSmartInCardRenewRefund Then
            sb.Append(String.Format("&amount={0}", Math.Abs(dPointCollect).ToString))
        Else
            sb.Append(String.Format("&amount={0}", Math.Abs(dAmount).ToString))
        End If

        ' ppoints is again added only for an exact "Y", and made positive, so -12 points are sent
        ' as 12.
        If Me.FIsUsePOSPointCalc = "Y" Then sb.Append(String.Format("&ppoints={0}", Math.Abs(dPointCollect).ToString))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&xmultiplier={0}", sXMultiplier))
        sb.Append(String.Format("&xml1json0={0}", 0))
        sb.Append(String.Format("&retry={0}", iRetry))
        Me.IncardCommandText = sb.ToString
    End Sub

    Public Sub BuildCommandRefunds_With_TrxDateTime(ByVal NewSmartInCard As SmartIncard,
                                 ByVal sInvoiceNo As String,
                                 ByVal dAmount As Double,
                                 ByVal iRetry As Integer,
                                 ByVal dPointCollect As Decimal,
                                 ByVal paramDocumentTime As DateTime,
                                 ByVal sProductList As String,
                                 ByVal sXMultiplier As String
                                 )
        Dim vCardNo As String = String.Empty
        If NewSmartInCard.CardNo = String.Empty Then
            vCardNo = NonCardNo
        Else
            vCardNo = NewSmartInCard.CardNo
        End If
        Dim sb As New StringBuilder
        sb.Append(String.Format("command={0}", GetIncardCommandName(IncardCommandName.Refunds)))
        sb.Append(String.Format("&merchantID={0}", Me.MerchantID))
        sb.Append(String.Format("&terminalID={0}", Me.TerminalID))
        sb.Append(String.Format("&PosType={0}", PosType))
        sb.Append(String.Format("&PosCode={0}", PosCode))
        sb.Append(String.Format("&secureCode={0}", Me.SecureCode))
        sb.Append(String.Format("&MACID={0}", Me.MacAddress))
        sb.Append(String.Format("&sesCode={0}", NewSmartInCard.SesCode))
        sb.Append(String.Format("&invoiceNo={0}", System.Web.HttpUtility.UrlEncode(sInvoiceNo)))
        sb.Append(String.Format("&cardNo={0}", vCardNo))
        sb.Append(String.Format("&staffID={0}", System.Web.HttpUtility.UrlEncode(frmLogin.sCashier)))
        ' This variant always sends the absolute refund amount, with no prepaid or renewal switch.
        sb.Append(String.Format("&amount={0}", Math.Abs(dAmount).ToString))

        If Me.FIsUsePOSPointCalc = "Y" Then sb.Append(String.Format("&ppoints={0}", Math.Abs(dPointCollect).ToString))
        sb.Append(String.Format("&product={0}", sProductList))
        sb.Append(String.Format("&xmultiplier={0}", sXMultiplier))
        sb.Append(String.Format("&xml1json0={0}", 0))
        ' Uses the same invariant-culture pattern as the sale variant. In this request retry
        ' follows the timestamp.
        sb.Append(String.Format("&trxDateTime={0}", paramDocumentTime.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture))) '20220210
        sb.Append(String.Format("&retry={0}", iRetry))
        Me.IncardCommandText = sb.ToString
    End Sub

    '30/07/2020 new method for construct BarcodeList
    Public Function GetIncardBarcodeList(ByVal dtDetail As DataTable) As String
        ' Builds a bracketed text list of barcode, quantity and total for each kept detail row,
        ' without JSON quoting.
        Dim BarCodeList As String = ""

        For Each drDetail As DataRow In dtDetail.Rows
            ' Deleted rows must be skipped before any Item access, because reading a deleted
            ' DataRow throws. Rows without a RecNo or a Barcode are left out.
            If drDetail.RowState <> DataRowState.Deleted Then
                ' Visual Basic's And evaluates both sides, so RecNo and Barcode are read on every
                ' row. A table missing either column throws ArgumentException.
                If drDetail.Item("RecNo").ToString <> "" And drDetail.Item("Barcode").ToString <> "" And drDetail.RowState <> DataRowState.Deleted Then
                    '30/07/2020 temp for product uploading idea
                    If BarCodeList <> "" Then BarCodeList = BarCodeList & "," & "[" & drDetail.Item("Barcode") & "," & drDetail.Item("UomQty") & "," & drDetail.Item("ItemTotal") & "]" Else BarCodeList = "[" & drDetail.Item("Barcode") & "," & drDetail.Item("UomQty") & "," & drDetail.Item("ItemTotal") & "]"

                End If
            End If
        Next

        ' The output is a bracketed list of bracketed triples, such as
        ' [[123,2,10.00],[456,1,5.50]]. An empty table gives "[]". The values are not quoted or
        ' encoded.
        BarCodeList = "[" & BarCodeList & "]"

        Return BarCodeList
    End Function

    ''' <summary>
    ''' Builds the JSON product array sent in the product field of sales and refunds.
    ''' </summary>
    Public Function BuildProductList(ByVal dtDetail As DataTable) As String
        ' Collects one serialised SalesProductList for each kept row and joins them into a JSON
        ' array.
        Dim vProductList As String = ""

        For Each drDetail As DataRow In dtDetail.Rows
            If drDetail.RowState <> DataRowState.Deleted Then
                ' Uses the same row filter as GetIncardBarcodeList: the row is not deleted, and
                ' RecNo and Barcode are both non-empty.
                If drDetail.Item("RecNo").ToString <> "" And drDetail.Item("Barcode").ToString <> "" And drDetail.RowState <> DataRowState.Deleted Then
                    ' Each field is URL-encoded first and then serialised to JSON, so the JSON
                    ' holds encoded text. Double quotes are also removed from Notes before
                    ' encoding.
                    Dim SalesProductList As New SmartIncardManager.SalesProductList
                    Dim sProductItem As String

                    With SalesProductList
                        .sk = System.Web.HttpUtility.UrlEncode(drDetail.Item("StockID")) '20210316
                        .uom = System.Web.HttpUtility.UrlEncode(drDetail.Item("Uom")) '20200814
                        .pdesc = System.Web.HttpUtility.UrlEncode(drDetail.Item("Notes").ToString.Replace("""", "")) '20200814
                        .p = drDetail.Item("Price")
                        ' Quantity and both point counts are made positive so refund lines match
                        ' sale lines, but price and discount keep their sign.
                        .q = Math.Abs(drDetail.Item("UomQty"))
                        .pt = Math.Abs(drDetail.Item("ItemBasePoint"))
                        .bp = Math.Abs(drDetail.Item("ItemBonusPoint")) '20200802
                        .vc = "[]"
                        .dc = drDetail.Item("Discount")
                        .rm = ""
                    End With
                    ' Json.NET writes the properties in the order SalesProductList declares them.
                    sProductItem = Newtonsoft.Json.JsonConvert.SerializeObject(SalesProductList)
                    ' vc is set to the text "[]", which serialises as "vc":"[]". This replace
                    ' turns it into a real empty array, "vc":[]. Any other field whose value is
                    ' exactly "[]" would be changed the same way.
                    sProductItem = Replace(sProductItem, """[]""", "[]")
                    ' Items are joined with commas, so two rows give [{...},{...}] after the
                    ' wrapping below.
                    If vProductList <> "" Then vProductList = vProductList & "," & sProductItem Else vProductList = sProductItem
                End If
            End If
        Next

        ' An empty or fully filtered table gives "[]".
        vProductList = "[" & vProductList & "]"

        Return vProductList
    End Function

    ''' <summary>
    ''' Uses the same filter, joining and wrapping as BuildProductList, with a smaller item per row.
    ''' </summary>
    Public Function BuildCreditTopUpProductList(ByVal dtDetail As DataTable) As String '20211002
        Dim vProductList As String = ""

        For Each drDetail As DataRow In dtDetail.Rows
            If drDetail.RowState <> DataRowState.Deleted Then
                If drDetail.Item("RecNo").ToString <> "" And drDetail.Item("Barcode").ToString <> "" And drDetail.RowState <> DataRowState.Deleted Then
                    ' Only stock ID, price, absolute quantity and an empty remark are sent for
                    ' credit top-ups.
                    Dim CreditTopUpProductList As New SmartIncardManager.CreditTopUpProductList
                    Dim sProductItem As String

                    With CreditTopUpProductList
                        .sk = System.Web.HttpUtility.UrlEncode(drDetail.Item("StockID")) '20210316
                        .p = drDetail.Item("Price")
                        .q = Math.Abs(drDetail.Item("UomQty"))
                        .rm = ""
                    End With
                    sProductItem = Newtonsoft.Json.JsonConvert.SerializeObject(CreditTopUpProductList)
                    sProductItem = Replace(sProductItem, """[]""", "[]")
                    If vProductList <> "" Then vProductList = vProductList & "," & sProductItem Else vProductList = sProductItem
                End If
            End If
        Next

        vProductList = "[" & vProductList & "]"

        Return vProductList
    End Function

    ''' <summary>
    ''' Packs the three multipliers into one JSON object for the xmultiplier field.
    ''' </summary>
    Public Function BuildXMultiplier(ByVal sMXP As String, ByVal sOXP As String, ByVal sBXP As String) As String
        ' Wraps the three values in one SalesXMultiplier object. The arguments are assigned as
        ' passed, with no parsing here.
        Dim vXMultiplier As String = ""
        Dim SalesXMultiplierList As New SmartIncardManager.SalesXMultiplier
        Dim iXMultiplier As String
        With SalesXMultiplierList
            .MXP = sMXP
            .OXP = sOXP
            .BXP = sBXP
        End With
        ' The result is a single JSON object, not an array, unlike the product lists.
        iXMultiplier = Newtonsoft.Json.JsonConvert.SerializeObject(SalesXMultiplierList)

        vXMultiplier = iXMultiplier

        Return vXMultiplier
    End Function

    ''' <summary>
    ''' Returns points earned for a sale, or a negative figure for a refund, when PointMethod is 2
    ''' or 3.
    ''' </summary>
    Public Function CalcTotalPointEarned(ByVal PointMethod As Integer, ByVal AcCSMRow As DataRow, ByVal AcCSDList As DataTable, ByVal TotalItemBasePoint As Decimal, ByVal TotalItemBonusPoint As Decimal, ByVal IsRefund As Boolean) As Decimal
        ' Rows(0) assumes the card code exists in Accard. A non-member gets AllowPoint set to "N"
        ' on the passed row as a side effect, and 0 is returned.
        If OpenSql("Select IsNull(IsMember,'N') as IsMember From Accard where code = " & stQuotedStr(AcCSMRow("CardId"))).Rows(0)("IsMember") = "N" Then
            AcCSMRow("AllowPoint") = "N"
            ' Returning here skips the detail check and the point method, so AllowPoint is the
            ' only change made for a non-member.
            Return 0
        End If

        ' An empty detail table gives 0 points before the point method is even looked at.
        If AcCSDList.Rows.Count = 0 Then Return 0
        'will calculate only if there are item in AccSD and IsMember = "Y"

        Try
            ' Only methods 2 and 3 compute points at the POS. Methods 0, 1 and 4, and any other
            ' value, return 0.
            Select Case PointMethod
                Case 0
                    'case 0 point calculating disable for db merchant
                    Return 0

                Case 1
                    'case 1 point calculation calculate on loyaltyserver
                    Return 0

                ' Both methods use the same formula below, and the frmMain flags then adjust the
                ' total.
                Case 2, 3
                    Dim dNewPoint As Decimal = 0

                    ' These columns are converted to Decimal. A DBNull in any of them throws
                    ' InvalidCastException, which the outer Catch logs before 0 is returned.
                    Dim iMXP As Decimal = AcCSMRow("InCard_MXP") 'member xtra point that gain from member
                    Dim iOXP As Decimal = AcCSMRow("InCard_OXP") 'outlets xtra point that gain from outlets
                    Dim iBXP As Decimal = AcCSMRow("InCard_BXP") 'bonus xtra point gained by bonus campaign
                    ' Base points are scaled by the sum of the three multipliers, and bonus points
                    ' are added unscaled. For example, base 100, MXP 0.5, OXP 0.2, BXP 0 and bonus
                    ' 10 give 100 + 100 × 0.7 + 10 = 180.
                    dNewPoint = TotalItemBasePoint + (TotalItemBasePoint * (iMXP + iOXP + iBXP)) + TotalItemBonusPoint
                    'set total point of the transaction
                    If frmMain.bIsSmartInCardRenew And frmMain.dSmartInCardItemPrice <> 0 Then dNewPoint -= frmMain.dSmartInCardItemPrice
                    ' Worked numbers: a renewal sale with 180 points and an item price of 50 gives
                    ' 130 before rounding, and the matching renewal refund adds the 50 back.
                    If frmMain.bIsSmartInCardRenewRefund And frmMain.dSmartInCardItemPrice <> 0 Then dNewPoint += frmMain.dSmartInCardItemPrice


                    ' Prepaid top-up and renewal item prices come off the point total on a sale
                    ' and go back on for the matching refund. The sales request sends these
                    ' amounts through ppoints instead of the item points.
                    If frmMain.isInCardPrepaidTopup Then dNewPoint -= frmMain.dSmartInCardTopUpItemPrice
                    If frmMain.isInCardPrepaidTopupRefund Then dNewPoint += frmMain.dSmartInCardTopUpItemPrice
                    'set total point of the transaction with prepaid
                    Try
                        ' IsRefund, not the sign of the total, picks the rounding. A sale whose
                        ' total is negative still uses Math.Floor, so -0.5 becomes -1.
                        If Not IsRefund Then
                            ' Sales always round down, so 180.9 becomes 180.
                            dNewPoint = Math.Floor(dNewPoint) 'round down figure 1.9 became 1
                        Else
                            ' Refunds floor the magnitude and then negate it, so -180.9 becomes
                            ' -180. A plain Math.Floor would give -181 and take one point too many
                            ' back from the member.
                            dNewPoint = Math.Floor(Math.Abs(dNewPoint)) * -1
                        End If

                        Return dNewPoint

                    Catch ex As Exception
                        ' This inner Catch returns 0 without logging, unlike the outer one.
                        Return 0
                    End Try

                Case 4
                    'case 4 do not need calculate transaction total at pos, loyalty server will calcuate the total point gain/ redeem

                    Return 0

            End Select
        Catch ex As Exception
            ' An error here is logged with code 50013 and the method returns 0 points instead of
            ' throwing.
            CatchError(50013, "Error Calculate Member Point", ex.Message)
        End Try
        ' Reached for any method outside 0 to 4 and after the outer Catch.
        Return 0

    End Function

    ''' <summary>
    ''' Totals the payment amounts for one payment type.
    ''' </summary>
    Public Function GetAcCSMPaymentAmountByPayType(ByVal dtAccsmPayment As DataTable, ByVal PaymentType As String) As Decimal
        ' The running total starts at 0, so an empty table returns 0.
        Dim Amount As Decimal = 0
        For Each drAccsmPayment As DataRow In dtAccsmPayment.Rows
            ' Deleted rows are skipped first, because reading a column of a deleted DataRow
            ' throws.
            If drAccsmPayment.RowState <> DataRowState.Deleted Then
                ' Only the column value is upper-cased, so PaymentType must be passed in upper
                ' case or nothing will match. The result is 0 when no row matches.
                If drAccsmPayment.Item("PaymentType").ToString.ToUpper = PaymentType Then
                    ' The amount column is added as a Decimal, so a DBNull there throws
                    ' InvalidCastException.
                    Amount += drAccsmPayment.Item("amount")
                End If
            End If
        Next

        Return Amount
    End Function

    ''' <summary>
    ''' Copies the member's three point multipliers from a server member search into the refund row
    ''' before its points are recalculated.
    ''' </summary>
    Public Function GetMemberPointInfoByDate(ByRef drRefund As DataRow) As Boolean
        ' Starts as False. Only the two success paths below set it to True.
        Dim IsSuccess As Boolean = False
        Try

            ' Rows that do not earn points, or that use a point method other than 2 or 3, count as
            ' a success without any server lookup.
            If drRefund("AllowPoint").ToString = "Y" And (drRefund("PointMethod") = 2 Or drRefund("PointMethod") = 3) Then

                ' A new manager is created for each call. An empty reply leaves IsSuccess False.
                Dim vSmartIncardManager As New SmartIncardManager '20200622
                Dim vresult As String = ""

                ' Passes the row's card number and document date with empty IC and name filters.
                ' CDate converts the stored date value.
                vresult = vSmartIncardManager.MemberSearch(drRefund("InCardNo"), "", "", False, CDate(drRefund("DocumentDate")))

                If vresult <> "" Then
                    ' The reply is read as JSON into INCardMember. Malformed text throws, and the
                    ' Catch below swallows it.
                    Dim ResultIncard As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(vresult)
                    ' Success requires status "COMPLETE" and exactly one matching card. In every
                    ' other case the row is left untouched and False is returned.
                    If ResultIncard.Status = "COMPLETE" Then
                        If ResultIncard.TotalCard = 1 Then
                            ' Each listed member writes the row in turn, so if the list held more
                            ' than one entry the last one's values would remain.
                            For Each member As SmartIncardManager.INCardMemberList In ResultIncard.CardMember
                                '20200624 only member Acumulated today able to get Incard_OXP
                                '20211111 Add Point Calculate Method for incard 3.5
                                Dim iMXP = member.MXP 'member xtra point that gain from member
                                Dim iOXP = member.OXP 'outlets xtra point that gain from outlets
                                Dim iBXP = member.BXP 'bonus xtra point gained by bonus campaign

                                ' The multipliers are written back into the caller's row.
                                ' CalcTotalPointEarned later reads them from the InCard_MXP,
                                ' InCard_OXP and InCard_BXP columns.
                                With drRefund
                                    ' BeginEdit and EndEdit group the three writes into one edit
                                    ' of the row.
                                    .BeginEdit()
                                    .Item("InCard_MXP") = iMXP
                                    .Item("InCard_OXP") = iOXP '20211111 Add Point Calculate Method for incard 3.5
                                    .Item("InCard_BXP") = iBXP
                                    .EndEdit()
                                End With
                            Next
                            ' Set after the loop, so success needs only the status and the count
                            ' to match, even when CardMember is empty.
                            IsSuccess = True

                        End If
                    End If
                End If
            Else
                ' Rows outside the point rules count as handled, so the caller can continue.
                IsSuccess = True
            End If

        Catch ex As Exception
        End Try

        ' Any exception inside the Try is dropped, so a failed lookup looks the same as an
        ' unmatched one: False is returned.
        Return IsSuccess
    End Function

    'smartinacrd end
End Class
