''' <summary>
''' Computes the totals of one cash sales document from its item rows and payment rows, all inside
''' the constructor, and exposes them through read-only properties. The constructor first runs
''' DoItemGSTCalculation, which rewrites each item row's GST, totals, prices and discounts through
''' SmartCusCashSalesDetailCalculator and commits the edits. It then sums payment rows by type and
''' item rows by column with DataTable.Compute. It adds service charge, government tax, bank charges
''' and GST to get the net, optionally rounds cents through stRoundCent, and splits the tendered
''' amounts into change and a leftover other-payment balance. The detail table is modified in place,
''' so callers see the rewritten columns afterwards.
''' </summary>
Public Class SmartCusCashSalesMasterCalculator

#Region "Private Attributes"

    Private FAmountGross As Decimal
    Private FAmountItemAmountTotal As Decimal
    Private FAmountItemDiscountTotal As Decimal
    Private FAmountDiscount As Decimal
    Private FAmountGovernmentTax As Decimal
    Private FAmountServiceCharge As Decimal
    Private FAmountBankCharge As Decimal
    Private FAmountNet As Decimal
    ''' <summary>
    ''' Difference between the cent-rounded net and the net; it stays zero when cent rounding is off
    ''' or there are no item rows.
    ''' </summary>
    Private FAmountCentBalance As Decimal
    Private FAmountFinal As Decimal

    Private FAmountServiceChargeGSTAmount As Decimal
    Private FAmountServiceChargeWithGSTAmount As Decimal
    Private FAmountServiceChargeWithoutGSTAmount As Decimal

    Private FAmountGST As Decimal
    Private FAmountLocalGST As Decimal

    Private FAmountGSTExclusive As Decimal
    Private FAmountLocalGSTExclusive As Decimal

    Private FAmountGSTTotal As Decimal

    Private FAmountCash As Decimal
    Private FAmountCard As Decimal
    Private FAmountOther As Decimal
    Private FAmountChange As Decimal
    ''' <summary>
    ''' Part of the other (non-cash, non-card) payments that exceeds the final amount; it is kept
    ''' here instead of being counted as change.
    ''' </summary>
    Private FAmountOtherBalance As Decimal

    Private FDocumentDiscountCalculator As SmartDiscountCalculator

    ''' <summary>
    ''' Item rows; it must not be Nothing, and DoItemGSTCalculation writes back into it, so the
    ''' caller's table is changed.
    ''' </summary>
    Private FDetailTable As DataTable
    ''' <summary>
    ''' Payment rows with PaymentType, Amount and BankCharges columns; it may be Nothing or empty,
    ''' which leaves every payment amount and the bank charge at zero.
    ''' </summary>
    Private FPaymentTable As DataTable

    Private FIsGSTEnable As Boolean
    Private FIsRoundCent As Boolean

#End Region

