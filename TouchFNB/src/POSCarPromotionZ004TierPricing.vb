''' <summary>
''' Z004 tier pricing. Lines are grouped by stock, UOM, price-exclusive flag and default price. The
''' cheapest tier whose Quantity the group reaches is applied to each line of that group.
''' Units are taken back from Z003 and Z005 where the tier is cheaper.
''' </summary>
Public Class POSCarPromotionZ004TierPricing
    Inherits POSPromotionBase
    Implements IPOSPromotion

    ''' <summary>
    ''' Marks stock/UOM pairs already queried, so a pair with no tiers is not fetched again.
    ''' </summary>
    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Tier rows from the database; one stock/UOM can have several, each with its own Quantity and
    ''' PromoPrice.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Private FPromotionProfile As DataTable
    ''' <summary>
    ''' Sent as the member flag; it is not part of the cache key, so cached pairs keep the rows read
    ''' under the earlier value.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean

    Public Property StockCheckTable As DataTable
        Get
            Return FStockCheckTable
        End Get
        Set(value As DataTable)
            FStockCheckTable = value
        End Set
    End Property

    ''' <summary>
    ''' A replacement table needs the columns built in InitPromotionTableCache, which FindBarcode
    ''' and DoCalculation read by name.
    ''' </summary>
    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    Public Property PromotionProfile As DataTable
        Get
            Return FPromotionProfile
        End Get
        Set(value As DataTable)
            FPromotionProfile = value
        End Set
    End Property

    Public Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property

    Public Sub New()
        IPOSPromotion_InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub IPOSPromotion_InitPromotionType() Implements IPOSPromotion.InitPromotionType
        ' Reports the Z004 quantity-discount type, the same value the quantity-discount class
        ' sets.
        PromotionType = POSPromotionBase.PromotionTypes.Promotion_Z004_QuantityDiscount
    End Sub

    Private Sub InitPromotionTableCache()
        FPromotionTableCache = New DataTable()
        FPromotionTableCache.Columns.Add("AcStockID", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("AcStockUOMID", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("PromoPrice", System.Type.GetType("System.Decimal"))
        FPromotionTableCache.Columns.Add("Quantity", System.Type.GetType("System.Int32"))
        FPromotionTableCache.Columns.Add("BonusBuyNumber", System.Type.GetType("System.String"))
        FPromotionTableCache.Columns.Add("BonusBuyDescription", System.Type.GetType("System.String"))

        FStockCheckTable = New DataTable()
        FStockCheckTable.Columns.Add("AcStockID", System.Type.GetType("System.String"))
        FStockCheckTable.Columns.Add("AcStockUOMID", System.Type.GetType("System.String"))
    End Sub

    ''' <summary>
    ''' Returns the pair's tier rows with the lowest PromoPrice first, or an empty array for
    ''' price-exclusive items; the pair is recorded in FStockCheckTable before the database read, so
    ''' an empty result is not queried again.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, ByVal bIsPriceBookExclude As Boolean, ByVal fPOSPrice As Decimal) As DataRow()
        If bIsPriceBookExclude Then Return New DataRow() {}
        Dim drF() As DataRow
        Dim drNew As DataRow
        Dim drCheck() As DataRow

        drF = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice ASC")

        'Not in CacheTable.. Get From DB, insert to Cache Table
        If drF.Length = 0 Then
            'No Cache
            drCheck = FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            If drCheck.Length = 0 Then
                'First time need get from DB
                drNew = FStockCheckTable.NewRow
                drNew("AcStockID") = strStockID
                drNew("AcStockUOMID") = strUOMID

                FStockCheckTable.Rows.Add(drNew)

                'Read From DB
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate, fPOSPrice))

                'Find again..
                drF = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice ASC")
            Else
                'Earlier Check..; It's already no promotion
            End If
        End If

        ' For a pair fetched here, the rows reflect the fPOSPrice of this first call; later calls
        ' with another price reuse them.
        Return drF
    End Function

    ''' <summary>
    ''' Runs the tier stored procedure with the location and date from InitTargetLocationAndDate,
    ''' the POS price and the member flag, and returns its result table for merging.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, dDate As Date, ByVal fPOSPrice As Decimal) As DataTable
        Dim cmdGet As SmartPOSCommand = New SmartPOSCommand(String.Empty)

        cmdGet.SQL = "Exec pfPOSCarPromotionZ004TierPricing @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @TargetPOSPrice#n, @IsMember#s"
        cmdGet.SetParameter("AcLocationID", strLocationID, True)
        cmdGet.SetParameter("AcStockID", strStockID, True)
        cmdGet.SetParameter("AcStockUOMID", strUOMID, True)
        cmdGet.SetParameter("TargetPromotionDate", dDate)
        cmdGet.SetParameter("TargetPOSPrice", fPOSPrice)
        cmdGet.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)

        Return cmdGet.ExecuteDataTable
    End Function

    ''' <summary>
    ''' For each group of matching sale lines, the group's summed quantity picks one tier from
    ''' FindBarcode's rows, and that tier price is applied to each qualifying line of the group.
    ''' </summary>
    Public Sub DoCalculation()
        Dim dt As DataTable
        Dim dQtyCal As Decimal
        Dim dUOMQty As Decimal
        Dim dAvailable As Decimal
        Dim dPromoQty As Decimal


        Dim strGroup() As String
        ' An upper bound of 3 gives four grouping columns.
        ReDim strGroup(3)

        strGroup(0) = "StockID"
        strGroup(1) = "UOM"
        strGroup(2) = "IsPriceExclusive"
        strGroup(3) = "ItemPriceDefault"



        'try Quantity DISCOUNT
        dt = GroupByMultiple(strGroup, "UOMQty", TargetStockList)

        dQtyCal = 0
        dUOMQty = 0
        dAvailable = 0
        dPromoQty = 0

        Dim drPromo() As DataRow
        Dim drCheck() As DataRow

        ' Each group is one stock, UOM, price-exclusive flag and default price; refund lines are
        ' left out of its Sum.
        For Each drCall As DataRow In dt.Rows
            dQtyCal = drCall.Item("Sum")

            ' The group's default price is passed as the POS price, and the tiers come back
            ' cheapest first.
            drPromo = FindBarcode(drCall.Item("StockID").ToString, drCall.Item("UOM").ToString, drCall.Item("IsPriceExclusive").ToString.Equals("Y"), drCall.Item("ItemPriceDefault"))

            ' Tiers are tried from the lowest PromoPrice up, and the first whose Quantity the
            ' group reaches is used: with tiers of 10 at 3.00 and 5 at 3.50, a group of 6 skips
            ' the first and takes 3.50.
            For Each drW As DataRow In drPromo
                If dQtyCal < CDec(drW.Item("Quantity")) Then
                    'Do Nothing as not enough qty,given promotion
                Else

                    'Apply AMEND restriction

                    drCheck = TargetStockList.Select("StockID='" & drCall.Item("StockID").ToString.Replace("'", "''") & "' And UOM='" & drCall.Item("UOM").ToString.Replace("'", "''") & "' And IsPriceExclusive='" & drCall.Item("IsPriceExclusive").ToString.Replace("'", "''") & "' And ItemPriceDefault='" & drCall.Item("ItemPriceDefault").ToString.Replace("'", "''") & "' And IsRefund='N' And UOMQty > 0", "ItemNo DESC")

                    ' Lines are visited highest ItemNo first, limited to non-refund lines with a
                    ' positive UOMQty that match all four group values.
                    For Each drEV As DataRow In drCheck
                        dUOMQty = drEV.Item("UOMQty")
                        dPromoQty = drEV.Item("ItemPromoQty")

                        ' ItemPromoQty sums every profile's quantity, so this is the line's
                        ' unclaimed part.
                        dAvailable = dUOMQty - dPromoQty


                        ' Z003 units are taken back only if the tier is below both the Z003 price
                        ' and the line's PromoPrice: the profile is listed once in
                        ' PromoRecalculateList, its units return to dAvailable and its quantity
                        ' becomes zero. Z005 below is handled the same way.
                        If CDec(drEV.Item("Z003PromoQty")) > 0 And CDec(drW("PromoPrice")) < CDec(drEV.Item("Z003PromoPrice")) And CDec(drW("PromoPrice")) < CDec(drEV.Item("PromoPrice")) Then
                            Dim drRow() As DataRow
                            drRow = PromoRecalculateList.Select("ProfileID='Z003'")
                            If drRow.Length = 0 Then
                                Dim drNew As DataRow

                                drNew = PromoRecalculateList.NewRow
                                drNew("ProfileID") = "Z003"
                                PromoRecalculateList.Rows.Add(drNew)
                            End If

                            dAvailable += CDec(drEV.Item("Z003PromoQty"))

                            drEV.BeginEdit()
                            drEV.Item("Z003PromoQty") = 0
                            drEV.EndEdit()
                        End If

                        If CDec(drEV.Item("Z005PromoQty")) > 0 And CDec(drW("PromoPrice")) < CDec(drEV.Item("Z005PromoPrice")) And CDec(drW("PromoPrice")) < CDec(drEV.Item("PromoPrice")) Then
                            Dim drRow() As DataRow
                            drRow = PromoRecalculateList.Select("ProfileID='Z005'")
                            If drRow.Length = 0 Then
                                Dim drNew As DataRow

                                drNew = PromoRecalculateList.NewRow
                                drNew("ProfileID") = "Z005"
                                PromoRecalculateList.Rows.Add(drNew)
                            End If

                            dAvailable += CDec(drEV.Item("Z005PromoQty"))

                            drEV.BeginEdit()
                            drEV.Item("Z005PromoQty") = 0
                            drEV.EndEdit()
                        End If

                        ' Both take-backs also require the tier to be below PromoPrice, so a line
                        ' that gives units back also passes the price part of this test.
                        If CDec(drW("PromoPrice")) < CDec(drEV.Item("PromoPrice")) And dAvailable > 0 Then
                            'Apply all

                            drEV.BeginEdit()

                            drEV.Item("Z004Tier") = "Y"
                            drEV.Item("Z004TierPromoPrice") = CDec(drW("PromoPrice"))
                            ' The per-unit saving is measured from the line's default price: a
                            ' default of 5.00 and a tier of 3.50 give 1.50.
                            drEV.Item("Z004TierDiscPerQty") = CDec(drEV.Item("ItemPriceDefault")) - CDec(drW("PromoPrice"))
                            ' This replaces any earlier tier quantity rather than adding to it; a
                            ' 4-unit line with 1 unit held by Z006 gets 3.
                            drEV.Item("Z004TierPromoQty") = dAvailable

                            'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                            'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                            drEV.Item("ItemPromoQty") = CDec(drEV.Item("Z003PromoQty")) + CDec(drEV.Item("Z003BuyQty")) + CDec(drEV.Item("Z004PromoQty")) + CDec(drEV.Item("Z004TierPromoQty")) + CDec(drEV.Item("Z005PromoQty")) + CDec(drEV.Item("Z006PromoQty")) + CDec(drEV.Item("Z006BuyQty"))
                            'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                            'RECAL Promo Qty on Promo ONLY --> END OF EDIT
                            drEV.EndEdit()

                            'DISCOUNT
                            'DISCOUNT
                            Dim drIns As DataRow
                            ' One AcCsdPromotionType row for each line the tier is applied to,
                            ' with the plan and schedule IDs taken from the chosen tier row.
                            drIns = AcCsdPromotionType.NewRow

                            drIns("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                            drIns("DocumentNo") = drEV.Item("DocumentNo").ToString
                            drIns("ItemNo") = drEV.Item("ItemNo").ToString

                            ' Based on the units claimed by the tier; the line's UomQty is stored
                            ' as the batch ID. Example: 1.50 x 4 gives 6.00.
                            drIns("DiscountValue") = Math.Round(CDec(drEV.Item("Z004TierDiscPerQty")) * CDec(drEV.Item("Z004TierPromoQty")), 2)
                            drIns("AcPromotionSettingID") = "Z004Tier"
                            drIns("PromotionPlanID") = drW.Item("BonusBuyNumber").ToString
                            drIns("PromotionSchID") = drW.Item("BonusBuyDescription").ToString
                            drIns("PromotionBatchID") = drEV.Item("UomQty").ToString

                            AcCsdPromotionType.Rows.Add(drIns)

                            'DISCOUNT
                            'DISCOUNT
                        End If
                    Next

                    ' Only the first tier the group reaches is used, even if none of its lines
                    ' passed the price test.
                    Exit For
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Sets the location and date that GetPromotionFromDB sends, so it needs to run before
    ''' DoCalculation first queries a pair.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(ByVal tarLocation As String, ByVal tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Groups rows like the quantity-discount class does, except that refund lines are left out of
    ''' each Sum and an empty Sum becomes 0.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))
            ' {0} takes the first grouping column, here StockID, so groups with an empty or null
            ' StockID get no Sum and it stays null.
            For Each dr As DataRow In dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
                Dim filter As New System.Text.StringBuilder()
                For i As Integer = 0 To sGroupByColumns.Length - 1
                    filter.Append(sGroupByColumns(i))
                    filter.Append(" = '")
                    filter.Append(dr(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    filter.Append("' ")
                    If (i < sGroupByColumns.Length - 1) Then filter.Append(" AND ")
                Next

                ' With refunds left out, a group that holds only refund lines matches no rows.
                filter.Append(" AND IsRefund='N' ")

                dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), filter.ToString())
                ' Compute returns DBNull when no rows match; setting 0 keeps dQtyCal numeric and
                ' below any positive tier Quantity.
                If (dr("Sum").ToString = String.Empty) Then dr("Sum") = 0
                dr("SumBalance") = dr("Sum")

            Next
            Return dtGroup
        End Using
    End Function
End Class
