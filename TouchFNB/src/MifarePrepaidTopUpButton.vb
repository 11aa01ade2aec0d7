Imports DevExpress.XtraEditors

''' <summary>
''' A DevExpress SimpleButton that also carries a top-up price, a barcode string and a prepaid
''' value; each property only stores and returns its backing field. TopUpPrice is a Double and
''' MifarePrepaidValue a Decimal, so combining them needs a conversion.
''' </summary>
Public Class MifarePrepaidTopUpButton
    Inherits SimpleButton

    Private FTopUpPrice As Double
    Private FPrepaidTopUpBarCode As String
    Private FMifarePrepaidValue As Decimal


    Property TopUpPrice As Double
        Get
            Return FTopUpPrice
        End Get
        Set(value As Double)
            FTopUpPrice = value
        End Set
    End Property

    Property PrepaidTopUpBarCode As String
        Get
            Return FPrepaidTopUpBarCode
        End Get
        Set(value As String)
            FPrepaidTopUpBarCode = value
        End Set
    End Property

    Property MifarePrepaidValue As Decimal
        Get
            Return FMifarePrepaidValue
        End Get
        Set(value As Decimal)
            FMifarePrepaidValue = value
        End Set
    End Property

End Class
