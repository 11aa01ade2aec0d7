''' <summary>One merchant-scan payment request to the iPay88 gateway.</summary>
Public Class iPay88PostDataPOCO
    Public Property MerchantCode As String
    Public Property RefNo As String
    Public Property Amount As String
    Public Property Currency As String = "MYR"
    Public Property BarcodeNo As String
    Public Property TerminalId As String
    Public Property Remark As String
    Public Property Signature As String
End Class
