' Applies a buy-X-get-Y volume discount to the lines of a sale held in TargetStockList.
' FindBarcode pulls each buy item's promotion rows from the database once per stock/UOM pair and
' caches them. DoCalculation then tags buy lines, counts buy quantity per bonus-buy number and
' prices the matching get lines. It grants get quantity to the lines with the largest per-unit
' discount, writes one AcCsdPromotionType row per grant, and marks the buy units used.
' InitTargetLocationAndDate should run before the first lookup, because its location and date feed
' the database query.
Imports SmartPOSLib

Public Class POSCarPromotionZ003VolumnDiscount
    Inherits POSPromotionBase
    Implements IPOSPromotion

    ''' <summary>
    ''' Stock/UOM pairs already queried; a pair listed here is never fetched again, even if no
    ''' promotion was found for it.
    ''' </summary>
    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Accumulated promotion rows, one per buy item and get item pairing, merged in from each
    ''' database lookup.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Distinct BonusBuyNumber/BuyQty/GetQty rows, rebuilt from the cache at the start of each
    ''' DoCalculation pass.
    ''' </summary>
    Private FPromotionProfile As DataTable
    ''' <summary>
    ''' Sent to the stored procedure as the IsMember flag, so set it before lookups. Rows already
    ''' cached are not refreshed when it changes.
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

    ''' <summary>
    ''' Builds the two empty cache tables with the column names that FindBarcode and DoCalculation
    ''' filter on.
    ''' </summary>
    Public Sub New()
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_Z003_VolumnDiscount
    End Sub

    ''' <summary>
    ''' The column names and types here must match what GetPromotionFromDB returns, since Merge
    ''' aligns rows by column name.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        'Main PromotionCache
        Me.FPromotionTableCache = New DataTable
        Me.FPromotionTableCache.Columns.Add("BuyStockID", GetType(String))
        Me.FPromotionTableCache.Columns.Add("BuyUOMID", GetType(String))
        Me.FPromotionTableCache.Columns.Add("BonusBuyNumber", GetType(String))
        Me.FPromotionTableCache.Columns.Add("BuyGroup", GetType(String))
        Me.FPromotionTableCache.Columns.Add("BuyQty", GetType(Integer))
        Me.FPromotionTableCache.Columns.Add("GetStockID", GetType(String))
        Me.FPromotionTableCache.Columns.Add("GetUOMID", GetType(String))
        Me.FPromotionTableCache.Columns.Add("GetGroup", GetType(String))
        Me.FPromotionTableCache.Columns.Add("GetQty", GetType(Integer))
        Me.FPromotionTableCache.Columns.Add("DiscountType", GetType(String))
        Me.FPromotionTableCache.Columns.Add("DiscountValue", GetType(Decimal))
        Me.FPromotionTableCache.Columns.Add("BonusBuyDescription", GetType(String))
        ' Negative cache. It records pairs that were looked up so that pairs with no promotion do
        ' not query the database again.
        Me.FStockCheckTable = New DataTable
        Me.FStockCheckTable.Columns.Add("AcStockID", GetType(String))
        Me.FStockCheckTable.Columns.Add("AcStockUOMID", GetType(String))
    End Sub

    ''' <summary>
    ''' Returns the cached promotion rows where the item is the buy item. On a cache miss it queries
    ''' the database at most once for the pair.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, ByVal bIsPriceBookExclude As Boolean) As DataRow()
        ' Lines excluded by the price book never take part in this promotion and never trigger a
        ' database lookup.
        If bIsPriceBookExclude Then Return New DataRow() {}
        ' Single quotes are doubled so that IDs containing an apostrophe stay valid inside the
        ' DataTable filter expression.
        Dim drResult() As DataRow = Me.FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") _
                                                                   & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")
        If drResult.Length = 0 Then
            Dim drCheck() As DataRow = Me.FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") _
                                                                 & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            ' Reached only when the cache has no rows for the pair; an existing check row means
            ' the pair has already been queried.
            If drCheck.Length = 0 Then
                Dim drNew As DataRow = Me.FStockCheckTable.NewRow
                drNew("AcStockID") = strStockID
                drNew("AcStockUOMID") = strUOMID
                Me.FStockCheckTable.Rows.Add(drNew)
                ' The pair is recorded before the query and merge, so a query that returns no rows
                ' still stops later lookups for it.
                Me.FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, Me.TargetLocation, Me.TargetPromotionDate))
                drResult = Me.FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")
            End If
        End If
        Return drResult
    End Function

    ''' <summary>
    ''' Runs the volume-discount stored procedure for one buy item at the given location and date
    ''' and returns its rows.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, ByVal dDate As Date) As DataTable
        Dim scmd As New SmartPOSCommand(String.Empty)
        scmd.SQL = "Exec pfPOSCarPromotionZ003VolumnDiscount @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @IsMember#s"
        scmd.SetParameter("AcLocationID", strLocationID, True)
        scmd.SetParameter("AcStockID", strStockID, True)
        scmd.SetParameter("AcStockUOMID", strUOMID, True)
        scmd.SetParameter("TargetPromotionDate", dDate)
        ' The member flag is converted to a Y/N style string before being sent to the stored
        ' procedure.
        scmd.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(Me.TargetCustomerIsMember), True)
        Return scmd.ExecuteDataTable
    End Function

    ''' <summary>
    ''' Works in three stages per bonus-buy number: price the get lines, allocate get quantity to
    ''' them, then mark the buy units consumed. The results are written to the line rows and to
    ''' AcCsdPromotionType.
    ''' </summary>
    Public Sub DoCalculation(Optional ByVal IsRecalculate As Boolean = False)
        Dim DocTable As DataTable
        Dim nGetPromoQty, nBuyPromoQty, nTotalItemPromoQtyBalance, nTotalGetPromoQty,
            nBuyQty, nGetQty, nCountBuyQty, nLineItemBuyQty, nLineItemBuyQtyAvailable,
            nLineItemPromoQty, nLiQty, nLineItemGetQtyAvailable, tmpBuyPromoPrice, tmpGetPromoPrice, tmpZ003PromoPrice As Decimal
        Dim nIndexQty As Integer


        ' Pass one: tag every live, non-refund line with the first matching bonus-buy number as
        ' its Z003BuyID, or leave the column unchanged when there is none.
        For Each dr As DataRow In TargetStockList.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If dr("IsRefund").ToString = "Y" Then Continue For
                dr.BeginEdit()
                Dim foundBarCode() As DataRow = FindBarcode(dr("StockID").ToString, dr("UOM").ToString, dr("IsPriceExclusive").ToString.Equals("Y"))
                If foundBarCode.Length > 0 Then
                    dr("Z003BuyID") = foundBarCode(0)("BonusBuyNumber").ToString
                End If
                dr.EndEdit()
            End If
        Next

        'Set Z003PromoID according to promotion table
        Using view As New DataView(Me.FPromotionTableCache)
            ' Distinct on all three columns, so one bonus-buy number with two BuyQty/GetQty
            ' combinations gives two profile rows.
            Me.PromotionProfile = view.ToTable(True, "BonusBuyNumber", "BuyQty", "GetQty")
        End Using

        ' Sums UOMQty per Z003BuyID, giving the total buy quantity per bonus-buy number in the
        ' "Sum" column.
        DocTable = GroupByMultiple(New String() {"Z003BuyID"}, "UOMQty", TargetStockList)

        nGetPromoQty = 0
        nBuyPromoQty = 0
        nTotalItemPromoQtyBalance = 0
        nTotalGetPromoQty = 0
        nIndexQty = 0
        nBuyQty = 0
        nGetQty = 0
        nCountBuyQty = 0
        nLineItemBuyQty = 0
        nLineItemBuyQtyAvailable = 0
        nLineItemPromoQty = 0
        nLiQty = 0
        nLineItemGetQtyAvailable = 0
        tmpBuyPromoPrice = 0
        tmpGetPromoPrice = 0
        tmpZ003PromoPrice = 0


        'Loop Promotion Profile
        For Each drcsproProfile As DataRow In Me.PromotionProfile.Rows
            nGetPromoQty = 0
            nCountBuyQty = 0
            tmpZ003PromoPrice = 0
            tmpBuyPromoPrice = 0
            tmpGetPromoPrice = 0


            'Get Actual Buy and Get Qty
            nBuyQty = drcsproProfile("BuyQty")
            nGetQty = drcsproProfile("GetQty")
            ' A zero or negative BuyQty is skipped, which also keeps the division below from
            ' dividing by zero.
            If nBuyQty <= 0 Then Continue For


            Dim drGroupRow As DataRow() = DocTable.Select("Z003BuyID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")

            If drGroupRow.Length > 0 Then
                nCountBuyQty = drGroupRow(0)("Sum")
                ' The number of get units is the number of whole buy sets times GetQty. For
                ' example, BuyQty 3, GetQty 1 and a summed buy quantity of 7 give Floor(7/3)*1 =
                ' 2.
                If nCountBuyQty > 0 And nCountBuyQty >= nBuyQty Then
                    nGetPromoQty = Math.Floor(nCountBuyQty / nBuyQty) * nGetQty
                Else
                    nGetPromoQty = 0

                    Continue For
                End If
            Else
                Continue For
            End If

            ' From here on, nGetPromoQty is at least 1, so GetQty is positive for the rest of this
            ' iteration.
            If nGetPromoQty < 1 Then Continue For

            'loop PromoDiscTable
            Dim drPromoDisc() As DataRow = Me.FPromotionTableCache.Select("BonusBuyNumber='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")
            ' Pass two: for every get item of this bonus buy, stamp Z003GetID on the matching
            ' non-refund lines and compute their promotional unit price.
            For Each dr In drPromoDisc
                Dim drTargetItems() As DataRow = Me.TargetStockList.Select("StockID='" & dr("GetStockID").ToString.Replace("'", "''") & "' And UOM='" & dr("GetUOMID").ToString.Replace("'", "''") & "'")
                For Each foundRow As DataRow In drTargetItems
                    If foundRow("IsRefund").ToString = "Y" Then Continue For

                    foundRow.BeginEdit()
                    ' DiscountType "P" sets a fixed price, "%" subtracts a percentage of
                    ' ItemPriceDefault, and "R" subtracts a fixed amount. Any other type leaves
                    ' Z003PromoPrice as it was.
                    foundRow("Z003GetID") = drcsproProfile("BonusBuyNumber").ToString

                    'Set PromoPrice according promotion rules
                    If dr("DiscountType") = "P" Then
                        foundRow("Z003PromoPrice") = dr("DiscountValue").ToString
                    ElseIf dr("DiscountType") = "%" Then 'Percentage
                        ' The percentage is rounded to cents away from zero before subtracting.
                        ' For example, a price of 10.00 at 15 gives 10.00 - 1.50 = 8.50.
                        foundRow("Z003PromoPrice") = CDec(foundRow("ItemPriceDefault")) - Math.Round(CDec(foundRow("ItemPriceDefault")) * CDec(dr("DiscountValue").ToString) / 100, 2, MidpointRounding.AwayFromZero)
                    ElseIf dr("DiscountType") = "R" Then 'Relative
                        foundRow("Z003PromoPrice") = CDec(foundRow("ItemPriceDefault")) - CDec(dr("DiscountValue").ToString)
                    End If
                    ' Per-unit saving from this promotion. It drives the allocation order below
                    ' and the DiscountValue of each result row.
                    foundRow("Z003DiscPerQty") = CDec(foundRow("ItemPriceDefault")) - CDec(foundRow("Z003PromoPrice").ToString)
                    foundRow.EndEdit()

                    ' After the loop these hold the last matched get line's values.
                    tmpBuyPromoPrice = foundRow("PromoPrice")
                    tmpGetPromoPrice = foundRow("ItemPriceDefault")
                    tmpZ003PromoPrice = foundRow("Z003PromoPrice")
                Next
            Next

            'continue next foreach if Pgrid1 discount > Pgrid2 discount
            If (tmpGetPromoPrice * nBuyQty) + (tmpZ003PromoPrice * nGetQty) > tmpBuyPromoPrice * (nBuyQty + nGetQty) Then
                Continue For
            End If

            ' Candidate get lines, with the largest per-unit saving first and, on ties, the
            ' highest ItemNo first.
            Dim drFilerTarget() As DataRow = Me.TargetStockList.Select("Z003GetID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "' And UOMQty > 0", "Z003DiscPerQty DESC, ItemNo DESC")

            For Each drFilterTargetItem In drFilerTarget
                nLineItemGetQtyAvailable = 0
                nLineItemPromoQty = drFilterTargetItem("UOMQty")
                nLiQty = drFilterTargetItem("ItemPromoQty")
                ' Only the part of the line not already claimed by any promotion (ItemPromoQty)
                ' can become Z003 get quantity.
                nLineItemBuyQtyAvailable = nLineItemPromoQty - nLiQty

                If nLineItemBuyQtyAvailable <= 0 Then Continue For
                ' A line that is both a buy and a get item for this plan must take its free units
                ' from its own quantity. The loop below works out how many units of the combined
                ' buy total can be get units.
                If drFilterTargetItem("Z003BuyID").ToString <> String.Empty Then
                    ' Each round reserves BuyQty units as buy and then up to GetQty units as get,
                    ' stopping when the combined total reaches nCountBuyQty. For example, a total
                    ' of 8 at 3+1 gives 2 get units, and a total of 7 gives 1.
                    nTotalItemPromoQtyBalance = nCountBuyQty
                    nIndexQty = 0
                    nTotalGetPromoQty = 0
                    nBuyPromoQty = 0
                    nLineItemBuyQty = 0

                    'Decide the PromoQty, how many can be a Buy Item how many can be a Get Item
                    Do While nTotalItemPromoQtyBalance > 0
                        If nTotalItemPromoQtyBalance / nBuyQty > 1 Then
                            nTotalItemPromoQtyBalance = nTotalItemPromoQtyBalance - nBuyQty
                            nLineItemBuyQty = nLineItemBuyQty + nBuyQty
                            nIndexQty = 0
                            While nLineItemBuyQty < nCountBuyQty
                                nIndexQty = nIndexQty + 1
                                nBuyPromoQty = nBuyPromoQty + 1
                                nLineItemBuyQty = nLineItemBuyQty + 1
                                If nIndexQty >= nGetQty Then Exit While
                            End While
                        Else
                            nTotalItemPromoQtyBalance = 0
                        End If
                    Loop

                    'For any earlier deducted GetPromoQty
                    Dim fStockGet() As DataRow = Me.TargetStockList.Select("Z003GetID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") _
                                                                           & "' And Z003BuyID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "' And Z003PromoQty > 0")

                    ' Get units already granted to lines that are both buy and get for this plan
                    ' are taken off the self-sourced allowance.
                    For Each foundGetItem As DataRow In fStockGet
                        nTotalGetPromoQty = nTotalGetPromoQty + CDec(foundGetItem("Z003PromoQty"))
                    Next

                    nBuyPromoQty = nBuyPromoQty - nTotalGetPromoQty
                    If nBuyPromoQty > 0 Then
                        'BuyPromoPrice > GetPromoPrice
                        If CDec(drFilterTargetItem("Z003PromoPrice")) < CDec(drFilterTargetItem("PromoPrice")) And nLineItemBuyQtyAvailable > 0 Then
                            ' The grant happens only when the Z003 price beats the line's current
                            ' PromoPrice. The granted quantity is the smaller of the allowance and
                            ' the line's free quantity.
                            drFilterTargetItem.BeginEdit()
                            drFilterTargetItem("Z003") = "Y"
                            If nLineItemBuyQtyAvailable >= nBuyPromoQty Then
                                drFilterTargetItem("Z003PromoQty") = nBuyPromoQty
                                nLineItemGetQtyAvailable = nBuyPromoQty
                                'Promotion Result
                                Dim drRes As DataRow
                                drRes = Me.AcCsdPromotionType.NewRow
                                drRes("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                                drRes("DocumentNo") = drFilterTargetItem("DocumentNo").ToString
                                drRes("ItemNo") = drFilterTargetItem("ItemNo").ToString
                                ' Total saving for the granted units, which is the per-unit
                                ' difference times the quantity, rounded to 2 decimals.
                                drRes("DiscountValue") = Math.Round(CDec(drFilterTargetItem("Z003DiscPerQty")) * nBuyPromoQty, 2) 'after - before discount price
                                drRes("AcPromotionSettingID") = "Z003"
                                'Fill up Bonus buy number (PromotionPlanID)
                                Dim drr() As DataRow = Me.FPromotionTableCache.Select("BonusBuyNumber='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                                drRes("PromotionPlanID") = drr(0)("BonusBuyNumber")
                                drRes("PromotionSchID") = drr(0)("BonusBuyDescription")
                                drRes("PromotionBatchID") = nBuyPromoQty.ToString
                                Me.AcCsdPromotionType.Rows.Add(drRes)
                            Else
                                drFilterTargetItem("Z003PromoQty") = nLineItemBuyQtyAvailable
                                nLineItemGetQtyAvailable = nLineItemBuyQtyAvailable
                                'Promotion Result
                                Dim drRes As DataRow
                                drRes = Me.AcCsdPromotionType.NewRow
                                drRes("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                                drRes("DocumentNo") = drFilterTargetItem("DocumentNo").ToString
                                drRes("ItemNo") = drFilterTargetItem("ItemNo").ToString
                                drRes("DiscountValue") = Math.Round(CDec(drFilterTargetItem("Z003DiscPerQty")) * nLineItemBuyQtyAvailable, 2) 'after - before discount price
                                drRes("AcPromotionSettingID") = "Z003"
                                'Fill up Bonus buy number (PromotionPlanID)
                                Dim drr() As DataRow = Me.FPromotionTableCache.Select("BonusBuyNumber='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                                drRes("PromotionPlanID") = drr(0)("BonusBuyNumber")
                                drRes("PromotionSchID") = drr(0)("BonusBuyDescription")
                                drRes("PromotionBatchID") = nLineItemBuyQtyAvailable.ToString
                                Me.AcCsdPromotionType.Rows.Add(drRes)
                            End If

                            'Calculate Z003PromoQty
                            drFilterTargetItem("ItemPromoQty") = CDec(drFilterTargetItem("Z003PromoQty")) + CDec(drFilterTargetItem("Z004PromoQty")) _
                                                                 + CDec(drFilterTargetItem("Z004TierPromoQty")) + CDec(drFilterTargetItem("Z005PromoQty")) _
                                                                 + CDec(drFilterTargetItem("Z006PromoQty")) + CDec(drFilterTargetItem("Z006BuyQty"))
                            drFilterTargetItem.EndEdit()
                            ' ItemPromoQty was recomputed just above as the sum of all promotion
                            ' quantity columns, so other promotions see these units as taken. The
                            ' granted units are then removed from the plan's remaining get
                            ' allowance.
                            nGetPromoQty = nGetPromoQty - nLineItemGetQtyAvailable
                        End If
                    End If
                Else
                    'BuyPromoPrice > GetPromoPrice
                    If CDec(drFilterTargetItem("Z003PromoPrice")) < CDec(drFilterTargetItem("PromoPrice")) And nLineItemBuyQtyAvailable > 0 Then
                        ' Plain get line: it receives up to the remaining nGetPromoQty, limited by
                        ' its free quantity.
                        drFilterTargetItem.BeginEdit()
                        drFilterTargetItem("Z003") = "Y"
                        ' When the whole remaining allowance fits on this line, the allowance
                        ' drops to zero and the loop ends after this line.
                        If nLineItemBuyQtyAvailable >= nGetPromoQty Then
                            drFilterTargetItem("Z003PromoQty") = nGetPromoQty
                            nLineItemGetQtyAvailable = nGetPromoQty
                            'Promotion Result
                            Dim drRes As DataRow
                            drRes = Me.AcCsdPromotionType.NewRow
                            drRes("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                            drRes("DocumentNo") = drFilterTargetItem("DocumentNo").ToString
                            drRes("ItemNo") = drFilterTargetItem("ItemNo").ToString
                            drRes("DiscountValue") = Math.Round(CDec(drFilterTargetItem("Z003DiscPerQty")) * nGetPromoQty, 2) 'after - before discount price
                            drRes("AcPromotionSettingID") = "Z003"
                            'Fill up Bonus buy number (PromotionPlanID)
                            Dim drr() As DataRow = Me.FPromotionTableCache.Select("BonusBuyNumber='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                            drRes("PromotionPlanID") = drr(0)("BonusBuyNumber")
                            drRes("PromotionSchID") = drr(0)("BonusBuyDescription")
                            drRes("PromotionBatchID") = nGetPromoQty.ToString
                            Me.AcCsdPromotionType.Rows.Add(drRes)
                            nGetPromoQty = 0
                        Else
                            drFilterTargetItem("Z003PromoQty") = nLineItemBuyQtyAvailable
                            nLineItemGetQtyAvailable = nLineItemBuyQtyAvailable
                            nGetPromoQty = nGetPromoQty - nLineItemBuyQtyAvailable
                            'Promotion Result
                            Dim drRes As DataRow
                            drRes = Me.AcCsdPromotionType.NewRow
                            drRes("AcCSDPromotionTypeID") = System.Guid.NewGuid.ToString
                            drRes("DocumentNo") = drFilterTargetItem("DocumentNo").ToString
                            drRes("ItemNo") = drFilterTargetItem("ItemNo").ToString
                            ' Same result row as above, sized to the part of the allowance this
                            ' line could absorb.
                            drRes("DiscountValue") = Math.Round(CDec(drFilterTargetItem("Z003DiscPerQty")) * nLineItemBuyQtyAvailable, 2) 'after - before discount price
                            drRes("AcPromotionSettingID") = "Z003"
                            'Fill up Bonus buy number (PromotionPlanID)
                            Dim drr() As DataRow = Me.FPromotionTableCache.Select("BonusBuyNumber='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                            drRes("PromotionPlanID") = drr(0)("BonusBuyNumber")
                            drRes("PromotionSchID") = drr(0)("BonusBuyDescription")
                            drRes("PromotionBatchID") = nLineItemBuyQtyAvailable.ToString
                            Me.AcCsdPromotionType.Rows.Add(drRes)
                        End If

                        'Calculate Z003PromoQty
                        drFilterTargetItem("ItemPromoQty") = CDec(drFilterTargetItem("Z003PromoQty")) + CDec(drFilterTargetItem("Z004PromoQty")) _
                                                             + CDec(drFilterTargetItem("Z004TierPromoQty")) + CDec(drFilterTargetItem("Z005PromoQty")) + CDec(drFilterTargetItem("Z006PromoQty")) + CDec(drFilterTargetItem("Z006BuyQty"))
                        drFilterTargetItem.EndEdit()
                    End If
                End If

                ' The allowance is spent once it reaches zero, so lower-ranked get lines receive
                ' nothing.
                If nGetPromoQty <= 0 Then Exit For
            Next

            ' Pass three: total get units granted for this plan across all lines, including any
            ' Z003PromoQty left from earlier passes.
            Dim drZ003Getids As DataRow() = Me.TargetStockList.Select("Z003GetID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "' And Z003PromoQty > 0")
            Dim nZ003PromoQty As Decimal = 0
            For Each foundGetItem As DataRow In drZ003Getids
                nZ003PromoQty = nZ003PromoQty + CDec(foundGetItem("Z003PromoQty"))
            Next

            If nZ003PromoQty > 0 Then
                ' Each set of nGetQty granted get units consumes nBuyQty buy units. Example: 2 get
                ' units at buy 3 get 1 mark 6 buy units.
                Dim nBuyableQty As Decimal = Math.Ceiling(nZ003PromoQty / nGetQty) * nBuyQty
                ' Buy lines are consumed from the highest PriceInput down, with ties broken by the
                ' lowest ItemNo.
                Dim drZ003BuyIDs As DataRow() = Me.TargetStockList.Select("Z003BuyID='" & drcsproProfile("BonusBuyNumber").ToString.Replace("'", "''") & "'", "PriceInput DESC, ItemNo ASC")

                For Each drZ003BuyID As DataRow In drZ003BuyIDs
                    drZ003BuyID.BeginEdit()
                    ' Each buy line is charged up to its UOMQty until the required buy units are
                    ' covered.
                    If CDec(drZ003BuyID("UOMQty")) >= nBuyableQty Then
                        drZ003BuyID("Z003BuyQty") = nBuyableQty
                        nBuyableQty = 0
                    Else
                        drZ003BuyID("Z003BuyQty") = CDec(drZ003BuyID("UOMQty"))
                        nBuyableQty = nBuyableQty - CDec(drZ003BuyID("UOMQty"))
                    End If

                    ' Recomputed with Z003BuyQty included, so a line used as both buy and get
                    ' counts both roles toward its claimed quantity.
                    drZ003BuyID("ItemPromoQty") = CDec(drZ003BuyID("Z003PromoQty")) + CDec(drZ003BuyID("Z003BuyQty")) + CDec(drZ003BuyID("Z004PromoQty")) _
                                                          + CDec(drZ003BuyID("Z004TierPromoQty")) + CDec(drZ003BuyID("Z005PromoQty")) + CDec(drZ003BuyID("Z006PromoQty")) + CDec(drZ003BuyID("Z006BuyQty"))
                    drZ003BuyID.EndEdit()

                    If nBuyableQty <= 0 Then Exit For
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets the location and date passed to the stored procedure. Pairs already recorded in
    ''' StockCheckTable are not queried again after these change.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        Me.TargetLocation = tarLocation
        Me.TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Returns the distinct values of the group columns, each with the sum of the aggregate column
    ''' over matching source rows. SumBalance starts equal to Sum.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, _
                           ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            'getting distinct values for group column
            Dim dtGroup = dv.ToTable(True, sGroupByColumns)

            'adding columns for the sum
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))

            'looping thru distinct values for the group, summing it
            Dim drArr() As DataRow = dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
            ' Only rows whose first group column is not empty get a Sum. Rows for empty group
            ' values keep a null Sum.
            For Each dr As DataRow In drArr

                ' Builds an AND-joined equality filter on every group column, with apostrophes
                ' doubled, such as "Z003BuyID = 'X' ".
                Dim sFilter = New System.Text.StringBuilder
                For i As Integer = 0 To sGroupByColumns.Length - 1
                    sFilter.Append(sGroupByColumns(i))
                    sFilter.Append(" = '")
                    sFilter.Append(dr(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    sFilter.Append("' ")
                    If i < sGroupByColumns.Length - 1 Then sFilter.Append(" AND ")
                Next

                ' Compute runs the Sum aggregate over the source rows matching the filter for this
                ' group.
                dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sFilter.ToString)
                dr("SumBalance") = dr("Sum")
            Next
            Return dtGroup
        End Using
    End Function
End Class