#Region "Public Property"

    Public ReadOnly Property AmountGross As Decimal
        Get
            Return FAmountGross
        End Get
    End Property

    Public ReadOnly Property AmountItemAmountTotal As Decimal
        Get
            Return FAmountItemAmountTotal
        End Get
    End Property

    Public ReadOnly Property AmountItemDiscountTotal As Decimal
        Get
            Return FAmountItemDiscountTotal
        End Get
    End Property

    Public ReadOnly Property AmountDiscount As Decimal
        Get
            Return FAmountDiscount
        End Get
    End Property

    Public ReadOnly Property AmountGovernmentTax As Decimal
        Get
            Return FAmountGovernmentTax
        End Get
    End Property

    Public ReadOnly Property AmountServiceCharge As Decimal
        Get
            Return FAmountServiceCharge
        End Get
    End Property

    Public ReadOnly Property AmountBankCharge As Decimal
        Get
            Return FAmountBankCharge
        End Get
    End Property

    Public ReadOnly Property AmountNet As Decimal
        Get
            Return FAmountNet
        End Get
    End Property

    Public ReadOnly Property AmountCentBalance As Decimal
        Get
            Return FAmountCentBalance
        End Get
    End Property

    Public ReadOnly Property AmountFinal As Decimal
        Get
            Return FAmountFinal
        End Get
    End Property

    Public ReadOnly Property AmountServiceChargeGSTAmount As Decimal
        Get
            Return FAmountServiceChargeGSTAmount
        End Get
    End Property

    Public ReadOnly Property AmountServiceChargeWithGSTAmount As Decimal
        Get
            Return FAmountServiceChargeWithGSTAmount
        End Get
    End Property

    Public ReadOnly Property AmountServiceChargeWithoutGSTAmount As Decimal
        Get
            Return FAmountServiceChargeWithoutGSTAmount
        End Get
    End Property

    Public ReadOnly Property AmountGST As Decimal
        Get
            Return FAmountGST
        End Get
    End Property

    Public ReadOnly Property AmountLocalGST As Decimal
        Get
            Return FAmountLocalGST
        End Get
    End Property

    Public ReadOnly Property AmountGSTExclusive As Decimal
        Get
            Return FAmountGSTExclusive
        End Get
    End Property

    Public ReadOnly Property AmountLocalGSTExclusive As Decimal
        Get
            Return FAmountLocalGSTExclusive
        End Get
    End Property


    Public ReadOnly Property AmountGSTTotal As Decimal
        Get
            Return FAmountGSTTotal
        End Get
    End Property

    Public ReadOnly Property AmountCash As Decimal
        Get
            Return FAmountCash
        End Get
    End Property

    Public ReadOnly Property AmountCard As Decimal
        Get
            Return FAmountCard
        End Get
    End Property

    Public ReadOnly Property AmountOther As Decimal
        Get
            Return FAmountOther
        End Get
    End Property

    Public ReadOnly Property AmountChange As Decimal
        Get
            Return FAmountChange
        End Get
    End Property

    Public ReadOnly Property AmountOtherBalance As Decimal
        Get
            Return FAmountOtherBalance
        End Get
    End Property

    Public ReadOnly Property IsGSTEnable As Boolean
        Get
            Return FIsGSTEnable
        End Get
    End Property

    Public ReadOnly Property IsRoundCent As Boolean
        Get
            Return FIsRoundCent
        End Get
    End Property

