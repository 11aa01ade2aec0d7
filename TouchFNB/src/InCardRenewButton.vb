''' <summary>
''' A toolbar-style button that carries three values for one card renewal option: a monetary value,
''' a barcode string and a renewal year. The values sit in private fields behind plain read/write
''' properties, and the empty constructor leaves them at their defaults (0, Nothing, 0) until they
''' are set.
''' </summary>
Public Class InCardRenewButton
    Inherits DevExpress.XtraEditors.SimpleButton

    Public Sub New()

    End Sub
    Private FInCardValue As Double
    Private FInCardRenewBarCode As String
    Private FInCardRenewYear As Integer

    Public Property InCardValue() As Double
        Get
            Return FInCardValue
        End Get
        Set(ByVal value As Double)
            FInCardValue = value
        End Set
    End Property
    Public Property InCardRenewBarCode() As String
        Get
            Return FInCardRenewBarCode
        End Get
        Set(ByVal value As String)
            FInCardRenewBarCode = value
        End Set
    End Property
    Public Property InCardRenewYear() As Integer
        Get
            Return FInCardRenewYear
        End Get
        Set(ByVal value As Integer)
            FInCardRenewYear = value
        End Set
    End Property
End Class
