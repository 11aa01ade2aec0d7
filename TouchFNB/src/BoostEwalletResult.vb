''' <summary>
''' Boost's implementation of IeWalletResult is a property bag: each interface property reads and
''' writes its own private backing field with no checks. The one exception is TransactionStatus,
''' which is exposed as a Boolean but stored as a String and converted on every access. Callers fill
''' the properties after a payment call and read them back through the interface. Fields that are
''' never set keep the defaults of their .NET types.
''' </summary>
Public Class BoostEwalletResult
    Implements IeWalletResult

    ''' <summary>
    ''' Both conversions run on every access, so the Boolean value makes a round trip through the
    ''' text held in _TransactionStatus.
    ''' </summary>
    Public Property TransactionStatus As Boolean Implements IeWalletResult.TransactionStatus
        Get
            Return CBool(_TransactionStatus)
        End Get
        Set(ByVal Value As Boolean)
            ' CStr of a Boolean gives "True" or "False", which CBool in the getter parses back to
            ' the same value.
            _TransactionStatus = CStr(Value)
        End Set
    End Property

    Public Property TransactionId As String Implements IeWalletResult.TransactionId
        Get
            Return _TransactionId
        End Get
        Set(ByVal Value As String)
            _TransactionId = Value
        End Set
    End Property

    Public Property PaymentType As String Implements IeWalletResult.PaymentType
        Get
            Return _PaymentType
        End Get
        Set(ByVal Value As String)
            _PaymentType = Value
        End Set
    End Property

    Public Property PosReferenceNumber As String Implements IeWalletResult.PosReferenceNumber
        Get
            Return _PosReferenceNumber
        End Get
        Set(ByVal Value As String)
            _PosReferenceNumber = Value
        End Set
    End Property

    Public Property MerchantId As String Implements IeWalletResult.MerchantId
        Get
            Return _MerchantId
        End Get
        Set(ByVal Value As String)
            _MerchantId = Value
        End Set
    End Property
    Public Property TerminalId As String Implements IeWalletResult.TerminalId
        Get
            Return _TerminalId
        End Get
        Set(ByVal Value As String)
            _TerminalId = Value
        End Set
    End Property

    ''' <summary>
    ''' If never assigned, this keeps Date's default value, midnight on 1 January of year 1.
    ''' </summary>
    Public Property ResTransactionDateTime As Date Implements IeWalletResult.ResTransactionDateTime
        Get
            Return _ResTransactionDateTime
        End Get
        Set(ByVal Value As Date)
            _ResTransactionDateTime = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a Double like the amount passed into DoPayment, so it can carry binary rounding in
    ''' fractional values.
    ''' </summary>
    Public Property TransactionAmount As Double Implements IeWalletResult.TransactionAmount
        Get
            Return _TransactionAmount
        End Get
        Set(ByVal Value As Double)
            _TransactionAmount = Value
        End Set
    End Property

    Public Property ErrorMessage As String Implements IeWalletResult.ErrorMessage
        Get
            Return _ErrorMessage
        End Get
        Set(ByVal Value As String)
            _ErrorMessage = Value
        End Set
    End Property

    Public Property ErrorDescription As String Implements IeWalletResult.ErrorDescription
        Get
            Return _ErrorDescription
        End Get
        Set(ByVal Value As String)
            _ErrorDescription = Value
        End Set
    End Property


    ''' <summary>
    ''' An unset instance reports False here.
    ''' </summary>
    Public Property WebResponseBool As Boolean Implements IeWalletResult.WebResponseBool
        Get
            Return _WebResponseBool
        End Get
        Set(ByVal Value As Boolean)
            _WebResponseBool = Value
        End Set
    End Property

    Public Property PaymentTypeDescription As String Implements IeWalletResult.PaymentTypeDescription
        Get
            Return _PaymentTypeDescription
        End Get
        Set(ByVal Value As String)
            _PaymentTypeDescription = Value
        End Set
    End Property

    ''' <summary>
    ''' Until assigned, this holds the enum member whose underlying value is zero.
    ''' </summary>
    Public Property ErrorLevel As EWalletErrorLevelEnum Implements IeWalletResult.ErrorLevel
        Get
            Return _ErrorLevel
        End Get
        Set(ByVal Value As EWalletErrorLevelEnum)
            _ErrorLevel = Value
        End Set
    End Property


    ''' <summary>
    ''' This field is a String, not a Boolean, and it is written only by the TransactionStatus
    ''' setter.
    ''' </summary>
    Private _TransactionStatus As String
    Private _TransactionId As String
    Private _PaymentType As String
    Private _PosReferenceNumber As String
    Private _MerchantId As String
    Private _TerminalId As String
    Private _ResTransactionDateTime As Date
    Private _TransactionAmount As Double
    Private _ErrorMessage As String
    Private _ErrorDescription As String
    Private _WebResponseBool As Boolean
    Private _PaymentTypeDescription As String
    Private _ErrorLevel As EWalletErrorLevelEnum
End Class
