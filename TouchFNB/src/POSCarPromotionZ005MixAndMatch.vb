''' <summary>
''' Applies a mix-and-match offer to the lines of a sale: buying a set quantity of tagged items
''' earns discounted units on matching "get" items. DoCalculation first tags each line with an offer
''' through FindBarcode. FindBarcode answers from an in-memory offer cache and fills it from a
''' stored procedure once per stock and UOM pair, tracked in the stock-check table. GroupByMultiple
''' then totals the tagged quantities per offer. The method works out each offer's discounted units,
''' prices the get lines, and gives the units to the largest per-unit saving first, writing a
''' promotion-type record per changed line.
''' </summary>
Public Class POSCarPromotionZ005MixAndMatch
    Inherits POSPromotionBase
    Implements IPOSPromotion

    ''' <summary>
    ''' Holds one row per stock and UOM pair already sent to the database, so a pair that has no
    ''' offer is not queried again.
    ''' </summary>
    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Holds offer rows merged from every lookup, one row per buy item and get item pairing, in the
    ''' columns built by InitPromotionTableCache.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Rebuilt on each DoCalculation as the distinct BonusBuyNumber, BuyQty and GetQty combinations
    ''' in the cache, so an offer appears once per distinct quantity pair.
    ''' </summary>
    Private FPromotionProfile As DataTable
    ''' <summary>
    ''' Sent to the stored procedure as a Y/N flag. It takes effect only for pairs not yet looked
    ''' up, because the cache is keyed by stock and UOM alone.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean

    Public Property StockCheckTable As DataTable
        Get
            Return FStockCheckTable
        End Get
        Set(ByVal Value As DataTable)
            FStockCheckTable = Value
        End Set
    End Property

    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(ByVal Value As DataTable)
            FPromotionTableCache = Value
        End Set
    End Property

    Public Property PromotionProfile As DataTable
        Get
            Return FPromotionProfile
        End Get
        Set(ByVal Value As DataTable)
            FPromotionProfile = Value
        End Set
    End Property

    Public Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(ByVal Value As Boolean)
            FTargetCustomerIsMember = Value
        End Set
    End Property

    ''' <summary>
    ''' Both tables must exist before FindBarcode runs, since it calls Select on them straight away.
    ''' </summary>
    Public Sub New()
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_Z005_MixAndMatch
    End Sub

    ''' <summary>
    ''' Any replacement assigned through PromotionTableCache or StockCheckTable needs these same
    ''' column names, because the Select filters and DoCalculation read them by name.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        FPromotionTableCache = New DataTable
        FPromotionTableCache.Columns.Add("BuyStockID", GetType(String))
        FPromotionTableCache.Columns.Add("BuyUOMID", GetType(String))
        FPromotionTableCache.Columns.Add("BonusBuyNumber", GetType(String))
        FPromotionTableCache.Columns.Add("BuyGroup", GetType(String))
        FPromotionTableCache.Columns.Add("BuyQty", GetType(Integer))
        FPromotionTableCache.Columns.Add("GetStockID", GetType(String))
        FPromotionTableCache.Columns.Add("GetUOMID", GetType(String))
        FPromotionTableCache.Columns.Add("GetGroup", GetType(String))
        FPromotionTableCache.Columns.Add("GetQty", GetType(Integer))
        FPromotionTableCache.Columns.Add("DiscountType", GetType(String))
        FPromotionTableCache.Columns.Add("DiscountValue", GetType(Decimal))
        FPromotionTableCache.Columns.Add("BonusBuyDescription", GetType(String))

        FStockCheckTable = New DataTable()
        FStockCheckTable.Columns.Add("AcStockID", GetType(String))
        FStockCheckTable.Columns.Add("AcStockUOMID", GetType(String))
    End Sub

    ''' <summary>
    ''' Returns the cached offer rows whose buy side matches the stock and UOM.
    ''' Price-book-excluded items get none.
    ''' </summary>
    Public Function FindBarcode(strStockID As String, strUOMID As String, bIsPriceBookExclude As Boolean) As DataRow()
        If bIsPriceBookExclude Then Return New DataRow() {}
        ' Single quotes are doubled so a stock or UOM code holding a quote stays a valid DataTable
        ' filter literal.
        Dim arr() As DataRow = FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")

        ' A cache miss means either the pair was never fetched or it was fetched and has no offer;
        ' the stock-check table tells the two apart.
        If arr.Length = 0 Then
            Dim stockCheck() As DataRow = FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")

            ' The pair is recorded before the fetch, so an empty database result still stops later
            ' calls from querying again.
            If stockCheck.Length = 0 Then
                Dim stockRow As DataRow = FStockCheckTable.NewRow()
                stockRow("AcStockID") = strStockID
                stockRow("AcStockUOMID") = strUOMID
                FStockCheckTable.Rows.Add(stockRow)

                ' Merge appends the fetched rows to the cache, and the select is rerun to return
                ' only this pair's rows.
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate))
                arr = FPromotionTableCache.Select("BuyStockID='" & strStockID.Replace("'", "''") & "' And BuyUOMID='" & strUOMID.Replace("'", "''") & "'")
            End If
        End If

        Return arr
    End Function

    ''' <summary>
    ''' Reads TargetLocation and TargetPromotionDate, so InitTargetLocationAndDate has to run before
    ''' the first lookup.
    ''' </summary>
    Private Function GetPromotionFromDB(strStockID As String, strUOMID As String, strLocationID As String, dDate As DateTime) As DataTable
        Dim cmd As New SmartPOSCommand(String.Empty)
        cmd.SQL = "Exec pfPOSCarPromotionZ005MixAndMatch @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @IsMember#s"
        cmd.SetParameter("AcLocationID", strLocationID, True)
        cmd.SetParameter("AcStockID", strStockID, True)
        cmd.SetParameter("AcStockUOMID", strUOMID, True)
        cmd.SetParameter("TargetPromotionDate", dDate)
        cmd.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)
        Return cmd.ExecuteDataTable()
    End Function

    ''' <summary>
    ''' Runs in two stages. It first tags every live sale line with the offer its stock can qualify
    ''' for, then, for each offer, computes the discounted units earned and spreads them over that
    ''' offer's get lines.
    ''' </summary>
    Public Sub DoCalculation()
        For Each dr As DataRow In TargetStockList.Rows
            ' A deleted row's values cannot be read, so the state check has to come before the
            ' IsRefund lookup.
            If dr.RowState = DataRowState.Deleted Then
                Continue For
            End If

            If dr("IsRefund").ToString() = "Y" Then
                Continue For
            End If

            dr.BeginEdit()
            Dim arr() As DataRow = FindBarcode(dr("StockID").ToString(), dr("UOM").ToString(), dr("IsPriceExclusive").ToString.Equals("Y"))

            If arr.Length > 0 Then
                ' Only the first matching offer is kept, so a stock and UOM that belongs to
                ' several offers counts toward just one buy group.
                dr("Z005BuyID") = arr(0)("BonusBuyNumber").ToString()
            End If
            dr.EndEdit()
        Next

        '=== To check promotion planing condition ===
        Using dv As New DataView(FPromotionTableCache)
            FPromotionProfile = dv.ToTable(True, "BonusBuyNumber", "BuyQty", "GetQty")
        End Using

        ' Yields one row per Z005BuyID with that group's total UOMQty in Sum. This is how many buy
        ' units each offer has in the sale.
        Dim groupTable As DataTable = GroupByMultiple({"Z005BuyID"}, "UOMQty", TargetStockList)
        Dim UOMQty As Decimal = 0.0
        Dim targetBuyQty As Decimal = 0.0
        Dim UOMQtyUse As Decimal = 0.0
        Dim getCounter As Integer = 0
        Dim targetGetQty As Decimal = 0.0
        Dim AppliedQty As Decimal = 0.0
        Dim currentSetQty As Decimal = 0.0
        Dim z005PromoQty As Decimal = 0.0
        Dim realPromoQty As Decimal = 0.0

        Dim changedQty As Decimal = 0.0
        Dim leftAvailableQty As Decimal = 0.0
        Dim leftPromoQty As Decimal = 0.0

        For Each pr As DataRow In PromotionProfile.Rows
            UOMQty = 0.0
            currentSetQty = 0.0
            targetBuyQty = pr("BuyQty")
            targetGetQty = pr("GetQty")

            ' A zero or negative buy quantity would make the set division below meaningless, so
            ' such offers are skipped.
            If targetBuyQty <= 0 Then
                Continue For
            End If

            Dim Rows() As DataRow = groupTable.Select("Z005BuyID='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")

            If Rows.Length > 0 Then
                currentSetQty = Rows(0)("Sum")

                If currentSetQty > 0 And currentSetQty >= targetBuyQty Then
                    ' The number of whole sets times the get quantity. For example, buy 3 get 1
                    ' with 7 units tagged gives Floor(7/3)=2 sets, so 2 discounted units.
                    UOMQty = Math.Floor(currentSetQty / targetBuyQty) * targetGetQty
                Else
                    UOMQty = 0.0
                End If
            End If

            If UOMQty >= 1 Then
                ' Every cache row of the offer is visited, so a get item listed under several buy
                ' items is priced once per row. The last row processed sets the final price.
                Dim arrGroup() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")

                For Each r As DataRow In arrGroup
                    Dim rowTarget() As DataRow = TargetStockList.Select("StockID='" & r("GetStockID").ToString.Replace("'", "''") & "' And UOM='" & r("GetUOMID").ToString.Replace("'", "''") & "'")

                    For Each dr As DataRow In rowTarget
                        If dr("IsRefund").ToString() = "Y" Then
                            Continue For
                        End If

                        dr.BeginEdit()
                        dr("Z005GetID") = pr("BonusBuyNumber").ToString()

                        ' P sets a fixed promo price, % takes a percentage off the default price,
                        ' and R takes a fixed amount off it. For example, a 10.00 item at 15%
                        ' becomes 10.00 - 1.50 = 8.50. Any other type leaves Z005PromoPrice as it
                        ' was.
                        If (r("DiscountType") = "P") Then
                            dr("Z005PromoPrice") = r("DiscountValue").ToString()
                        ElseIf (r("DiscountType") = "%") Then
                            dr("Z005PromoPrice") = CDec(dr("ItemPriceDefault")) - Math.Round((CDec(dr("ItemPriceDefault")) * CDec(r("DiscountValue").ToString())) / 100, 2, MidpointRounding.AwayFromZero)
                        ElseIf (r("DiscountType") = "R") Then
                            dr("Z005PromoPrice") = CDec(dr("ItemPriceDefault")) - CDec(r("DiscountValue").ToString())
                        End If

                        ' The per-unit saving is kept so the get lines can be ranked and the
                        ' record's discount value can be computed.
                        dr("Z005DiscPerQty") = CDec(dr("ItemPriceDefault")) - CDec(dr("Z005PromoPrice").ToString())
                        dr.EndEdit()
                    Next
                Next

                ' Lines are ordered by largest saving per unit, then highest ItemNo, so the
                ' limited discounted units go where they save the most.
                Dim rows2() As DataRow = TargetStockList.Select("Z005GetID='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "' And UOMQty > 0", "Z005DiscPerQty DESC, ItemNo DESC")

                For Each dr As DataRow In rows2
                    changedQty = 0.0
                    UOMQtyUse = CDec(dr("UOMQty"))
                    realPromoQty = CDec(dr("ItemPromoQty"))
                    ' Units on this line not already taken by any promotion, going by
                    ' ItemPromoQty.
                    leftPromoQty = UOMQtyUse - realPromoQty

                    ' When this offer beats a line's Z003 price, the Z003 units are released back
                    ' to this offer. Z003 is queued once in PromoRecalculateList so it can be
                    ' worked out again.
                    If CDec(dr("Z003PromoQty")) > 0 And CDec(dr("Z005PromoPrice")) < CDec(dr("Z003PromoPrice")) Then
                        Dim arr4() As DataRow = PromoRecalculateList.Select("ProfileID='Z003'")

                        If arr4.Length = 0 Then
                            Dim promoRecalRow As DataRow = PromoRecalculateList.NewRow()
                            promoRecalRow("ProfileID") = "Z003"
                            PromoRecalculateList.Rows.Add(promoRecalRow)
                        End If

                        leftPromoQty = leftPromoQty + CDec(dr("Z003PromoQty"))
                        dr.BeginEdit()
                        dr("Z003PromoQty") = 0
                        dr.EndEdit()
                    End If

                    ' Nothing is left on this line to discount, so the next ranked line is tried
                    ' with the same remaining units.
                    If leftPromoQty <= 0 Then
                        Continue For
                    End If

                    ' The line is both a buy and a get item of this offer. Buy and discounted
                    ' units then come from one pool, so the earned units are recounted here rather
                    ' than taken from UOMQty.
                    If dr("Z005BuyID").ToString() = pr("BonusBuyNumber").ToString() Then
                        AppliedQty = currentSetQty
                        getCounter = 0
                        z005PromoQty = 0.0
                        leftAvailableQty = 0.0

                        ' Each pass uses one buy set and then gives up to GetQty units while the
                        ' running total stays under the pool. With buy 2 get 1 and a pool of 6,
                        ' the passes give 1 and 1 and then stop, because 2/2 is not above 1. That
                        ' totals 2 units.
                        While AppliedQty > 0
                            If AppliedQty / targetBuyQty > 1 Then
                                AppliedQty = AppliedQty - targetBuyQty
                                leftAvailableQty = leftAvailableQty + targetBuyQty
                                getCounter = 0

                                While leftAvailableQty < currentSetQty
                                    getCounter = getCounter + 1
                                    z005PromoQty = z005PromoQty + 1
                                    leftAvailableQty = leftAvailableQty + 1

                                    If getCounter >= targetGetQty Then
                                        Exit While
                                    End If
                                End While
                            Else
                                AppliedQty = 0.0
                            End If

                        End While

                        ' Discounted units already placed on lines that are both buy and get items
                        ' of this offer are subtracted, so the same set is not rewarded twice.
                        Dim rowz005 As DataRow() = TargetStockList.Select("Z005GetID='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "' And Z005BuyID='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "' And Z005PromoQty > 0")
                        Dim z005RealPromoQty As Decimal = 0.0

                        For Each drz005 As DataRow In rowz005
                            z005RealPromoQty = z005RealPromoQty + CDec(drz005("Z005PromoQty"))
                        Next

                        z005PromoQty = z005PromoQty - z005RealPromoQty

                        If z005PromoQty > 0 Then
                            ' The offer applies only when its price is below the line's current
                            ' PromoPrice.
                            If CDec(dr("Z005PromoPrice")) < CDec(dr("PromoPrice")) Then
                                dr.BeginEdit()
                                dr("Z005") = "Y"

                                ' The line takes the smaller of its free units and the units still
                                ' owed.
                                If leftPromoQty >= z005PromoQty Then
                                    dr("Z005PromoQty") = z005PromoQty
                                    changedQty = z005PromoQty

                                    Dim drPType1 As DataRow = AcCsdPromotionType.NewRow()
                                    drPType1("AcCSDPromotionTypeID") = System.Guid.NewGuid().ToString()
                                    drPType1("DocumentNo") = dr("DocumentNo").ToString()
                                    drPType1("ItemNo") = dr("ItemNo").ToString()
                                    ' Math.Round with no mode rounds a decimal half to even.
                                    drPType1("DiscountValue") = Math.Round(CDec(dr("Z005DiscPerQty")) * z005PromoQty, 2)
                                    drPType1("AcPromotionSettingID") = "Z005"

                                    ' PromotionProfile is built from the cache, so this offer
                                    ' always has at least one cache row and index 0 exists.
                                    Dim arr111() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")
                                    drPType1("PromotionPlanID") = arr111(0)("BonusBuyNumber")
                                    drPType1("PromotionSchID") = arr111(0)("BonusBuyDescription")
                                    drPType1("PromotionBatchID") = z005PromoQty.ToString()
                                    AcCsdPromotionType.Rows.Add(drPType1)
                                Else
                                    dr("Z005PromoQty") = leftPromoQty
                                    changedQty = leftPromoQty

                                    Dim drPType1 As DataRow = AcCsdPromotionType.NewRow()
                                    drPType1("AcCSDPromotionTypeID") = System.Guid.NewGuid().ToString()
                                    drPType1("DocumentNo") = dr("DocumentNo").ToString()
                                    drPType1("ItemNo") = dr("ItemNo").ToString()
                                    drPType1("DiscountValue") = Math.Round(CDec(dr("Z005DiscPerQty")) * leftPromoQty, 2)
                                    drPType1("AcPromotionSettingID") = "Z005"

                                    Dim arr111() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")
                                    drPType1("PromotionPlanID") = arr111(0)("BonusBuyNumber")
                                    drPType1("PromotionSchID") = arr111(0)("BonusBuyDescription")
                                    drPType1("PromotionBatchID") = leftPromoQty.ToString()
                                    AcCsdPromotionType.Rows.Add(drPType1)
                                End If

                                ' ItemPromoQty is rebuilt from every promotion's quantity columns,
                                ' so later promotions and later lines see the units this one used.
                                dr("ItemPromoQty") = CDec(dr("Z003PromoQty")) + CDec(dr("Z003BuyQty")) + CDec(dr("Z004PromoQty")) + CDec(dr("Z004TierPromoQty")) + CDec(dr("Z005PromoQty")) + CDec(dr("Z006PromoQty")) + CDec(dr("Z006BuyQty"))
                                dr.EndEdit()
                                ' Leaves UOMQty at zero or above, since the units given never
                                ' exceed the earned count.
                                UOMQty = UOMQty - changedQty
                            End If
                        End If
                    Else
                        ' A plain get line draws from the offer's earned units in UOMQty, taking
                        ' all of them or what the line has free, whichever is less.
                        If CDec(dr("Z005PromoPrice")) < CDec(dr("PromoPrice")) Then
                            dr.BeginEdit()
                            dr("Z005") = "Y"

                            If leftPromoQty >= UOMQty Then
                                dr("Z005PromoQty") = UOMQty
                                changedQty = UOMQty

                                Dim drPType1 As DataRow = AcCsdPromotionType.NewRow()
                                drPType1("AcCSDPromotionTypeID") = System.Guid.NewGuid().ToString()
                                drPType1("DocumentNo") = dr("DocumentNo").ToString()
                                drPType1("ItemNo") = dr("ItemNo").ToString()
                                drPType1("DiscountValue") = Math.Round(CDec(dr("Z005DiscPerQty")) * UOMQty, 2)
                                drPType1("AcPromotionSettingID") = "Z005"

                                Dim arr111() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")
                                drPType1("PromotionPlanID") = arr111(0)("BonusBuyNumber")
                                drPType1("PromotionSchID") = arr111(0)("BonusBuyDescription")
                                drPType1("PromotionBatchID") = UOMQty.ToString()
                                AcCsdPromotionType.Rows.Add(drPType1)

                                UOMQty = 0.0
                            Else
                                dr("Z005PromoQty") = leftPromoQty
                                changedQty = leftPromoQty
                                UOMQty = UOMQty - leftPromoQty

                                Dim drPType1 As DataRow = AcCsdPromotionType.NewRow()
                                drPType1("AcCSDPromotionTypeID") = System.Guid.NewGuid().ToString()
                                drPType1("DocumentNo") = dr("DocumentNo").ToString()
                                drPType1("ItemNo") = dr("ItemNo").ToString()
                                drPType1("DiscountValue") = Math.Round(CDec(dr("Z005DiscPerQty")) * leftPromoQty, 2)
                                drPType1("AcPromotionSettingID") = "Z005"

                                Dim arr111() As DataRow = FPromotionTableCache.Select("BonusBuyNumber='" & pr("BonusBuyNumber").ToString().Replace("'", "''") & "'")
                                drPType1("PromotionPlanID") = arr111(0)("BonusBuyNumber")
                                drPType1("PromotionSchID") = arr111(0)("BonusBuyDescription")
                                drPType1("PromotionBatchID") = leftPromoQty.ToString()
                                AcCsdPromotionType.Rows.Add(drPType1)
                            End If

                            dr("ItemPromoQty") = CDec(dr("Z003PromoQty")) + CDec(dr("Z003BuyQty")) + CDec(dr("Z004PromoQty")) + CDec(dr("Z004TierPromoQty")) + CDec(dr("Z005PromoQty")) + CDec(dr("Z006PromoQty")) + CDec(dr("Z006BuyQty"))
                            dr.EndEdit()
                        End If
                    End If

                    ' Stops handing out units once the earned count is used up. The lines still
                    ' unreached keep their Z005GetID and price but get no quantity.
                    If UOMQty <= 0 Then
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Must be called before DoCalculation, because every database lookup takes its location and
    ''' date from here.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    ''' <summary>
    ''' Builds distinct value rows for the group columns and adds the sum of the aggregate column
    ''' for each one. SumBalance starts as a copy of Sum.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns As String(), ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            Dim dtGroup As DataTable = dv.ToTable(True, sGroupByColumns)
            dtGroup.Columns.Add("Sum", GetType(Decimal))
            dtGroup.Columns.Add("SumBalance", GetType(Decimal))

            ' The column array is passed as the format's argument array, so {0} becomes the first
            ' group column. Rows with an empty key are left out and keep a null Sum.
            Dim Rows() As DataRow = dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))

            For Each dr As DataRow In Rows
                Dim sFilter As New Text.StringBuilder

                For i As Int32 = 0 To sGroupByColumns.Length - 1
                    sFilter.Append(sGroupByColumns(i))
                    sFilter.Append(" = '")
                    sFilter.Append(dr(sGroupByColumns(i)).ToString.Replace("'", "''"))
                    sFilter.Append("' ")
                    If i < sGroupByColumns.Length - 1 Then sFilter.Append(" AND ")
                Next

                ' The filter joins every group column with AND, quoting each value with quotes
                ' doubled, and Compute totals only the source rows that match it.
                dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sFilter.ToString)
                dr("SumBalance") = dr("Sum")
            Next

            Return dtGroup
        End Using
    End Function
End Class
