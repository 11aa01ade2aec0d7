''' <summary>
''' Plain data holders for login, PIN pre-check and order-update requests and replies, with no logic
''' of their own, so any checks or conversions happen in the code that fills or reads them. Every
''' property is a String, and the request classes carry userid, sessioncode and cmd, names also
''' found on the login reply.
''' </summary>
Public Class SolvaDexLoginResult
    Public Property status() As String
    Public Property statusMsg() As String
    Public Property statuscode() As String
    Public Property userid() As String
    Public Property shop() As String
    ''' <summary>
    ''' Kept as raw text, so any date parsing falls to the caller.
    ''' </summary>
    Public Property expiry() As String
    Public Property sessioncode() As String
    Public Property subscription() As String
    Public Property cmd() As String
    Public Property posversion() As String
    Public Property version() As String
End Class

Public Class SolvaDexPreValidatePinNo
    Public Property postype As String
    Public Property identity As String
    Public Property cmd As String
    Public Property userid As String
    Public Property sessioncode As String
    Public Property orderid As String
    Public Property pin As String
End Class

''' <summary>
''' Has every field of SolvaDexPreValidatePinNo plus orderstatus and posreceipt.
''' </summary>
Public Class SolvaDexUpdateOrder
    Public Property cmd As String
    Public Property postype As String
    Public Property identity As String
    Public Property userid As String
    Public Property sessioncode As String
    Public Property orderid As String
    Public Property orderstatus As String
    Public Property posreceipt As String
    Public Property pin As String
End Class
''' <summary>
''' Begins with the same status, statusMsg and statuscode trio as the login reply.
''' </summary>
Public Class SolvaDexUpdateOrderResult
    Public Property status() As String
    Public Property statusMsg() As String
    Public Property statuscode() As String
    Public Property orderid As String

    Public Property orderstatus As String
    Public Property cmd As String
    Public Property version As String
End Class

''' <summary>
''' Reply to a PIN check: status "fail" means the PIN does not belong to the order.
''' </summary>
Public Class SolvaDexPreValidatePinNoResult
    Public Property status As String
    Public Property statusMsg As String
    Public Property statuscode As String
    Public Property orderid As String
    Public Property cmd As String
    Public Property version As String
End Class
