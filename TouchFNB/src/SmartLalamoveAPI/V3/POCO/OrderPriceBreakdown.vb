Namespace SmartLalamoveAPI.V3.POCO
    Public MustInherit Class OrderPriceBreakdown
        Implements IPricebreakdown

        'https://developers.lalamove.com/en/#Create-Quotation
        'priceBreakdown Attributes
        '  base — the rate of the vehicle type offered per hour or per kilometer (in decimal number)
        '  extraMileage — any additional charges (i.e. vehicle waiting times) (in decimal number)
        '  totalExcludePriorityFee - total price excluding priority fee (in decimal number)
        '  total — final price of the chosen vehicle type (in decimal number)
        '  currency — ISO 4217 (Alpha-3 Code) of the currency

        <Newtonsoft.Json.JsonPropertyAttribute("priceBreakdown")>
        Public Property PriceBreakdown As Dictionary(Of String, String) Implements IPricebreakdown.PriceBreakdown


        ''' <summary>
        ''' A missing "total" key gives 0, because CDec(Nothing) is 0. An unparsable value also
        ''' gives 0. TryParse uses the current culture's number format.
        ''' </summary>
        Public Function GetTotalPrice() As Decimal
            Dim priceTotal As String = Nothing
            '  total — final price of the chosen vehicle type (in decimal number)
            If PriceBreakdown.TryGetValue("total", priceTotal) Then
                Dim dprice As Decimal = Nothing
                Decimal.TryParse(priceTotal, dprice)
                Return dprice
            End If
            Return CDec(priceTotal)
        End Function

        ''' <summary>
        ''' Returns Nothing when the breakdown has no "currency" key.
        ''' </summary>
        Public Function GetCurrency() As String
            Dim currency As String = Nothing
            '  currency — ISO 4217 (Alpha-3 Code) of the currency
            PriceBreakdown.TryGetValue("currency", currency)
            Return currency
        End Function

    End Class
End Namespace
