''' <summary>
''' Carries the outcome of a Boost e-wallet payment through the IeWalletResult interface: status,
''' identifiers, amount, response time and error details. Each property reads and writes its private
''' backing field, declared just after it, and only TransactionStatus changes type on the way
''' through.
''' </summary>
Public Class BoostEwalletResult
    Implements IeWalletResult
#Region "Get/Set variables"

    ''' <summary>
    ''' The Boolean is stored in a String field. The setter converts it to its text form ("True" or
    ''' "False") and the getter turns that back with CBool, so a value set and read again comes back
    ''' the same.
    ''' </summary>
    Public Property TransactionStatus As Boolean Implements IeWalletResult.TransactionStatus
        Get
            Return CBool(_TransactionStatus)
        End Get
        Set(value As Boolean)
            _TransactionStatus = value
        End Set
    End Property
    ''' <summary>
    ''' String rather than Boolean, which is why the property converts in both directions.
    ''' </summary>
    Private _TransactionStatus As String

    Public Property TransactionId As String Implements IeWalletResult.TransactionId
        Get
            Return _TransactionId
        End Get
        Set(value As String)
            _TransactionId = value
        End Set
    End Property
    Private _TransactionId As String

    Public Property PaymentType As String Implements IeWalletResult.PaymentType
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            _PaymentType = value
        End Set
    End Property
    Private _PaymentType As String

    Public Property PosReferenceNumber As String Implements IeWalletResult.PosReferenceNumber
        Get
            Return _PosReferenceNumber
        End Get
        Set(value As String)
            _PosReferenceNumber = value
        End Set
    End Property
    Private _PosReferenceNumber As String

    Public Property MerchantId As String Implements IeWalletResult.MerchantId
        Get
            Return _MerchantId
        End Get
        Set(value As String)
            _MerchantId = value
        End Set
    End Property
    Private _MerchantId As String

    Public Property TerminalId As String Implements IeWalletResult.TerminalId
        Get
            Return _TerminalId
        End Get
        Set(value As String)
            _TerminalId = value
        End Set
    End Property
    Private _TerminalId As String

    Public Property ResTransactionDateTime As Date Implements IeWalletResult.ResTransactionDateTime
        Get
            Return _ResTransactionDateTime
        End Get
        Set(value As Date)
            _ResTransactionDateTime = value
        End Set
    End Property
    ''' <summary>
    ''' Left unset, this is Date.MinValue, which callers then see as the response time.
    ''' </summary>
    Private _ResTransactionDateTime As Date

    Public Property TransactionAmount As Double Implements IeWalletResult.TransactionAmount
        Get
            Return _TransactionAmount
        End Get
        Set(value As Double)
            _TransactionAmount = value
        End Set
    End Property
    ''' <summary>
    ''' Stays 0 until a result sets it.
    ''' </summary>
    Private _TransactionAmount As Double

    Public Property ErrorMessage As String Implements IeWalletResult.ErrorMessage
        Get
            Return _ErrorMessage
        End Get
        Set(value As String)
            _ErrorMessage = value
        End Set
    End Property
    ''' <summary>
    ''' Kept apart from ErrorDescription, so setting one leaves the other Nothing.
    ''' </summary>
    Private _ErrorMessage As String

    Public Property ErrorDescription As String Implements IeWalletResult.ErrorDescription
        Get
            Return _ErrorDescription
        End Get
        Set(value As String)
            _ErrorDescription = value
        End Set
    End Property
    Private _ErrorDescription As String

    Public Property WebResponseBool As Boolean Implements IeWalletResult.WebResponseBool
        Get
            Return _WebResponseBool
        End Get
        Set(value As Boolean)
            _WebResponseBool = value
        End Set
    End Property
    ''' <summary>
    ''' False unless set, independent of TransactionStatus.
    ''' </summary>
    Private _WebResponseBool As Boolean

    Public Property PaymentTypeDescription As String Implements IeWalletResult.PaymentTypeDescription
        Get
            Return _PaymentTypeDescription
        End Get
        Set(value As String)
            _PaymentTypeDescription = value
        End Set
    End Property
    Private _PaymentTypeDescription As String

    Public Property ErrorLevel As EWalletErrorLevelEnum Implements IeWalletResult.ErrorLevel
        Get
            Return _ErrorLevel
        End Get
        Set(value As EWalletErrorLevelEnum)
            _ErrorLevel = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the enum's zero value until assigned.
    ''' </summary>
    Private _ErrorLevel As EWalletErrorLevelEnum

#End Region

End Class
