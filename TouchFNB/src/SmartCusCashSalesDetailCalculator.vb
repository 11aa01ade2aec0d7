''' <summary>
''' Works out one sales line's price, amount, discount, total and GST figures when the object is
''' constructed, in both GST-inclusive and GST-exclusive forms, and exposes them through read-only
''' properties. The constructor stores the inputs, zeroes every result and calls DoCalculation once,
''' so a new set of inputs needs a new object. The discount comes from a SmartDiscountCalculator
''' built with the discount type string and a base amount, whose AmountDiscount is then rounded
''' here. With GST enabled the plain ItemPrice, ItemAmount, ItemDiscountAmount and ItemTotal report
''' the figures without GST, and ItemLocalGSTAmount converts the GST using the currency rate.
''' </summary>
Public Class SmartCusCashSalesDetailCalculator

    ''' <summary>
    ''' Constructor inputs; the price input is read as GST-inclusive or GST-exclusive according to
    ''' FIsGSTInclusive.
    ''' </summary>
    Private FItemPriceInput As Decimal
    Private FItemQuantity As Decimal
    Private FItemDiscountType As String
    Private FItemCurrencyRate As Decimal
    Private FIsEnableGST As Boolean
    Private FIsGSTInclusive As Boolean
    Private FItemGSTPercent As Decimal
    Private FItemTaxInput As String

    ''' <summary>
    ''' Plain results; when GST is enabled they copy the WithoutGST figures, otherwise they equal
    ''' the input-based figures.
    ''' </summary>
    Private FItemPrice As Decimal
    Private FItemAmount As Decimal
    Private FItemDiscountAmount As Decimal
    Private FItemTaxAmount As Decimal
    Private FItemTotal As Decimal

    Private FItemPriceWithGST As Decimal
    Private FItemAmountWithGST As Decimal
    Private FItemDiscountAmountWithGST As Decimal
    Private FItemTotalWithGST As Decimal
    Private FItemPriceWithoutGST As Decimal
    Private FItemAmountWithoutGST As Decimal
    Private FItemDiscountAmountWithoutGST As Decimal
    Private FItemTotalWithoutGST As Decimal

    ''' <summary>
    ''' GST in document currency and the same value multiplied by the currency rate.
    ''' </summary>
    Private FItemGSTAmount As Decimal
    Private FItemLocalGSTAmount As Decimal

    Private FItemDiscountCalculator As SmartDiscountCalculator

    Public ReadOnly Property ItemPrice As Decimal
        Get
            Return FItemPrice
        End Get
    End Property

    Public ReadOnly Property ItemAmount As Decimal
        Get
            Return FItemAmount
        End Get
    End Property

    Public ReadOnly Property ItemDiscountAmount() As Decimal
        Get
            Return FItemDiscountAmount
        End Get
    End Property

    Public ReadOnly Property ItemTaxAmount() As Decimal
        Get
            Return FItemTaxAmount
        End Get
    End Property

    Public ReadOnly Property ItemTotal() As Decimal
        Get
            Return FItemTotal
        End Get
    End Property

    Public ReadOnly Property ItemPriceWithGST As Decimal
        Get
            Return FItemPriceWithGST
        End Get
    End Property

    Public ReadOnly Property ItemAmountWithGST As Decimal
        Get
            Return FItemAmountWithGST
        End Get
    End Property

    Public ReadOnly Property ItemDiscountAmountWithGST() As Decimal
        Get
            Return FItemDiscountAmountWithGST
        End Get
    End Property

    Public ReadOnly Property ItemTotalWithGST() As Decimal
        Get
            Return FItemTotalWithGST
        End Get
    End Property

    Public ReadOnly Property ItemPriceWithoutGST As Decimal
        Get
            Return FItemPriceWithoutGST
        End Get
    End Property

    Public ReadOnly Property ItemAmountWithoutGST As Decimal
        Get
            Return FItemAmountWithoutGST
        End Get
    End Property

    Public ReadOnly Property ItemDiscountAmountWithoutGST() As Decimal
        Get
            Return FItemDiscountAmountWithoutGST
        End Get
    End Property

    Public ReadOnly Property ItemTotalWithoutGST() As Decimal
        Get
            Return FItemTotalWithoutGST
        End Get
    End Property

    Public ReadOnly Property ItemGSTAmount() As Decimal
        Get
            Return FItemGSTAmount
        End Get
    End Property

    Public ReadOnly Property ItemLocalGSTAmount() As Decimal
        Get
            Return FItemLocalGSTAmount
        End Get
    End Property

    ''' <summary>
    ''' All results are final once this returns; nothing recalculates them later.
    ''' </summary>
    Public Sub New(paramItemPriceInput As Decimal, paramItemQuantity As Decimal, paramItemDiscountType As String,
                   paramItemCurrencyRate As Decimal, paramIsEnableGST As Boolean,
                   paramIsGSTInclusive As Boolean, paramItemGSTPercent As Decimal, Optional paramTaxInput As String = "")
        FItemPriceInput = paramItemPriceInput
        FItemQuantity = paramItemQuantity
        FItemDiscountType = paramItemDiscountType
        FItemCurrencyRate = paramItemCurrencyRate
        FIsEnableGST = paramIsEnableGST
        FIsGSTInclusive = paramIsGSTInclusive
        FItemGSTPercent = paramItemGSTPercent

        FItemPrice = 0
        FItemAmount = 0
        FItemDiscountAmount = 0
        FItemTaxAmount = 0
        FItemTotal = 0

        FItemPriceWithGST = 0
        FItemAmountWithGST = 0
        FItemDiscountAmountWithGST = 0
        FItemTotalWithGST = 0
        FItemPriceWithoutGST = 0
        FItemAmountWithoutGST = 0
        FItemDiscountAmountWithoutGST = 0
        FItemTotalWithoutGST = 0

        FItemGSTAmount = 0
        FItemLocalGSTAmount = 0

        DoCalculation()
    End Sub

    ''' <summary>
    ''' Every Math.Round uses AwayFromZero, so 2.125 becomes 2.13 rather than the banker's 2.12.
    ''' </summary>
    Private Sub DoCalculation()

        If FIsEnableGST Then
            If FIsGSTInclusive Then
                ' Inclusive example: price 10.70, quantity 2, GST 7 and a returned discount of
                ' 2.14 give amount 21.40 and total 19.26 with GST.
                FItemPriceWithGST = FItemPriceInput
                FItemAmountWithGST = Math.Round(FItemPriceInput * FItemQuantity, 2, MidpointRounding.AwayFromZero)
                Dim oDiscountCalculator As New SmartDiscountCalculator(FItemDiscountType, FItemAmountWithGST)
                oDiscountCalculator.Calculate()
                FItemDiscountAmountWithGST = Math.Round(oDiscountCalculator.AmountDiscount, 2, MidpointRounding.AwayFromZero)
                ' A negative quantity makes the amount negative, so the discount is added; a
                ' positive discount then shrinks its size, e.g. -21.40 + 2.14 = -19.26.
                If FItemQuantity < 0 Then
                    FItemTotalWithGST = FItemAmountWithGST + FItemDiscountAmountWithGST
                Else
                    FItemTotalWithGST = FItemAmountWithGST - FItemDiscountAmountWithGST
                End If
                ' Left unrounded so the amount is rounded once: 10.70 / 107 * 100 = 10.00 and
                ' 10.00 * 2 = 20.00.
                FItemPriceWithoutGST = FItemPriceInput / (100 + FItemGSTPercent) * 100
                FItemAmountWithoutGST = Math.Round(FItemPriceWithoutGST * FItemQuantity, 2, MidpointRounding.AwayFromZero)
                ' 2.14 * 100 / 107 = 2.00, giving a total without GST of 20.00 - 2.00 = 18.00.
                FItemDiscountAmountWithoutGST = Math.Round(FItemDiscountAmountWithGST * 100 / (100 + FItemGSTPercent), 2, MidpointRounding.AwayFromZero)
                If FItemQuantity < 0 Then
                    FItemTotalWithoutGST = FItemAmountWithoutGST + FItemDiscountAmountWithoutGST
                Else
                    FItemTotalWithoutGST = FItemAmountWithoutGST - FItemDiscountAmountWithoutGST
                End If
                ' GST is taken from the inclusive total (19.26 * 7 / 107 = 1.26) rather than as
                ' the difference of the two rounded totals, which can differ by a cent.
                FItemGSTAmount = Math.Round(FItemTotalWithGST * FItemGSTPercent / (100 + FItemGSTPercent), 2, MidpointRounding.AwayFromZero)
            Else
                ' Exclusive example: price 10.00, quantity 3, GST 6 give a price of 10.60 and an
                ' amount of 31.80 with GST.
                FItemPriceWithGST = FItemPriceInput + (FItemPriceInput * FItemGSTPercent / 100)
                FItemAmountWithGST = Math.Round(FItemPriceWithGST * FItemQuantity, 2, MidpointRounding.AwayFromZero)

                FItemPriceWithoutGST = FItemPriceInput
                FItemAmountWithoutGST = Math.Round(FItemPriceWithoutGST * FItemQuantity, 2, MidpointRounding.AwayFromZero)
                ' Here the discount is computed on the amount without GST (30.00 in the example).
                Dim oDiscountCalculator As New SmartDiscountCalculator(FItemDiscountType, FItemAmountWithoutGST)
                oDiscountCalculator.Calculate()
                FItemDiscountAmountWithoutGST = Math.Round(oDiscountCalculator.AmountDiscount, 2, MidpointRounding.AwayFromZero)
                ' A returned discount of 3.00 grosses up to 3.00 + 0.18 = 3.18 with GST.
                FItemDiscountAmountWithGST = Math.Round(FItemDiscountAmountWithoutGST + (FItemDiscountAmountWithoutGST * FItemGSTPercent / 100), 2, MidpointRounding.AwayFromZero)

                If FItemQuantity < 0 Then
                    FItemTotalWithGST = FItemAmountWithGST + FItemDiscountAmountWithGST

                    FItemTotalWithoutGST = FItemAmountWithoutGST + FItemDiscountAmountWithoutGST
                Else
                    FItemTotalWithGST = FItemAmountWithGST - FItemDiscountAmountWithGST

                    FItemTotalWithoutGST = FItemAmountWithoutGST - FItemDiscountAmountWithoutGST
                End If
                ' GST is taken from the exclusive total: (30.00 - 3.00) * 6 / 100 = 1.62.
                FItemGSTAmount = Math.Round(FItemTotalWithoutGST * FItemGSTPercent / 100, 2, MidpointRounding.AwayFromZero)
            End If
            ' With GST on, the plain figures report the values without GST whichever way the price
            ' was entered.
            FItemPrice = FItemPriceWithoutGST
            FItemAmount = FItemAmountWithoutGST
            FItemDiscountAmount = FItemDiscountAmountWithoutGST
            FItemTotal = FItemTotalWithoutGST
        Else
            ' With GST off, the WithGST, WithoutGST and plain figures are all equal and GST is
            ' zero.
            FItemPrice = FItemPriceInput

            FItemPriceWithGST = FItemPriceInput
            FItemPriceWithoutGST = FItemPriceInput

            FItemAmount = Math.Round(FItemPriceInput * FItemQuantity, 2, MidpointRounding.AwayFromZero)
            FItemAmountWithGST = Math.Round(FItemPriceInput * FItemQuantity, 2, MidpointRounding.AwayFromZero)
            FItemAmountWithoutGST = Math.Round(FItemPriceInput * FItemQuantity, 2, MidpointRounding.AwayFromZero)

            Dim oDiscountCalculator As New SmartDiscountCalculator(FItemDiscountType, FItemAmount)
            oDiscountCalculator.Calculate()
            FItemDiscountAmount = Math.Round(oDiscountCalculator.AmountDiscount, 2, MidpointRounding.AwayFromZero)
            FItemDiscountAmountWithGST = Math.Round(oDiscountCalculator.AmountDiscount, 2, MidpointRounding.AwayFromZero)
            FItemDiscountAmountWithoutGST = Math.Round(oDiscountCalculator.AmountDiscount, 2, MidpointRounding.AwayFromZero)

            If FItemQuantity < 0 Then
                FItemTotal = FItemAmount + FItemDiscountAmount
            Else
                FItemTotal = FItemAmount - FItemDiscountAmount
            End If

            FItemTotalWithoutGST = FItemTotal
            FItemTotalWithGST = FItemTotal
            FItemGSTAmount = 0
        End If
        ' Rounded separately after conversion, e.g. 1.26 * 4.2 = 5.292 becomes 5.29; a rate of 0
        ' yields 0.
        FItemLocalGSTAmount = Math.Round(FItemGSTAmount * FItemCurrencyRate, 2, MidpointRounding.AwayFromZero)
    End Sub

End Class
