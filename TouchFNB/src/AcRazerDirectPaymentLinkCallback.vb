''' <summary>
''' Holds the fields of a payment-link callback notification, such as order, amount, transaction,
''' status, error, currency, channel and pay date, plus audit fields for who created and last edited
''' the record and when.
''' </summary>
Public Class AcRazerDirectPaymentLinkCallback
    Public Property orderid As String
    Public Property nbcb As String
    Public Property amount As Double
    Public Property tranID As String
    Public Property domain As String
    Public Property status As String
    Public Property appcode As String
    Public Property error_code As String
    Public Property error_desc As String
    Public Property skey As String
    Public Property currency As String
    Public Property channel As String
    Public Property paydate As Date
    Public Property extraP As String

    Public Property CreateBy As String
    Public Property CreateDate As Date
    Public Property EditBy As String
    Public Property EditDate As Date

End Class
