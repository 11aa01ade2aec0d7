' Two plain data holders describe a cancelled sales order: one carries the canceller, remark,
' outlet and a time value, the other one payment record with amounts, card details, status and
' linking ids. Neither holds logic beyond auto-properties and one constructor.
Imports System.Web.UI.WebControls
Imports DevExpress.Utils.Tooltip
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraRichEdit.Export.Rtf
Imports Newtonsoft.Json

''' <summary>
''' Every member is a read-write auto-property with no validation, so unset strings stay Nothing and
''' the time object stays Nothing until assigned.
''' </summary>
Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_CancellationInfo

    Public Property cancelBy As String

    Public Property cancelRemark As String

    Public Property IsoCancelDateTime As Isocanceldatetime

    Public Property cancelOutlet As String

End Class

Public Class SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection
    ''' <summary>
    ''' Creating xCard here means a freshly built record never holds Nothing in that property, so
    ''' callers can set its fields directly; assigning Nothing later still replaces it.
    ''' </summary>
    Public Sub New()
        xCard = New TouchFNB.SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard()
    End Sub
    Public Property id As String

    Public Property clientId As String

    Public Property invoiceId As String

    ''' <summary>
    ''' Money values use Double, so sums of amount, tenderAmount and change can carry binary
    ''' rounding error.
    ''' </summary>
    Public Property amount As Double

    Public Property method As String

    Public Property xCard As SmartXilnexStore_SalesOrderAPI_CancelSalesOrder_Data_Collection_Xcard

    Public Property reference As String

    Public Property outlet As String

    Public Property paymentDate As String

    Public Property isVoid As Boolean

    Public Property creditCardRate As Integer

    Public Property siteId As Integer

    Public Property cardAppCode As String

    Public Property cardType As String

    Public Property status As String

    Public Property receivedBy As String

    Public Property cardExpiry As String

    Public Property traceNumber As String

    Public Property remark As String

    Public Property tenderAmount As Double

    Public Property change As Double

    Public Property declarationSessionId As Integer

    Public Property eodLogId As Integer

    Public Property isDeposit As Boolean

    Public Property salesOrderId As String

    Public Property cardType2 As String

    Public Property cardType3 As String

    Public Property businessDate As String

    Public Property internalReferenceId As String

    Public Property availableBalance As Double

    Public Property usedDate As String

    Public Property prepaidCardNumber As String

    Public Property prepaidReferenceNumber As String

    Public Property exchangeRate As Double

    Public Property currencyCode As String

    Public Property cardLookup As String

    Public Property receivedByCashierName As String

    Public Property externalRefID As String

    ''' <summary>
    ''' Booleans default to False when never assigned.
    ''' </summary>
    Public Property deleted As Boolean

End Class
