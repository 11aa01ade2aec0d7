' Contract exposing a price breakdown as a dictionary from string keys to string values.
Namespace SmartLalamoveAPI.V3.POCO
Public Interface IPricebreakdown

    Property PriceBreakdown As Dictionary(Of String, String)

End Interface
End Namespace
