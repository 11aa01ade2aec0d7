Imports System.Text


''' <summary>
''' Works out the automatic Z007 coupon discounts for the bill lines in TargetStockList. Each line's
''' share goes into Z007AutoFixDiscAmt, and one row per share is written to AcCSDPromotionType under
''' the setting ID "Z007Auto".
''' </summary>
Public Class POSCarPromotionZ007Coupon : Inherits POSPromotionBase
    Implements IPOSPromotion
    ''' <summary>
    ''' Holds the stock and UOM pairs already looked up, so FindBarcode queries the database at most
    ''' once per pair.
    ''' </summary>
    Private FStockCheckTable As DataTable
    ''' <summary>
    ''' Holds the promotion rows merged from the database. Its columns are set up in
    ''' InitPromotionTableCache.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Private FPromotionProfile As DataTable
    ''' <summary>
    ''' Sent as the IsMember argument to each promotion procedure, so member-only promotions depend
    ''' on it.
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
    ''' Builds both tables empty, so FindBarcode can select from them and merge into them without
    ''' null checks.
    ''' </summary>
    Public Sub New()
        'the promotion type
        InitPromotionType()

        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = POSPromotionBase.PromotionTypes.Promotion_Z007_Coupon
    End Sub

    Private Sub InitPromotionTableCache()
        FPromotionTableCache = New DataTable
        ' Columns added without a type are strings. Only DiscountValue, MaxLimit and MinValue are
        ' Decimal, so only those compare as numbers.
        FPromotionTableCache.Columns.Add("BonusBuyNumber")
        FPromotionTableCache.Columns.Add("GetStockID")          'free item stock id
        FPromotionTableCache.Columns.Add("GetUOMID")           'free item uom
        FPromotionTableCache.Columns.Add("GetGroup")
        FPromotionTableCache.Columns.Add("DiscountType")
        FPromotionTableCache.Columns.Add("DiscountValue", GetType(Decimal))
        FPromotionTableCache.Columns.Add("MaxLimit", GetType(Decimal))
        FPromotionTableCache.Columns.Add("MinValue", GetType(Decimal))
        FPromotionTableCache.Columns.Add("BonusBuyDescription")
        FPromotionTableCache.Columns.Add("BuyStockID")
        FPromotionTableCache.Columns.Add("BuyUOMID")

        FStockCheckTable = New DataTable
        FStockCheckTable.Columns.Add("AcStockID")
        FStockCheckTable.Columns.Add("AcStockUOMID")        'trading uom
    End Sub

    ''' <summary>
    ''' Returns the cached promotion rows for a stock and UOM, or an empty array when there are
    ''' none. Apostrophes are doubled so IDs that contain them still form a valid filter.
    ''' </summary>
    Public Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, bIsPriceBookExclude As Boolean) As DataRow()
        'search the cache first
        Dim aryPromotionDataRow As DataRow() = FPromotionTableCache.Select("BuyStockID='" + strStockID.Replace("'", "''") + "' And BuyUOMID='" + strUOMID.Replace("'", "''") + "'")
        ' When bIsPriceBookExclude is set, only the cache is searched and the database is never
        ' queried.
        If aryPromotionDataRow.Length = 0 And Not bIsPriceBookExclude Then  'no such promotion in cache, search for the database if its part of the promotion profile
            'make this voucher promotion into the price book scope
            'if found in the price book list, then no need to find this voucher promotion
            Dim aryQueriedBefore As DataRow() = FStockCheckTable.Select("AcStockID='" + strStockID.Replace("'", "''") + "' And AcStockUOMID='" + strUOMID.Replace("'", "''") + "'")
            If aryQueriedBefore.Length = 0 Then 'stock mapped check before
                'add the new stock check
                Dim drStockCheck As DataRow = FStockCheckTable.NewRow
                ' The pair is recorded before the query, so a stock with no promotion is not
                ' queried again on later calls.
                drStockCheck("AcStockID") = strStockID
                drStockCheck("AcStockUOMID") = strUOMID
                FStockCheckTable.Rows.Add(drStockCheck)
                'query this stock for the promotion, if available, found merge into the promotion cache
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate))

                'search from the cache again
                aryPromotionDataRow = FPromotionTableCache.Select("BuyStockID='" + strStockID.Replace("'", "''") + "' And BuyUOMID='" + strUOMID.Replace("'", "''") + "'")
            End If
        End If

        Return aryPromotionDataRow
    End Function

    ''' <summary>
    ''' Runs the all-stock procedure for the location, date and member flag, and returns its rows
    ''' for merging into the cache.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, ByVal strLocationID As String, ByVal dDate As Date) As DataTable
        Dim spc As SmartPOSCommand = New SmartPOSCommand(String.Empty)
        spc.SQL = "Exec pfPOSCarPromotionZ007CouponAllStock @AcLocationID#s, @TargetPromotionDate#d, @IsMember#s"
        spc.SetParameter("AcLocationID", strLocationID, True)
        spc.SetParameter("TargetPromotionDate", dDate)
        spc.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)

        Return spc.ExecuteDataTable
    End Function


#Region "Promotion Calculation"
    '   Auto Z007 --- Buy Items A B C .. and get fixed pirce discount
    '   Auto Z007 Store Wide --- Buy X amount and get fixed pirce discount
    '   Get normal discount From Z007, but the voucher value should be insert here to make sure it can be used in rate calculation
    '   Auto Z007 Non Coexist Only
    '   Scenario
    '       Buy Item B get 2X voucher discount (non exclusive)
    '       Pay By Non Co Exist Voucher + Coupon
    '       Voucher: non coexist only
    '       Voucher percentage like X (50%)
    '       Item A: price = 150 ; item total = 4 * 150 = 600
    '       Target Amount value is 50 (5 X)
    '       System will give 5X and 10X as the discount
    '       ********This is a special case. we need to calculate the sutaible discount
    '       As Above Item A amount value = 600, 
    '       There will be 2 rounds of discount given to the item A. In the first round, there is 5X discout given and the amount value is 600 - 5X
    '       In the second round, there is 10X discount given and the amount value is 600 - 5X - 10X
    '       If with the pay by non coexist othe vouchers, only the fixed price discount will be effect, but system should follow the Z007 setting to split the discount between each item. So it cannot get the first item amount value and system to give allocated discoount (the real situation is item ame value = 600, client want only 5X discount available to redeem, the left is reserved for the non co exist other voucher)
    '       The lowest round, ... the last one, shoule be the real discount value that user want to use.
    '       So the voucher value for the auto z007 with non co exist voucher check will always be the last round voucher value.
    '       In the first round item A discount 5X is inserted and wait for the second round, update the voucher value at the second round


    'This function is to calculation the promotion amount that can be used on this bill
    Public Sub DoCalculation()

        ' The bill header's NetAmount is the starting amount every promotion is qualified against.
        Dim dr As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim dclBillNetAmount As Decimal = dr("NetAmount")
        'redeem item summary cannot become trading dataset source, so no need to minus the back the negative amount discount in that table
        'trading summary table replace method
        If TargetStockList.Rows.Count > 0 Then
            ' Refund lines have a negative ItemTotal, so subtracting their sum raises the net. For
            ' example, a net of 500 with a -100 refund line gives 600. Compute returns DBNull when
            ' no line matches, and its ToString is empty, which is what the next line checks.
            Dim strRefundTotal = TargetStockList.Compute("Sum(ItemTotal)", "ItemTotal<0")
            If strRefundTotal.ToString <> String.Empty Then dclBillNetAmount = dclBillNetAmount - CDec(strRefundTotal)
        End If
        'for Auto Z007 (not include Store Wide) with non co exist process
        'get all the Z007 vouchers that has been redeemed from the transaction
        Dim aryAcZ007RedemDataRow = AcCsdPromotionType.Select("AcPromotionSettingID='Z007'")
        For Each aryRowAcCsdPromotionType In aryAcZ007RedemDataRow
            ' Reading a field of a deleted row throws, so deleted redemptions are skipped before
            ' their values are read.
            If Not aryRowAcCsdPromotionType.RowState = DataRowState.Deleted Then
                'if the stock id under this free discount items is refunded, exclude it from auto z007 calculation
                If Not TargetStockList.Select("ItemNo='" & aryRowAcCsdPromotionType("ItemNo").ToString & "' And IsRefund='Y'").Length > 0 Then
                    dclBillNetAmount = dclBillNetAmount + CDec(aryRowAcCsdPromotionType("DiscountValue"))
                End If
            End If
        Next

        'First Calculation Z007 auto with non co exist voucher check
        'Get All Promotion base on the bill net amount
        Dim spcTestPromotion = New SmartPOSCommand(String.Empty)
        ' Each returned row pairs a promotion with one get stock and UOM, together with its
        ' discount settings.
        spcTestPromotion.SQL = "Exec pfPOSCarPromotionZ007CouponAllStock @AcLocationID#s, @TargetPromotionDate#d, @IsMember#s, @BillAmount#n"
        spcTestPromotion.SetParameter("AcLocationID", TargetLocation, True)
        spcTestPromotion.SetParameter("TargetPromotionDate", TargetPromotionDate)
        spcTestPromotion.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)
        spcTestPromotion.SetParameter("BillAmount", dclBillNetAmount)
        Dim AllPromotionProfileTable = spcTestPromotion.ExecuteDataTable

        'price book exclusive
        Dim spcnew As New SmartPOSCommand("SELECT a.BonusBuyNumber, b.AcStockID, b.AcStockUOMID, b.AcStockBrandID, b.AcStockGroupID, b.AcStockCategoryID FROM AcINCardVoucherPlanM a JOIN AcINCardVoucherPlanRedeemExcludeStockAs b ON a.AcINCardVoucherPlanMID = b.AcINCardVoucherPlanMID")
        Dim dtExclusive As DataTable = spcnew.ExecuteDataTable
        ' Shared by both passes and cleared for each line, so one line's brand, group or category
        ' never carries over to the next.
        Dim brand, grp, cat As String
        brand = String.Empty
        grp = String.Empty
        cat = String.Empty

        ' Item-based promotions are calculated before the store-wide ones. The store-wide
        ' non-coexist check at 516 reads the "Z007Auto" rows this pass adds, so swapping the two
        ' passes changes which store-wide promotions are skipped.
        If AllPromotionProfileTable.Rows.Count > 0 Then
            'not to include 'STOREWIDE' voucher promotions
            Dim dTotalDiscountFixPrice As Decimal = 0
            Dim dActualDiscountFixPrice As Decimal = 0
            Dim dActualDiscountLimit As Decimal = 0
            Dim dDivNetAmount As Decimal = 0
            Dim dActualDivDiscountFixPrice As Decimal = 0
            Dim dividend As Decimal = 0
            Dim strPromotionID As String = String.Empty
            Dim strBonusBuyDescription As String = String.Empty
            Dim strDiscountType As String = String.Empty
            Dim MyStockList As DataRow()

            'Separate the Fixed Price Promotion and Percentage Promotion
            'Calculate the Fixed Price Promotion First
            'calculate the each setting of promotion
            Using dvwTestPromotion As New DataView(AllPromotionProfileTable)

                'calculation of each promotion
                Dim dtbPromoProfile As DataTable = dvwTestPromotion.ToTable(True, "BonusBuyNumber", "MaxLimit", "MinValue", "IsNonCoExist")
                For Each tbPromoRow As DataRow In dtbPromoProfile.Rows

                    Dim bIsExclude As Boolean = False

                    'reset the total discount value for every promotion calculation
                    dTotalDiscountFixPrice = 0
                    dividend = 0
                    dActualDiscountFixPrice = 0
                    dActualDiscountLimit = 0
                    dActualDivDiscountFixPrice = 0
                    'get the promotion id
                    strPromotionID = tbPromoRow("BonusBuyNumber").ToString
                    ' An empty BonusBuyNumber is skipped. A null one also reads as empty text.
                    If strPromotionID = String.Empty Then Continue For
                    'check if the bill net amount is below the min value of the promotion
                    'if the bill net amount lower than the promotion min purchase amount, brandly skip it
                    If dclBillNetAmount < CDec(tbPromoRow("MinValue")) Then Continue For

                    'non co exist voucher check
                    '---- for autoz007, this is an AND check ------
                    'if customer bring a non co exist + coexist voucher, then do not give this promotion
                    'if customer bring a non co exist voucher only, give this non co exist promotion
                    If tbPromoRow("IsNonCoExist").ToString = "Y" Then
                        ' A non-coexist promotion is skipped when a non-coexist Z007 voucher for a
                        ' different plan is already on the bill. A non-coexist voucher of its own
                        ' plan does not block it.
                        Dim arySpecialZ007 = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007' And VoucherNonCoExists='Y' And PromotionPlanID<>'" + strPromotionID.Replace("'", "''") + "'")
                        If arySpecialZ007.Length > 0 Then Continue For
                    End If

                    ' Every line has Z007Auto reset to N and is set back to Y only if it qualifies
                    ' for this promotion. The flag therefore describes only the promotion being
                    ' calculated, and the rounds below select their lines by it.
                    For Each aryRowTargetStockItemList As DataRow In TargetStockList.Rows
                        If Not aryRowTargetStockItemList.RowState = DataRowState.Deleted Then
                            aryRowTargetStockItemList.BeginEdit()
                            'reset the auto Z007 to no
                            aryRowTargetStockItemList("Z007Auto") = "N"
                            ' Only lines with a positive total can qualify. Refund and zero lines
                            ' are never flagged and never get a share.
                            If CDec(aryRowTargetStockItemList("ItemTotal")) > 0 Then
                                bIsExclude = False

                                brand = String.Empty
                                grp = String.Empty
                                cat = String.Empty
                                Dim exclusionRows As DataRow() = dtExclusive.Select("BonusBuyNumber='" & strPromotionID.Replace("'", "''") & "'")
                                ' Brand, group and category are looked up only when this promotion
                                ' has exclusion rows. That costs one AcStkAll query per line for
                                ' each such promotion.
                                If exclusionRows.Length > 0 Then

                                    '-----------------------------------
                                    Dim Scc As SmartPOSCommand
                                    Dim dtt As DataTable
                                    Scc = New SmartPOSCommand("SELECT Brand, Grp,Category FROM AcStkAll WHERE Code = @AcStockID#s AND Uom = @AcStockUOMID#s")
                                    Scc.SetParameter("AcStockID", aryRowTargetStockItemList("StockID").ToString, True)
                                    Scc.SetParameter("AcStockUOMID", aryRowTargetStockItemList("UOM").ToString, True)
                                    dtt = Scc.ExecuteDataTable
                                    If dtt.Rows.Count > 0 Then
                                        brand = dtt.Rows(0).Item("Brand").ToString
                                        grp = dtt.Rows(0).Item("Grp").ToString
                                        cat = dtt.Rows(0).Item("Category").ToString
                                    End If
                                    '-----------------------------------


                                    If dtExclusive.Select("BonusBuyNumber='" & strPromotionID.Replace("'", "''") & "' And AcStockID = '" & aryRowTargetStockItemList("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & aryRowTargetStockItemList("UOM").ToString.Replace("'", "''") & "'").Length > 0 Then
                                        bIsExclude = True
                                    ElseIf dtExclusive.Select("BonusBuyNumber='" & strPromotionID.Replace("'", "''") & "' And AcStockBrandID='" & brand.Replace("'", "''") & "'").Length > 0 Then
                                        bIsExclude = True
                                    ElseIf dtExclusive.Select("BonusBuyNumber='" & strPromotionID.Replace("'", "''") & "' And AcStockCategoryID='" & cat.Replace("'", "''") & "'").Length > 0 Then
                                        bIsExclude = True
                                    ElseIf dtExclusive.Select("BonusBuyNumber='" & strPromotionID.Replace("'", "''") & "' And AcStockGroupID='" & grp.Replace("'", "''") & "'").Length > 0 Then
                                        bIsExclude = True
                                    End If
                                End If
                                '-----------------------------------------
                                If Not bIsExclude Then
                                    'Group the condition item accroding to the promotion
                                    MyStockList = AllPromotionProfileTable.Select("GetStockID='" & aryRowTargetStockItemList("StockID").ToString.Replace("'", "''") & "' And GetUOMID='" & aryRowTargetStockItemList("UOM").ToString.Replace("'", "''") & "' And BonusBuyNumber = '" & strPromotionID.Replace("'", "''") & "'")
                                    'get the sum of each condition items
                                    If MyStockList.Length > 0 Then
                                        ' The line counts at its value before the Z007 fixed
                                        ' discount. For example, an ItemTotal of 130 with a
                                        ' Z007FixDiscAmt of 20 adds 150.
                                        dTotalDiscountFixPrice += CDec(aryRowTargetStockItemList("ItemTotal")) + CDec(aryRowTargetStockItemList("Z007FixDiscAmt"))
                                        aryRowTargetStockItemList("Z007Auto") = "Y"
                                    End If
                                End If
                            End If
                            aryRowTargetStockItemList.EndEdit()
                        End If
                    Next

                    'get the fixed amount of this promotion with multiple time of discount allow 
                    If dTotalDiscountFixPrice < CDec(tbPromoRow("MinValue")) Then Continue For
                    'get the total round of divident
                    dividend = Math.Floor(dTotalDiscountFixPrice / CDec(tbPromoRow("MinValue")))
                    ' The round count is capped at MaxLimit.
                    If dividend > CDec(tbPromoRow("MaxLimit")) Then         'limit should -1 based on qty line (allow discount times)
                        dividend = tbPromoRow("MaxLimit")
                    End If

                    'get the scheme setting (% or fix price)
                    'get the fixed price amount for one time only
                    If dividend > 0 Then
                        ' Discount value, type and description are read from the first profile row
                        ' of the promotion only.
                        Dim TargetPromotionSettingRow1 = AllPromotionProfileTable.Select("BonusBuyNumber='" + strPromotionID.Replace("'", "''") + "'")
                        If TargetPromotionSettingRow1.Length > 0 Then
                            dActualDiscountFixPrice = TargetPromotionSettingRow1(0)("DiscountValue")
                            ' The full voucher value is kept here. It is the numerator of every
                            ' share and is stored as VoucherValue on each allocation row.
                            dActualDiscountLimit = dActualDiscountFixPrice
                            strBonusBuyDescription = TargetPromotionSettingRow1(0)("BonusBuyDescription").ToString
                            strDiscountType = TargetPromotionSettingRow1(0)("DiscountType").ToString
                        End If
                    End If

                    ' Each round spreads one more full voucher value over the same flagged lines,
                    ' so MaxLimit also caps the total discount. For example, 3 rounds of a 50
                    ' voucher give up to 150.
                    While dividend > 0
                        ' The share loops use up the remaining amount, so it is set back to the
                        ' full voucher value at the start of every round.
                        dActualDiscountFixPrice = dActualDiscountLimit
                        'debug: from the bill front view, the first filter will always be net amount total >0 (target amount)
                        Dim Z007TargetStockList = TargetStockList.Select("Z007Auto='Y'")
                        Dim strVoucherStockID As String = String.Empty
                        Dim strVoucherStockIDUOM As String = String.Empty
                        'sub query z007 voucher discount stock id and uom
                        Dim spcZ007Voucher As SmartPOSCommand = New SmartPOSCommand("SELECT AcStockID,AcStockUOMID FROM AcCARPromoBuyItems WHERE BonusBuyNumber=@BonusBuyNumber#s")
                        spcZ007Voucher.SetParameter("BonusBuyNumber", strPromotionID, True)
                        Dim dtbZ007Voucher As DataTable = spcZ007Voucher.ExecuteDataTable
                        If dtbZ007Voucher.Rows.Count > 0 Then
                            strVoucherStockID = dtbZ007Voucher.Rows(0)("AcStockID").ToString
                            strVoucherStockIDUOM = dtbZ007Voucher.Rows(0)("AcStockUOMID").ToString
                        End If
                        ' Percentage type uses each line's value before Z007 discounts, rounded to
                        ' 2 places away from zero. For example, 150 at 10% gives 15.00, and 33.33
                        ' at 10% gives 3.33. The base does not shrink between rounds, so 3 rounds
                        ' give the same 15.00 three times.
                        If strDiscountType = "%" Then
                            'every product will have max percentage value
                            'first round calculation will be the highest value
                            'strVoucherStockID , contains condition item
                            For Each aryRow In Z007TargetStockList
                                ' A percentage of zero gives no discount, so the loop ends at
                                ' once.
                                If dActualDiscountFixPrice = 0 Then Exit For
                                'no give discount for qty line in minus
                                If CDec(aryRow("UomQty")) < 0 Then Continue For
                                aryRow.BeginEdit()
                                ' A null Z007AutoFixDiscAmt turns into empty text, so it is set to
                                ' 0 before the value is added.
                                If aryRow("Z007AutoFixDiscAmt").ToString = String.Empty Then aryRow("Z007AutoFixDiscAmt") = 0
                                dDivNetAmount = CDec(aryRow("ItemTotal")) + CDec(aryRow("Z007FixDiscAmt"))

                                'update this row fix discount value base on real addOn discount
                                aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + Math.Round((dDivNetAmount * dActualDiscountFixPrice) / 100, 2, MidpointRounding.AwayFromZero)

                                'insert the promotion setting for this row
                                Dim dtrAcPromoDet As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                                dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                ' This uses the same rounded formula as the line increment above,
                                ' so the row total and the allocation rows agree.
                                dtrAcPromoDet("DiscountValue") = Math.Round((dDivNetAmount * dActualDiscountFixPrice) / 100, 2, MidpointRounding.AwayFromZero)
                                ' "Z007Auto" keeps these rows apart from redeemed "Z007" rows.
                                ' Only "Z007" rows are added back to the net at 151, and the
                                ' store-wide check looks for "Z007Auto".
                                dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                dtrAcPromoDet("PromotionPlanID") = strPromotionID
                                dtrAcPromoDet("PromotionSchID") = strBonusBuyDescription
                                dtrAcPromoDet("PromotionBatchID") = String.Empty
                                dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                ' VoucherValue holds the full voucher value of one round, not this
                                ' line's share.
                                dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                ' The promotion's non-coexist flag is copied onto the row so the
                                ' checks at 221 and 516 can find it.
                                dtrAcPromoDet("VoucherNonCoExists") = tbPromoRow("IsNonCoExist").ToString
                                frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(dtrAcPromoDet)
                                aryRow.EndEdit()

                            Next
                        Else
                            'AMOUNT
                            'every product will have the share discount value
                            'strVoucherStockID , contains condition item
                            For Each aryRow In Z007TargetStockList
                                If dActualDiscountFixPrice = 0 Then Exit For
                                'no give discount for qty line in minus
                                If CDec(aryRow("UomQty")) < 0 Then Continue For
                                aryRow.BeginEdit()
                                If aryRow("Z007AutoFixDiscAmt").ToString = String.Empty Then aryRow("Z007AutoFixDiscAmt") = 0
                                dDivNetAmount = CDec(aryRow("ItemTotal")) + CDec(aryRow("Z007FixDiscAmt"))

                                'share amount 
                                dActualDivDiscountFixPrice = Math.Round((dActualDiscountLimit / dTotalDiscountFixPrice) * dDivNetAmount, 2, MidpointRounding.AwayFromZero)
                                ' The share is capped at what is still left, so the lines of one
                                ' round never get more than the voucher value in total.
                                If dActualDiscountFixPrice < dActualDivDiscountFixPrice Then dActualDivDiscountFixPrice = dActualDiscountFixPrice
                                If dActualDivDiscountFixPrice > 0 Then
                                    ' Whatever this line takes is subtracted from what remains for
                                    ' the following lines.
                                    dActualDiscountFixPrice = dActualDiscountFixPrice - dActualDivDiscountFixPrice
                                    'update this row fix discount value base on real addOn discount
                                    aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dActualDivDiscountFixPrice
                                    'insert the promotion setting for this row
                                    Dim dtrAcPromoDet As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                                    dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                    dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                    dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                    dtrAcPromoDet("DiscountValue") = dActualDivDiscountFixPrice
                                    dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                    dtrAcPromoDet("PromotionPlanID") = strPromotionID
                                    dtrAcPromoDet("PromotionSchID") = strBonusBuyDescription
                                    dtrAcPromoDet("PromotionBatchID") = String.Empty
                                    dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                    dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                    dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                    dtrAcPromoDet("VoucherNonCoExists") = tbPromoRow("IsNonCoExist").ToString
                                    frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(dtrAcPromoDet)
                                End If

                                aryRow.EndEdit()
                                'update this row fix discount value and insert the promotion setting data row for this row

                            Next
                            'for the rest of discount that cannot be share merge to the first one to take all 
                            If dActualDiscountFixPrice > 0 Then
                                'insert the line first
                                dActualDivDiscountFixPrice = dActualDiscountFixPrice
                                For Each aryRow In Z007TargetStockList
                                    'no give discount for qty line in minus
                                    If dActualDiscountFixPrice <= 0 Then Exit For
                                    If CDec(aryRow("UomQty")) < 0 Then Continue For
                                    aryRow.BeginEdit()
                                    dActualDivDiscountFixPrice = dActualDiscountFixPrice
                                    'check the left over discount value can pass to the current item
                                    Dim dItemNetAfterDisc As Decimal = CDec(aryRow("ItemTotal")) - CDec(aryRow("Z007AutoFixDiscAmt")) - CDec(aryRow("Z007FixDiscAmt"))
                                    If dActualDivDiscountFixPrice > dItemNetAfterDisc Then
                                        dActualDiscountFixPrice = dActualDiscountFixPrice - dItemNetAfterDisc
                                        'update this row fix discount value base on real addOn discount
                                        aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dItemNetAfterDisc

                                        'these no need to change because it is a share mechanism the value already wrong, leave the wrong value inside
                                        'insert the promotion setting for this row
                                        Dim autoPromoRows As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & aryRow("ItemNo").ToString & "' And AcPromotionSettingID='Z007Auto' And PromotionPlanID='" & strPromotionID.Replace("'", "''") & "'")
                                        If autoPromoRows.Length > 0 Then
                                            For Each row As DataRow In autoPromoRows
                                                row.BeginEdit()
                                                row("DiscountValue") = CDec(row("DiscountValue")) + dItemNetAfterDisc
                                                row.EndEdit()
                                                Exit For
                                            Next
                                        Else
                                            Dim dtrAcPromoDet As DataRow = AcCsdPromotionType.NewRow
                                            dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                            dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                            dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                            dtrAcPromoDet("DiscountValue") = dItemNetAfterDisc
                                            dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                            dtrAcPromoDet("PromotionPlanID") = strPromotionID
                                            dtrAcPromoDet("PromotionSchID") = strBonusBuyDescription
                                            dtrAcPromoDet("PromotionBatchID") = String.Empty
                                            dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                            dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                            dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                            dtrAcPromoDet("VoucherNonCoExists") = tbPromoRow("IsNonCoExist").ToString
                                            AcCsdPromotionType.Rows.Add(dtrAcPromoDet)
                                        End If
                                    Else
                                        dActualDiscountFixPrice = dActualDiscountFixPrice - dActualDivDiscountFixPrice
                                        'update this row fix discount value base on real addOn discount
                                        aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dActualDivDiscountFixPrice

                                        'these no need to change because it is a share mechanism the value already wrong, leave the wrong value inside
                                        'insert the promotion setting for this row
                                        Dim autoPromoRows As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & aryRow("ItemNo").ToString & "' And AcPromotionSettingID='Z007Auto' And PromotionPlanID='" & strPromotionID.Replace("'", "''") & "'")
                                        If autoPromoRows.Length > 0 Then
                                            For Each row As DataRow In autoPromoRows
                                                row.BeginEdit()
                                                row("DiscountValue") = CDec(row("DiscountValue")) + dActualDivDiscountFixPrice
                                                row.EndEdit()
                                                Exit For
                                            Next
                                        Else
                                            Dim dtrAcPromoDet As DataRow = AcCsdPromotionType.NewRow
                                            dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                            dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                            dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                            dtrAcPromoDet("DiscountValue") = dActualDivDiscountFixPrice
                                            dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                            dtrAcPromoDet("PromotionPlanID") = strPromotionID
                                            dtrAcPromoDet("PromotionSchID") = strBonusBuyDescription
                                            dtrAcPromoDet("PromotionBatchID") = String.Empty
                                            dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                            dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                            dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                            dtrAcPromoDet("VoucherNonCoExists") = tbPromoRow("IsNonCoExist").ToString
                                            AcCsdPromotionType.Rows.Add(dtrAcPromoDet)
                                        End If
                                    End If
                                    aryRow.EndEdit()

                                Next
                            End If
                        End If
                        ' One round is used up. The loop ends when the capped count reaches zero.
                        dividend = dividend - 1
                    End While

                    'end of promotion loop
                Next
            End Using   'end of using dvwTestPromotion
        End If

        '------------------------------
        '2.0.1 code modification
        'reserve for the STOREWIDE promotion START------
        'Calculate the Store Wide Promotion FIRST
        '1. get the store wide promotion
        Dim spcSWPromotion As SmartPOSCommand = New SmartPOSCommand(String.Empty)
        spcSWPromotion.SQL = "Exec pfPOSCarPromotionZ007CouponStoreWide @AcLocationID#s, @TargetPromotionDate#d, @IsMember#s, @BillAmount#n"
        spcSWPromotion.SetParameter("AcLocationID", TargetLocation, True)
        spcSWPromotion.SetParameter("TargetPromotionDate", TargetPromotionDate)
        spcSWPromotion.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)
        spcSWPromotion.SetParameter("BillAmount", dclBillNetAmount)
        Dim SWPromotionProfile As DataTable = spcSWPromotion.ExecuteDataTable
        If Not SWPromotionProfile.Rows.Count > 0 Then Exit Sub

        Using dvwSWTestPromotion As New DataView(SWPromotionProfile)
            ' Store-wide promotions are taken as distinct rows over the same four columns, so the
            ' same one-row-per-promotion condition applies.
            Dim dtbDaySWPromoProfile As DataTable = dvwSWTestPromotion.ToTable(True, "BonusBuyNumber", "MaxLimit", "MinValue", "IsNonCoExist")
            For Each tbPromoSWDayRow As DataRow In dtbDaySWPromoProfile.Rows

                Dim bIsExclude As Boolean = False
                Dim dTotalDiscountSWFixPrice As Decimal = 0
                Dim dTotalSiblingFixPrice As Decimal = 0

                Dim dDivSWRound As Decimal = 0
                Dim dActualDiscountFixPriceSW As Decimal = 0
                Dim dActualDiscountLimit As Decimal = 0
                Dim dDivSWDiscount As Decimal = 0
                Dim strSWPromotionID As String = String.Empty
                Dim strSWBonusBuyDescription As String = String.Empty
                Dim strSWDiscountType As String = String.Empty

                'reset the total discount value for every promotion calculation
                'get the promotion id
                strSWPromotionID = tbPromoSWDayRow("BonusBuyNumber").ToString
                If strSWPromotionID = String.Empty Then Continue For
                If dclBillNetAmount < CDec(tbPromoSWDayRow("MinValue")) Then Continue For

                'non co exist voucher check
                'if customer bring a non co exist + coexist voucher, then do not give this promotion
                'if customer bring a non co exist voucher only, give this non co exist promotion
                'system will disable the non exist voucher check for voucher calculation

                If tbPromoSWDayRow("IsNonCoExist").ToString = "Y" Then
                    ' Unlike the item-based check, this one matches any "Z007Auto" non-coexist
                    ' row, including rows added by the item-based pass above.
                    Dim arySpecialZ007 = frmMain.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto' And VoucherNonCoExists='Y'")
                    If arySpecialZ007.Length > 0 Then Continue For
                End If

                'different for the below compare to the second calculation
                For Each aryRowTargetStockItemList As DataRow In TargetStockList.Rows
                    If Not aryRowTargetStockItemList.RowState = DataRowState.Deleted Then
                        aryRowTargetStockItemList.BeginEdit()
                        'reset the auto Z007 to no
                        aryRowTargetStockItemList("Z007Auto") = "N"
                        If CDec(aryRowTargetStockItemList("ItemTotal")) > 0 Then
                            bIsExclude = False

                            brand = String.Empty
                            grp = String.Empty
                            cat = String.Empty
                            Dim exclusionRows As DataRow() = dtExclusive.Select("BonusBuyNumber='" & strSWPromotionID.Replace("'", "''") & "'")
                            If exclusionRows.Length > 0 Then

                                '-----------------------------------
                                Dim Scc As SmartPOSCommand
                                Dim dtt As DataTable
                                Scc = New SmartPOSCommand("SELECT Brand, Grp,Category FROM AcStkAll WHERE Code = @AcStockID#s AND Uom = @AcStockUOMID#s")
                                Scc.SetParameter("AcStockID", aryRowTargetStockItemList("StockID").ToString, True)
                                Scc.SetParameter("AcStockUOMID", aryRowTargetStockItemList("UOM").ToString, True)
                                dtt = Scc.ExecuteDataTable
                                If dtt.Rows.Count > 0 Then
                                    brand = dtt.Rows(0).Item("Brand").ToString
                                    grp = dtt.Rows(0).Item("Grp").ToString
                                    cat = dtt.Rows(0).Item("Category").ToString
                                End If
                                '-----------------------------------


                                If dtExclusive.Select("BonusBuyNumber='" & strSWPromotionID.Replace("'", "''") & "' And AcStockID = '" & aryRowTargetStockItemList("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & aryRowTargetStockItemList("UOM").ToString.Replace("'", "''") & "'").Length > 0 Then
                                    bIsExclude = True
                                ElseIf dtExclusive.Select("BonusBuyNumber='" & strSWPromotionID.Replace("'", "''") & "' And AcStockBrandID='" & brand.Replace("'", "''") & "'").Length > 0 Then
                                    bIsExclude = True
                                ElseIf dtExclusive.Select("BonusBuyNumber='" & strSWPromotionID.Replace("'", "''") & "' And AcStockCategoryID='" & cat.Replace("'", "''") & "'").Length > 0 Then
                                    bIsExclude = True
                                ElseIf dtExclusive.Select("BonusBuyNumber='" & strSWPromotionID.Replace("'", "''") & "' And AcStockGroupID='" & grp.Replace("'", "''") & "'").Length > 0 Then
                                    bIsExclude = True
                                End If
                            End If
                            '-----------------------------------------

                            If Not bIsExclude Then
                                ' The line counts at its value before the Z007 fixed discount, as
                                ' in the item-based pass.
                                dTotalDiscountSWFixPrice += CDec(aryRowTargetStockItemList("ItemTotal")) + CDec(aryRowTargetStockItemList("Z007FixDiscAmt"))
                                aryRowTargetStockItemList("Z007Auto") = "Y"
                            End If
                        End If
                        aryRowTargetStockItemList.EndEdit()
                    End If
                Next

                'get the fixed amount of this promotion with multiple time of discount allow 
                If dTotalDiscountSWFixPrice < CDec(tbPromoSWDayRow("MinValue")) Then Continue For
                'get the total round of divident
                dDivSWRound = Math.Floor(dTotalDiscountSWFixPrice / CDec(tbPromoSWDayRow("MinValue")))
                If dDivSWRound > CDec(tbPromoSWDayRow("MaxLimit")) Then         'limit should -1 based on qty line (allow discount times)
                    dDivSWRound = tbPromoSWDayRow("MaxLimit")
                End If

                'get the scheme setting (% or fix price)
                'get the fixed price amount for one time only
                If dDivSWRound > 0 Then
                    Dim TargetPromotionSettingRow1 = SWPromotionProfile.Select("BonusBuyNumber='" + strSWPromotionID.Replace("'", "''") + "'")
                    If TargetPromotionSettingRow1.Length > 0 Then
                        dActualDiscountFixPriceSW = TargetPromotionSettingRow1(0)("DiscountValue")
                        dActualDiscountLimit = dActualDiscountFixPriceSW
                        strSWBonusBuyDescription = TargetPromotionSettingRow1(0)("BonusBuyDescription").ToString
                        strSWDiscountType = TargetPromotionSettingRow1(0)("DiscountType").ToString
                    End If
                End If

                While dDivSWRound > 0
                    dActualDiscountFixPriceSW = dActualDiscountLimit
                    'the target stock is the stock that has been given the Z007Auto fixed price
                    Dim Z007TargetStockList = TargetStockList.Select("Z007Auto='Y'")
                    Dim strVoucherStockID As String = String.Empty
                    Dim strVoucherStockIDUOM As String = String.Empty
                    'sub query z007 voucher discount stock id and uom
                    Dim spcZ007Voucher As SmartPOSCommand = New SmartPOSCommand("SELECT AcStockID,AcStockUOMID FROM AcCARPromoBuyItems WHERE BonusBuyNumber=@BonusBuyNumber#s")
                    spcZ007Voucher.SetParameter("BonusBuyNumber", strSWPromotionID, True)
                    Dim dtbZ007Voucher As DataTable = spcZ007Voucher.ExecuteDataTable
                    If dtbZ007Voucher.Rows.Count > 0 Then
                        strVoucherStockID = dtbZ007Voucher.Rows(0)("AcStockID").ToString
                        strVoucherStockIDUOM = dtbZ007Voucher.Rows(0)("AcStockUOMID").ToString
                    End If
                    If strSWDiscountType = "%" Then
                        'every product will have max percentage value
                        'first round calculation will be the highest value
                        'strVoucherStockID , contains condition item
                        For Each aryRow In Z007TargetStockList
                            If dActualDiscountFixPriceSW = 0 Then Exit For
                            'no give discount for qty line in minus
                            If CDec(aryRow("UomQty")) < 0 Then Continue For
                            aryRow.BeginEdit()
                            If aryRow("Z007AutoFixDiscAmt").ToString = String.Empty Then aryRow("Z007AutoFixDiscAmt") = 0
                            ' The store-wide percentage also uses the pre-Z007 line value, so each
                            ' round repeats the same amount on the same base.
                            dTotalSiblingFixPrice = CDec(aryRow("ItemTotal")) + CDec(aryRow("Z007FixDiscAmt"))

                            'update this row fix discount value base on real addOn discount
                            aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + Math.Round((dTotalSiblingFixPrice * dActualDiscountFixPriceSW) / 100, 2, MidpointRounding.AwayFromZero)

                            'insert the promotion setting for this row
                            Dim dtrAcPromoDet As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                            dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                            dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                            dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                            dtrAcPromoDet("DiscountValue") = Math.Round((dTotalSiblingFixPrice * dActualDiscountFixPriceSW) / 100, 2, MidpointRounding.AwayFromZero)
                            dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                            dtrAcPromoDet("PromotionPlanID") = strSWPromotionID
                            dtrAcPromoDet("PromotionSchID") = strSWBonusBuyDescription
                            dtrAcPromoDet("PromotionBatchID") = String.Empty
                            dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                            dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                            dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                            dtrAcPromoDet("VoucherNonCoExists") = tbPromoSWDayRow("IsNonCoExist").ToString
                            frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(dtrAcPromoDet)
                            aryRow.EndEdit()

                        Next
                    Else
                        'AMOUNT
                        'every product will have the share discount value
                        'strVoucherStockID , contains condition item
                        For Each aryRow In Z007TargetStockList
                            If dActualDiscountFixPriceSW = 0 Then Exit For
                            'no give discount for qty line in minus
                            If CDec(aryRow("UomQty")) < 0 Then Continue For
                            aryRow.BeginEdit()
                            If aryRow("Z007AutoFixDiscAmt").ToString = String.Empty Then aryRow("Z007AutoFixDiscAmt") = 0
                            dTotalSiblingFixPrice = CDec(aryRow("ItemTotal")) + CDec(aryRow("Z007FixDiscAmt"))
                            'share amount 
                            dDivSWDiscount = Math.Round((dActualDiscountLimit / dTotalDiscountSWFixPrice) * dTotalSiblingFixPrice, 2, MidpointRounding.AwayFromZero)
                            ' The share is capped at what is still left of this round's voucher.
                            If dActualDiscountFixPriceSW < dDivSWDiscount Then dDivSWDiscount = dActualDiscountFixPriceSW
                            If dDivSWDiscount > 0 Then
                                dActualDiscountFixPriceSW = dActualDiscountFixPriceSW - dDivSWDiscount
                                'update this row fix discount value base on real addOn discount
                                aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dDivSWDiscount
                                'insert the promotion setting for this row
                                Dim dtrAcPromoDet As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow
                                dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                dtrAcPromoDet("DiscountValue") = dDivSWDiscount
                                dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                dtrAcPromoDet("PromotionPlanID") = strSWPromotionID
                                dtrAcPromoDet("PromotionSchID") = strSWBonusBuyDescription
                                dtrAcPromoDet("PromotionBatchID") = String.Empty
                                dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                dtrAcPromoDet("VoucherNonCoExists") = tbPromoSWDayRow("IsNonCoExist").ToString
                                frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(dtrAcPromoDet)
                            End If

                            aryRow.EndEdit()

                        Next

                        'for the rest of discount that cannot be share merge to the first one to take all 
                        If dActualDiscountFixPriceSW > 0 Then
                            'insert the line first
                            dDivSWDiscount = dActualDiscountFixPriceSW
                            For Each aryRow In Z007TargetStockList
                                If dActualDiscountFixPriceSW <= 0 Then Exit For
                                'no give discount for qty line in minus
                                If CDec(aryRow("UomQty")) < 0 Then Continue For
                                aryRow.BeginEdit()
                                dDivSWDiscount = dActualDiscountFixPriceSW
                                'check the left discount for this row can pass to this item or not
                                Dim dItemNetAfterDisc As Decimal = CDec(aryRow("ItemTotal")) - CDec(aryRow("Z007AutoFixDiscAmt")) - CDec(aryRow("Z007FixDiscAmt"))
                                ' When the line's open value is smaller than the leftover, the
                                ' line takes only its open value and the rest passes on to the
                                ' next line.
                                If dDivSWDiscount > dItemNetAfterDisc Then
                                    dActualDiscountFixPriceSW = dActualDiscountFixPriceSW - dItemNetAfterDisc
                                    'update this row fix discount value base on real addOn discount
                                    aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dItemNetAfterDisc
                                    'these no need to change because it is a share mechanism the value already wrong, leave the wrong value inside
                                    'insert the promotion setting for this row
                                    Dim swAutoPromoRows As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & aryRow("ItemNo").ToString & "' And AcPromotionSettingID='Z007Auto' And PromotionPlanID='" & strSWPromotionID & "'")
                                    ' The extra is added to the first existing allocation row for
                                    ' this line and plan instead of adding a second row.
                                    If swAutoPromoRows.Length > 0 Then
                                        For Each row As DataRow In swAutoPromoRows
                                            row.BeginEdit()
                                            row("DiscountValue") = CDec(row("DiscountValue")) + dItemNetAfterDisc
                                            row.EndEdit()
                                            Exit For
                                        Next
                                    Else
                                        Dim dtrAcPromoDet As DataRow = AcCsdPromotionType.NewRow
                                        dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                        dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                        dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                        dtrAcPromoDet("DiscountValue") = dItemNetAfterDisc
                                        dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                        dtrAcPromoDet("PromotionPlanID") = strSWPromotionID
                                        dtrAcPromoDet("PromotionSchID") = strSWBonusBuyDescription
                                        dtrAcPromoDet("PromotionBatchID") = String.Empty
                                        dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                        dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                        dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                        dtrAcPromoDet("VoucherNonCoExists") = tbPromoSWDayRow("IsNonCoExist").ToString
                                        AcCsdPromotionType.Rows.Add(dtrAcPromoDet)
                                    End If
                                Else
                                    dActualDiscountFixPriceSW = dActualDiscountFixPriceSW - dDivSWDiscount
                                    'update this row fix discount value base on real addOn discount
                                    aryRow("Z007AutoFixDiscAmt") = CDec(aryRow("Z007AutoFixDiscAmt")) + dDivSWDiscount
                                    'these no need to change because it is a share mechanism the value already wrong, leave the wrong value inside
                                    'insert the promotion setting for this row
                                    Dim swAutoPromoRows As DataRow() = frmMain.FNBDataSet.AcCSDPromotionType.Select("ItemNo='" & aryRow("ItemNo").ToString & "' And AcPromotionSettingID='Z007Auto' And PromotionPlanID='" & strSWPromotionID & "'")
                                    If swAutoPromoRows.Length > 0 Then
                                        For Each row As DataRow In swAutoPromoRows
                                            row.BeginEdit()
                                            row("DiscountValue") = CDec(row("DiscountValue")) + dDivSWDiscount
                                            row.EndEdit()
                                            Exit For
                                        Next
                                    Else
                                        Dim dtrAcPromoDet As DataRow = AcCsdPromotionType.NewRow
                                        dtrAcPromoDet("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                                        dtrAcPromoDet("DocumentNo") = aryRow("DocumentNo").ToString
                                        dtrAcPromoDet("ItemNo") = aryRow("ItemNo").ToString
                                        dtrAcPromoDet("DiscountValue") = dDivSWDiscount
                                        dtrAcPromoDet("AcPromotionSettingID") = "Z007Auto"
                                        dtrAcPromoDet("PromotionPlanID") = strSWPromotionID
                                        dtrAcPromoDet("PromotionSchID") = strSWBonusBuyDescription
                                        dtrAcPromoDet("PromotionBatchID") = String.Empty
                                        dtrAcPromoDet("AcStockIDVoucher") = strVoucherStockID
                                        dtrAcPromoDet("AcStockUOMIDVoucher") = strVoucherStockIDUOM
                                        dtrAcPromoDet("VoucherValue") = dActualDiscountLimit
                                        dtrAcPromoDet("VoucherNonCoExists") = tbPromoSWDayRow("IsNonCoExist").ToString
                                        AcCsdPromotionType.Rows.Add(dtrAcPromoDet)
                                    End If
                                End If


                                aryRow.EndEdit()

                                'update this row fix discount value and insert the promotion setting data row for this row

                            Next
                        End If
                    End If
                    ' One store-wide round is used up.
                    dDivSWRound = dDivSWRound - 1
                End While
                'end of promotion loop
            Next
        End Using

    End Sub


#End Region

    ''' <summary>
    ''' Sets the location and date used by every promotion query, so call it before FindBarcode or
    ''' DoCalculation.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(ByVal tarLocation As String, ByVal tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

    'my own group by multiple dataset 
    Private Function GroupByMultiple(ByVal sGroupByColumns As String(), ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Using dv As New DataView(dtSourceTable)
            Dim dtGroupBy As DataTable = dv.ToTable(True, sGroupByColumns)
            dtGroupBy.Columns.Add("Sum", GetType(Decimal))
            dtGroupBy.Columns.Add("SumBalance", GetType(Decimal))

            Dim sExpression As String
            Dim drDestinationRow As DataRow()
            sExpression = String.Format("{0}<>''", sGroupByColumns)
            drDestinationRow = dtGroupBy.Select(sExpression)

            For Each dr As DataRow In drDestinationRow
                Dim sFilterString As New StringBuilder

                For index As Integer = 0 To sGroupByColumns.Length - 1
                    sFilterString.Append(sGroupByColumns(index))
                    sFilterString.Append(" = '")
                    sFilterString.Append(dr.Item(sGroupByColumns(index)).ToString.Replace("'", "''"))
                    sFilterString.Append("' ")
                    If index < (sGroupByColumns.Length - 1) Then
                        sFilterString.Append(" AND ")
                    End If
                Next

                ' Compute returns DBNull when no source row matches the filter.
                dr.Item("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sFilterString.ToString())
                dr.Item("SumBalance") = dr.Item("Sum")
            Next
            Return dtGroupBy
        End Using
    End Function

End Class