#End Region

    ''' <summary>
    ''' All totals are computed here and there is no separate calculate call, so new inputs need a
    ''' new instance. The service charge, government tax and document discount are taken as given
    ''' amounts, not derived from the rows.
    ''' </summary>
    Public Sub New(ByVal paramDetailTable As DataTable, ByVal paramPaymentTable As DataTable, ByVal paramIsGSTEnable As Boolean, ByVal IsServiceChargeGSTInclusive As Boolean, ByVal paramAmountServiceChargeInput As Decimal, ByVal paramAmountGovernmentTax As Decimal, ByVal paramDocumentDiscountAmount As Decimal, ByVal paramIsRoundCent As Boolean)

        FDetailTable = paramDetailTable
        FPaymentTable = paramPaymentTable
        FIsGSTEnable = paramIsGSTEnable
        FIsRoundCent = paramIsRoundCent

        ' Runs before the sums below because it rewrites ItemTotal, ItemAmount, Discount and
        ' fGSTAmt, which the Compute calls read.
        Call Me.DoItemGSTCalculation()

        FAmountGross = 0.0
        FAmountItemAmountTotal = 0.0
        FAmountItemDiscountTotal = 0.0
        FAmountDiscount = paramDocumentDiscountAmount
        FAmountGovernmentTax = paramAmountGovernmentTax
        FAmountServiceCharge = paramAmountServiceChargeInput
        FAmountBankCharge = 0.0
        FAmountNet = 0.0
        FAmountCentBalance = 0.0
        FAmountFinal = 0.0
        FAmountServiceChargeGSTAmount = 0.0
        FAmountServiceChargeWithGSTAmount = 0.0
        FAmountServiceChargeWithoutGSTAmount = 0.0
        FAmountGST = 0.0
        FAmountLocalGST = 0.0
        FAmountGSTExclusive = 0.0
        FAmountLocalGSTExclusive = 0.0
        FAmountGSTTotal = 0.0
        FAmountCash = 0.0
        FAmountCard = 0.0
        FAmountOther = 0.0
        FAmountChange = 0.0
        FAmountOtherBalance = 0.0

        If FPaymentTable IsNot Nothing Then
            If FPaymentTable.Rows.Count > 0 Then
                ' Compute returns DBNull when no row matches the filter, so each sum is checked
                ' before assignment and an absent payment type leaves its amount at zero.
                Dim myCash As Object = FPaymentTable.Compute("Sum(Amount)", "PaymentType = 'CASH'")
                Dim myCard As Object = FPaymentTable.Compute("Sum(Amount)", "PaymentType = 'CARD'")
                ' Payment types other than CASH and CARD are pooled as other; this pool gets
                ' separate treatment in the change split below.
                Dim myOther As Object = FPaymentTable.Compute("Sum(Amount)", "PaymentType <> 'CASH' AND PaymentType <> 'CARD'")
                Dim myBankCharge As Object = FPaymentTable.Compute("Sum(BankCharges)", "")

                If Not IsDBNull(myCash) Then
                    FAmountCash = myCash
                End If

                If Not IsDBNull(myCard) Then
                    FAmountCard = myCard
                End If

                If Not IsDBNull(myOther) Then
                    FAmountOther = myOther
                End If

                If Not IsDBNull(myBankCharge) Then
                    FAmountBankCharge = myBankCharge
                End If

            End If
        End If

        ' With no item rows the document totals, including the final amount, stay zero, and the
        ' change split below then works against a final amount of zero.
        If FDetailTable.Rows.Count > 0 Then

            Dim myTotal As Object = FDetailTable.Compute("Sum(ItemTotal)", String.Empty)
            Dim myAmount As Object = FDetailTable.Compute("Sum(ItemAmount)", String.Empty)

            ' Discount columns hold absolute values after DoItemGSTCalculation, so discounts of
            ' negative-quantity rows are subtracted: 5.00 on positive rows and 2.00 on negative
            ' rows give an item discount total of 3.00.
            Dim myItemPositiveDiscount As Object = FDetailTable.Compute("Sum(Discount)", "UomQty >= 0")
            Dim myItemNegativeDiscount As Object = FDetailTable.Compute("Sum(Discount)", "UomQty < 0")

            ' fGSTAmt is summed over all rows for the GST total, while the second sum keeps only
            ' rows whose GST is added on top of the price.
            Dim myItemGSTInclusive As Object = FDetailTable.Compute("Sum(fGSTAmt)", String.Empty)
            Dim myItemGSTExclusive As Object = FDetailTable.Compute("Sum(fGSTAmt)", "IsGstTaxExc='Y'")


            If Not IsDBNull(myTotal) Then
                FAmountGross = myTotal
            End If

            If Not IsDBNull(myAmount) Then
                FAmountItemAmountTotal = myAmount
            End If

            If Not IsDBNull(myItemPositiveDiscount) Then
                FAmountItemDiscountTotal += myItemPositiveDiscount
            End If

            If Not IsDBNull(myItemNegativeDiscount) Then
                FAmountItemDiscountTotal += (myItemNegativeDiscount * -1)
            End If

            If Not IsDBNull(myItemGSTInclusive) Then
                FAmountGST = myItemGSTInclusive
                FAmountLocalGST = myItemGSTInclusive
            End If

            If Not IsDBNull(myItemGSTExclusive) Then
                FAmountGSTExclusive = myItemGSTExclusive
                FAmountLocalGSTExclusive = myItemGSTExclusive
            End If

            If FIsGSTEnable Then

                ' The service charge is split with a fixed 6/106 or 6/100 factor rather than an
                ' item rate: an inclusive charge of 106.00 yields 6.00 GST and 100.00 without GST,
                ' while an exclusive charge of 100.00 yields 6.00 GST and 106.00 with GST.
                If IsServiceChargeGSTInclusive Then

                    FAmountServiceChargeWithGSTAmount = FAmountServiceCharge
                    FAmountServiceChargeGSTAmount = FAmountServiceCharge * 6 / 106
                    FAmountServiceChargeWithoutGSTAmount = FAmountServiceCharge - (FAmountServiceCharge * 6 / 106)

                Else

                    FAmountServiceChargeWithGSTAmount = FAmountServiceCharge + (FAmountServiceCharge * 6 / 100)
                    FAmountServiceChargeGSTAmount = (FAmountServiceCharge * 6 / 100)
                    FAmountServiceChargeWithoutGSTAmount = FAmountServiceCharge

                End If

            Else

                ' With GST disabled the charge carries no GST and both split amounts equal the
                ' input.
                FAmountServiceChargeWithGSTAmount = FAmountServiceCharge
                FAmountServiceChargeGSTAmount = 0.0
                FAmountServiceChargeWithoutGSTAmount = FAmountServiceCharge

            End If

            FAmountGSTTotal = FAmountGST + FAmountServiceChargeGSTAmount

            ' DoItemGSTCalculation writes ItemTotal without GST, so GST is added back once here;
            ' gross 100.00, an exclusive service charge of 10.00, item GST 6.00 and service charge
            ' GST 0.60 give 116.60. The sum is rounded to two places with halves away from zero.
            FAmountNet = Math.Round(FAmountGross - FAmountDiscount + FAmountServiceChargeWithoutGSTAmount + FAmountGovernmentTax + FAmountBankCharge + FAmountGSTTotal, 2, MidpointRounding.AwayFromZero)

            If FIsRoundCent Then
                ' stRoundCent takes the net as text; the balance is its result minus the net, so
                ' it can be positive or negative, and the final amount then equals the rounded
                ' figure.
                FAmountCentBalance = CDbl(stRoundCent(FAmountNet.ToString)) - FAmountNet
            Else
                FAmountCentBalance = 0.0
            End If

            FAmountFinal = FAmountNet + FAmountCentBalance

        End If

        Dim myAmountFinal As Decimal = FAmountFinal

        FAmountOtherBalance = 0.0

        ' When other payments alone cover a positive final amount, or are at or below a negative
        ' one, all cash and card become change and the surplus of other payments is kept as other
        ' balance: final 50.00, other 60.00 and cash 20.00 give change 20.00 and other balance
        ' 10.00.
        If (FAmountOther >= myAmountFinal And myAmountFinal >= 0) Or (FAmountOther <= myAmountFinal And myAmountFinal < 0) Then
            FAmountChange = FAmountCash + FAmountCard
            FAmountOtherBalance = FAmountOther - myAmountFinal

        Else
            ' Otherwise all tendered amounts are pooled: final 50.00, other 30.00 and cash 40.00
            ' give change 20.00, and a short payment gives negative change.
            FAmountChange = FAmountCash + FAmountCard + FAmountOther - myAmountFinal
        End If


    End Sub

    ''' <summary>
    ''' Recomputes each item row through SmartCusCashSalesDetailCalculator and assigns GST per row
    ''' so that the row amounts add up to the rounded running total. Rows are edited through a
    ''' DataView sorted by ItemNo, which fixes the order in which rounding differences fall.
    ''' </summary>
    Private Sub DoItemGSTCalculation()


        ''''''''''''''''''''''Calculate DiscountWGST & Discount WOGST'''''''''''''''''''''''''

        Dim myDetailDataView As New DataView(FDetailTable)

        myDetailDataView.Sort = "ItemNo"

        ' Unrounded running GST and the rounded amount already given to earlier rows; handing each
        ' row only the difference spreads rounding, so three rows of 0.333 get 0.33, 0.34 and
        ' 0.33, summing to the rounded 1.00.
        Dim myCalculatedTotalGSTAmount As Decimal = 0.0
        Dim myTempTotalGSTAmount As Decimal = 0.0

        For Each myRow As DataRowView In myDetailDataView

            Dim myTempDiscount As String = String.Empty

            ' Rows with GST added on top pass their discount without GST, other rows their
            ' discount with GST, as text for the detail calculator.
            If myRow.Item("IsGstTaxExc").ToString.Equals("Y") Then
                myTempDiscount = myRow.Item("DiscountWOGST").ToString
            Else
                myTempDiscount = myRow.Item("DiscountWGST").ToString
            End If

            Dim objItemCalculator As New SmartCusCashSalesDetailCalculator(CDec(myRow.Item("PriceInput")), _
                                                                 CDec(myRow.Item("UomQty")), _
                                                                 myTempDiscount, 1, FIsGSTEnable, _
                                                                 myRow.Item("IsGstTaxExc").ToString.ToUpper.Equals("N"), _
                                                                 CDec(myRow.Item("fGstRate")), "")

            ' Discounts are written back as absolute values before the skip below, so rows without
            ' a tax code or with GST off get them too, and the reads of these columns further down
            ' see the new values.
            myRow("DiscountWGST") = Math.Abs(objItemCalculator.ItemDiscountAmountWithGST)
            myRow("DiscountWOGST") = Math.Abs(objItemCalculator.ItemDiscountAmountWithoutGST)

            ' Rows without a tax code, or all rows when GST is disabled, keep their existing
            ' fGSTAmt, totals and prices, yet still feed the sums in the constructor.
            If myRow.Item("AcGstTaxCode").ToString = String.Empty Or Not FIsGSTEnable Then
                Continue For
            End If

            Dim GSTDefaultAmount As Decimal = 0.0
            Dim GSTRates As Decimal = CDec(myRow.Item("fGstRate"))
            Dim GSTAmount As Decimal = 0.0
            Dim ItemQty As Decimal = CDec(myRow.Item("UomQty"))
            Dim isIncludeGST As Boolean = myRow.Item("IsGstTaxExc").ToString.Equals("N")

            ' If qty = -1 or negative. Amount = Minus Minus Amount = Amount + Discount
            If isIncludeGST Then
                ' Discount columns are non-negative here, so for a negative quantity adding the
                ' discount moves the negative amount toward zero: -10.00 plus 2.00 gives -8.00.
                If CDec(myRow.Item("UomQty")) < 0 Then
                    GSTDefaultAmount = objItemCalculator.ItemAmountWithGST + CDec(myRow.Item("DiscountWGST"))
                Else
                    GSTDefaultAmount = objItemCalculator.ItemAmountWithGST - CDec(myRow.Item("DiscountWGST"))
                End If

                ' Extracts the tax contained in an inclusive amount: 106.00 at a rate of 6 gives
                ' 6.00.
                GSTAmount = (GSTDefaultAmount * GSTRates) / (100 + GSTRates)
            Else   ' Exclusive Tax
                If CDec(myRow.Item("UomQty")) < 0 Then
                    GSTDefaultAmount = objItemCalculator.ItemAmountWithoutGST + CDec(myRow.Item("DiscountWOGST"))
                Else
                    GSTDefaultAmount = objItemCalculator.ItemAmountWithoutGST - CDec(myRow.Item("DiscountWOGST"))
                End If
                ' Tax added on top of an exclusive amount: 100.00 at a rate of 6 gives 6.00.
                GSTAmount = (GSTDefaultAmount * GSTRates) / 100
            End If

            GSTAmount += 0
            myCalculatedTotalGSTAmount = myCalculatedTotalGSTAmount + GSTAmount

            Dim myRoundedTotalGSTAmount As Decimal = Math.Round(myCalculatedTotalGSTAmount, 2, MidpointRounding.AwayFromZero)
            ' The row gets only the step in the rounded running total, not its own separately
            ' rounded GST.
            myRow("fGSTAmt") = myRoundedTotalGSTAmount - myTempTotalGSTAmount
            myTempTotalGSTAmount = myRoundedTotalGSTAmount

            If isIncludeGST Then
                myRow("ItemTotalWGST") = GSTDefaultAmount
                ' ItemTotal is the inclusive amount minus the row's allocated GST, so it is stated
                ' without GST just as in the exclusive branch.
                myRow("ItemTotal") = GSTDefaultAmount - myRow("fGSTAmt")

                ' Item Amount
                If CDec(myRow.Item("UomQty")) < 0 Then
                    myRow("ItemAmount") = myRow("ItemTotal") - myRow("DiscountWOGST")
                Else
                    ' ItemAmount adds the discount back to give the pre-discount amount without
                    ' GST, and subtracts it for negative quantities because the discount is stored
                    ' positive.
                    myRow("ItemAmount") = myRow("ItemTotal") + myRow("DiscountWOGST")
                End If

                ' UOM Item Price
                myRow("Price") = objItemCalculator.ItemPrice
                myRow("Discount") = Math.Abs(objItemCalculator.ItemDiscountAmount)
                myRow("PriceWGST") = objItemCalculator.ItemPriceWithGST
                myRow("DiscountWGST") = Math.Abs(objItemCalculator.ItemDiscountAmountWithGST)
                myRow("DiscountWOGST") = Math.Abs(objItemCalculator.ItemDiscountAmountWithoutGST)

            Else
                myRow("ItemTotal") = GSTDefaultAmount
                myRow("ItemTotalWGST") = GSTDefaultAmount + myRow("fGSTAmt")
                myRow("Price") = objItemCalculator.ItemPrice
                myRow("Discount") = Math.Abs(objItemCalculator.ItemDiscountAmount)
                myRow("PriceWGST") = objItemCalculator.ItemPriceWithGST
                myRow("DiscountWGST") = Math.Abs(objItemCalculator.ItemDiscountAmountWithGST)
                myRow("PriceWOGST") = Math.Abs(objItemCalculator.ItemPriceWithoutGST)

            End If

        Next

        ' Values set through DataRowView stay pending edits until EndEdit, so this commits them
        ' before the constructor's Compute sums read the table.
        For Each myRow As DataRowView In myDetailDataView
            myRow.EndEdit()
        Next


    End Sub

End Class
