''' <summary>
''' Holds the data of one theme-park card transaction: an activation date, a number of days kept as
''' text, a top-up credit amount and a cash sales number. The nested TransactionType enum numbers
''' the three transaction kinds from 1 to 3. Every property just reads or writes its backing field,
''' with no checks.
''' </summary>
Public Class MifareThemePark

    Public Enum TransactionType
        Activation = 1
        TopUpCredit = 2
        RefundCredit = 3
    End Enum

    Private FActivateDate As Date
    Private FActivateNoOfDay As String
    Private FTopUpCredit As Decimal
    Private FCashSalesNo As String


    Property ActivateDate As Date
        Get
            Return FActivateDate
        End Get
        Set(value As Date)
            FActivateDate = value
        End Set
    End Property

    Property ActivateNoOfDay As String
        Get
            Return FActivateNoOfDay
        End Get
        Set(value As String)
            FActivateNoOfDay = value
        End Set
    End Property

    Property TopUpCredit As Decimal
        Get
            Return FTopUpCredit
        End Get
        Set(value As Decimal)
            FTopUpCredit = value
        End Set
    End Property

    Property CashSalesNo As String
        Get
            Return FCashSalesNo
        End Get
        Set(value As String)
            FCashSalesNo = value
        End Set
    End Property

End Class
