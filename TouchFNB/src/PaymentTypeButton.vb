' A DevExpress button that carries the settings of one payment type, so the screen showing it can
' read the code, value, entry rules, shortcut and image back from the pressed button. Each
' property passes straight through to its F-prefixed backing field, with no checks or side
' effects.
Partial Public Class PaymentTypeButton
    Inherits DevExpress.XtraEditors.SimpleButton

    Private FPaymentType As String
    Private FPaymentCode As String
    Private FPaymentValue As Decimal
    ''' <summary>
    ''' The IsForce..., IsAllowExceedValue and IsEnableDeposit flags are strings, not Booleans, and
    ''' are stored exactly as given, so interpreting their text is left to whatever reads them.
    ''' </summary>
    Private FIsForceBankName As String
    Private FIsForceCardNo As String
    Private FIsForceApprovalCode As String
    Private FIsForceCheckUniqueCardNo As String
    Private FShortCutKey As String
    Private FDisplayImage As Byte()
    Private FDisplayText As String
    Private FIsAllowExceedValue As String
    Private FIsEnableDeposit As String

    Public Property PaymentType() As String
        Get
            ' Getters return by assigning to the property name, the VB function-result style; this
            ' is equivalent to Return FPaymentType.
            PaymentType = FPaymentType
        End Get
        Set(value As String)
            FPaymentType = value
        End Set
    End Property

    Public Property PaymentCode() As String
        Get
            PaymentCode = FPaymentCode
        End Get
        Set(value As String)
            FPaymentCode = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal, so a button whose value was never set reports 0 rather than Nothing.
    ''' </summary>
    Public Property PaymentValue() As Decimal
        Get
            PaymentValue = FPaymentValue
        End Get
        Set(value As Decimal)
            FPaymentValue = value
        End Set
    End Property

    Public Property IsForceBankName() As String
        Get
            IsForceBankName = FIsForceBankName
        End Get
        Set(value As String)
            FIsForceBankName = value
        End Set
    End Property

    Public Property IsForceCardNo() As String
        Get
            IsForceCardNo = FIsForceCardNo
        End Get
        Set(value As String)
            FIsForceCardNo = value
        End Set
    End Property


    Public Property IsForceApprovalCode() As String
        Get
            IsForceApprovalCode = FIsForceApprovalCode
        End Get
        Set(value As String)
            FIsForceApprovalCode = value
        End Set
    End Property

    Public Property IsForceCheckUniqueCardNo() As String
        Get
            IsForceCheckUniqueCardNo = FIsForceCheckUniqueCardNo
        End Get
        Set(value As String)
            FIsForceCheckUniqueCardNo = value
        End Set
    End Property

    Public Property ShortCutKey() As String
        Get
            ShortCutKey = FShortCutKey
        End Get
        Set(value As String)
            FShortCutKey = value
        End Set
    End Property

    ''' <summary>
    ''' The setter keeps the array reference itself, so later changes to the caller's array show
    ''' through this property.
    ''' </summary>
    Public Property DisplayImage() As Byte()
        Get
            DisplayImage = FDisplayImage
        End Get
        Set(value As Byte())
            FDisplayImage = value
        End Set
    End Property

    ''' <summary>
    ''' Held apart from the button's inherited Text; setting it here does not change the caption by
    ''' itself.
    ''' </summary>
    Public Property DisplayText() As String
        Get
            DisplayText = FDisplayText
        End Get
        Set(value As String)
            FDisplayText = value
        End Set
    End Property

    Public Property IsAllowExceedValue() As String
        Get
            IsAllowExceedValue = FIsAllowExceedValue
        End Get
        Set(value As String)
            FIsAllowExceedValue = value
        End Set
    End Property

    Public Property IsEnableDeposit() As String
        Get
            IsEnableDeposit = FIsEnableDeposit
        End Get
        Set(value As String)
            FIsEnableDeposit = value
        End Set
    End Property
End Class
