' Extends the DevExpress SimpleButton so that a touch-screen button carries the data of the item
' or bill it stands for, alongside its caption. Every property is a plain get/set over its own
' private field, with no validation, conversion or change events. The code that fills a button
' therefore owns the correctness of the values, and readers get back exactly what was stored.
' String properties stay Nothing and Decimal properties stay 0 until they are assigned.
Imports DevExpress.XtraEditors

Public Class RMSButtonList
    Inherits SimpleButton

    ''' <summary>
    ''' Code, name, group and category are kept in their own fields, apart from the inherited Text
    ''' caption, so changing what the button displays does not change these values.
    ''' </summary>
    Private FCodeValue As String
    Private FNameValue As String
    Private FGroupValue As String
    Private FCategoryValue As String
    ''' <summary>
    ''' Decimal keeps prices exact in base ten, so a value such as 0.10 is stored and returned
    ''' without binary rounding.
    ''' </summary>
    Private dItemPriceValue As Decimal

    Public Property CodeValue() As String
        Get
            Return FCodeValue
        End Get
        Set(ByVal Value As String)
            FCodeValue = Value
        End Set
    End Property

    Public Property NameValue() As String
        Get
            Return FNameValue
        End Get
        Set(ByVal Value As String)
            FNameValue = Value
        End Set
    End Property

    Public Property GroupValue() As String
        Get
            Return FGroupValue
        End Get
        Set(ByVal Value As String)
            FGroupValue = Value
        End Set
    End Property

    Public Property CategoryValue() As String
        Get
            Return FCategoryValue
        End Get
        Set(ByVal Value As String)
            FCategoryValue = Value
        End Set
    End Property

    Public Property ItemPriceValue() As Decimal
        Get
            Return dItemPriceValue
        End Get
        Set(ByVal Value As Decimal)
            dItemPriceValue = Value
        End Set
    End Property

    ''' <summary>
    ''' The service ID is held as a string exactly as given, so IDs with leading zeros or letters
    ''' keep their form.
    ''' </summary>
    Private FMerchantServiceID As String
    Public Property MerchantServiceID() As String
        Get
            Return FMerchantServiceID
        End Get
        Set(ByVal Value As String)
            FMerchantServiceID = Value
        End Set
    End Property


    ''' <summary>
    ''' The minimum and maximum are set independently and are not compared here, so code that checks
    ''' an amount against them cannot assume that BillMinAmount is at most BillMaxAmount.
    ''' </summary>
    Private dBillMinAmount As Decimal
    Public Property BillMinAmount() As Decimal
        Get
            Return dBillMinAmount
        End Get
        Set(ByVal Value As Decimal)
            dBillMinAmount = Value
        End Set
    End Property


    Private dBillMaxAmount As Decimal
    Public Property BillMaxAmount() As Decimal
        Get
            Return dBillMaxAmount
        End Get
        Set(ByVal Value As Decimal)
            dBillMaxAmount = Value
        End Set
    End Property

    ''' <summary>
    ''' The four reference numbers are separate named properties rather than an array, so each slot
    ''' is read and written by name, and an unset slot is Nothing rather than an empty string.
    ''' </summary>
    Private sBillReferenceNo1 As String
    Public Property BillReferenceNo1() As String
        Get
            Return sBillReferenceNo1
        End Get
        Set(ByVal Value As String)
            sBillReferenceNo1 = Value
        End Set
    End Property

    Private sBillReferenceNo2 As String
    Public Property BillReferenceNo2() As String
        Get
            Return sBillReferenceNo2
        End Get
        Set(ByVal Value As String)
            sBillReferenceNo2 = Value
        End Set
    End Property

    Private sBillReferenceNo3 As String
    Public Property BillReferenceNo3() As String
        Get
            Return sBillReferenceNo3
        End Get
        Set(ByVal Value As String)
            sBillReferenceNo3 = Value
        End Set
    End Property


    Private sBillReferenceNo4 As String
    Public Property BillReferenceNo4() As String
        Get
            Return sBillReferenceNo4
        End Get
        Set(ByVal Value As String)
            sBillReferenceNo4 = Value
        End Set
    End Property

    ''' <summary>
    ''' The payment mode is stored as free text, and the button neither checks nor interprets it.
    ''' </summary>
    Private sBillPaymentMode As String
    Public Property BillPaymentMode() As String
        Get
            Return sBillPaymentMode
        End Get
        Set(ByVal Value As String)
            sBillPaymentMode = Value
        End Set
    End Property


    ''' <summary>
    ''' The stock and unit-of-measure IDs are kept as strings, so they are compared as text by
    ''' whatever code reads them.
    ''' </summary>
    Private sStockID As String
    Public Property StockID() As String
        Get
            Return sStockID
        End Get
        Set(ByVal Value As String)
            sStockID = Value
        End Set
    End Property

    Private sUOMID As String
    Public Property UOMID() As String
        Get
            Return sUOMID
        End Get
        Set(ByVal Value As String)
            sUOMID = Value
        End Set
    End Property


    ''' <summary>
    ''' The button never reads or acts on this value itself; any effect comes from the code that
    ''' reads it back.
    ''' </summary>
    Private sTriggerAPI As String
    Public Property TriggerAPI() As String
        Get
            Return sTriggerAPI
        End Get
        Set(ByVal Value As String)
            sTriggerAPI = Value
        End Set
    End Property

End Class
