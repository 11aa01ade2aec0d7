''' <summary>
''' Holds several named price tiers as strings, while cost alone is kept as a Single.
''' </summary>
Public Class Prices
    Public Property manufacturerPrice As String
    Public Property salePrice As String
    Public Property employeePrice As String
    Public Property wholesalePrice As String
    Public Property customPrice As String
    Public Property webPrice As String
    Public Property webDealerPrice As String
    Public Property cost As Single
End Class
