' Holds the fee parts of an order's price, bound by name from the priceBreakdown JSON object;
' every amount is a Decimal and only currency is text.
Namespace SmartLalamoveAPI.V3.POCO

    Public Class Pricebreakdown

        Public Property base As Decimal
        Public Property extraMileage As Decimal
        Public Property surcharge As Decimal
        Public Property minimumSurcharge As Decimal
        Public Property discountCap As Decimal
        Public Property multiStopSurcharge As Decimal
        Public Property vat As Decimal
        Public Property totalExcludePriorityFee As Decimal
        Public Property total As Decimal
        Public Property currency As String
        Public Property priorityFee As Decimal

    End Class

End Namespace
