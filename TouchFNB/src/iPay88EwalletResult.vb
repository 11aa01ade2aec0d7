' Holds one e-wallet payment outcome as a plain data object that satisfies the IeWalletResult
' contract from iPay88API. Each property is a direct read and write of its own private backing
' field, with no validation, conversion or cross-property logic. Code that fills the object sets
' whatever properties apply, and any property it never sets keeps its type's default value.
Imports iPay88API

Public Class iPay88EwalletResult
    Implements IeWalletResult
    ''' <summary>
    ''' The empty constructor sets nothing, so a new instance has False flags, Nothing strings,
    ''' DateTime.MinValue, a zero amount, and enums with underlying value 0.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' A new instance reports False here until something assigns the status.
    ''' </summary>
    Public Property TransactionStatus As Boolean Implements IeWalletResult.TransactionStatus
        Get
            Return _TransactionStatus
        End Get
        Set(value As Boolean)
            _TransactionStatus = value
        End Set
    End Property
    Public Property TransactionId As String Implements IeWalletResult.TransactionId
        Get
            Return _TransactionId
        End Get
        Set(value As String)
            _TransactionId = value
        End Set
    End Property
    Public Property PaymentType As String Implements IeWalletResult.PaymentType
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            _PaymentType = value
        End Set
    End Property
    Public Property PosReferenceNumber As String Implements IeWalletResult.PosReferenceNumber
        Get
            Return _PosReferenceNumber
        End Get
        Set(value As String)
            _PosReferenceNumber = value
        End Set
    End Property
    Public Property MerchantId As String Implements IeWalletResult.MerchantId
        Get
            Return _MerchantId
        End Get
        Set(value As String)
            _MerchantId = value
        End Set
    End Property
    Public Property TerminalId As String Implements IeWalletResult.TerminalId
        Get
            Return _TerminalId
        End Get
        Set(value As String)
            _TerminalId = value
        End Set
    End Property
    ''' <summary>
    ''' An instance whose date was never assigned reads DateTime.MinValue, which readers can use to
    ''' tell that no timestamp was recorded.
    ''' </summary>
    Public Property ResTransactionDateTime As DateTime Implements IeWalletResult.ResTransactionDateTime
        Get
            Return _ResTransactionDateTime
        End Get
        Set(value As DateTime)
            _ResTransactionDateTime = value
        End Set
    End Property
    Public Property TransactionAmount As Double Implements IeWalletResult.TransactionAmount
        Get
            Return _TransactionAmount
        End Get
        Set(value As Double)
            _TransactionAmount = value
        End Set
    End Property
    Public Property ErrorMessage As String Implements IeWalletResult.ErrorMessage
        Get
            Return _ErrorMessage
        End Get
        Set(value As String)
            _ErrorMessage = value
        End Set
    End Property
    Public Property ErrorDescription As String Implements IeWalletResult.ErrorDescription
        Get
            Return _ErrorDescription
        End Get
        Set(value As String)
            _ErrorDescription = value
        End Set
    End Property
    Public Property WebResponseBool As Boolean Implements IeWalletResult.WebResponseBool
        Get
            Return _WebResponseBool
        End Get
        Set(value As Boolean)
            _WebResponseBool = value
        End Set
    End Property
    Public Property PaymentTypeDescription As String Implements IeWalletResult.PaymentTypeDescription
        Get
            Return _PaymentTypeDescription
        End Get
        Set(value As String)
            _PaymentTypeDescription = value
        End Set
    End Property
    ''' <summary>
    ''' This property has no Implements clause, so it is not part of IeWalletResult and can only be
    ''' reached through a variable typed as iPay88EwalletResult.
    ''' </summary>
    Public Property PaymentResultType As iPay88API.PaymentType.PaymentTypesEnum
        Get
            Return _PaymentResultType
        End Get
        Set(value As iPay88API.PaymentType.PaymentTypesEnum)
            _PaymentResultType = value
        End Set
    End Property
    ''' <summary>
    ''' On a fresh instance this is the enum member with underlying value 0.
    ''' </summary>
    Public Property ErrorLevel As EWalletErrorLevelEnum Implements IeWalletResult.ErrorLevel
        Get
            Return _ErrorLevel
        End Get
        Set(value As EWalletErrorLevelEnum)
            _ErrorLevel = value
        End Set
    End Property

    ''' <summary>
    ''' The backing fields are declared after the properties that use them, which Visual Basic
    ''' allows; every setter accepts any value, including Nothing for the strings.
    ''' </summary>
    Private _TransactionStatus As Boolean
    Private _TransactionId As String
    Private _PaymentType As String
    Private _PosReferenceNumber As String
    Private _MerchantId As String
    Private _TerminalId As String
    Private _ResTransactionDateTime As DateTime
    Private _TransactionAmount As Double
    Private _ErrorMessage As String
    Private _ErrorDescription As String
    Private _WebResponseBool As Boolean
    Private _PaymentTypeDescription As String
    Private _PaymentResultType As iPay88API.PaymentType.PaymentTypesEnum
    Private _ErrorLevel As EWalletErrorLevelEnum
End Class
