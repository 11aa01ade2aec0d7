' Applies add-on promotions to a POS basket, where buying one item lets another item, or another
' unit of the same item, be charged at a promotional price. DoCalculation groups TargetStockList
' by barcode and takes the groups from the highest average unit price down. For each group it
' looks up add-on rules through FindBarcode and FindSameBarcode, then writes the discount onto the
' add-on item's lines and into AcCsdPromotionType. Rules come from the pfPromotionAddOn procedure
' and are kept in FPromotionTableCache, which the constructor seeds and each barcode miss grows.
' dtFreeStock records the units each award uses, so later groups and rules subtract them before
' claiming more.
Imports System.Text
Imports TouchFNB.POSPromotionBase
Imports SmartAccLibrary

Public Class POSPromotionAddOn : Inherits POSPromotionBase
    Implements IPOSPromotion

    Private FPromotionTable As DataTable
    ''' <summary>
    ''' Rule rows searched by StockBarcode and StockBarcodeAddOn. FindBarcode and FindSameBarcode
    ''' merge database rows into it on a miss, so it keeps growing for the life of the object.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Ledger of units used in the current DoCalculation run. Each award adds one row for the
    ''' add-on barcode and one for the main barcode, and per-barcode sums of UseQuantity are
    ''' subtracted from basket totals before further awards.
    ''' </summary>
    Dim dtFreeStock As New DataTable
    ''' <summary>
    ''' Chooses the Y or N IsMember argument sent to pfPromotionAddOn. It only affects barcodes
    ''' fetched after it is set, because rows already in the cache are reused as they are.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean

    Public Property PromotionTable As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(value As DataTable)
            FPromotionTable = value
        End Set
    End Property

    ''' <summary>
    ''' Replacing the table here changes what FindBarcode and FindSameBarcode search before they
    ''' fall back to the database.
    ''' </summary>
    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(value As DataTable)
            FPromotionTableCache = value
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

#Region "NEW POS"

    ''' <summary>
    ''' Building the object runs a database call, since the cache is filled here rather than on
    ''' first use.
    ''' </summary>
    Public Sub New()
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_AddOn
    End Sub

    ''' <summary>
    ''' Seeds the cache with whatever pfPromotionAddOn returns for these fixed arguments. It does
    ''' not depend on TargetPromotionDate or TargetCustomerIsMember; per-barcode rows are merged in
    ''' later.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        Dim oPromo As New SmartPOSCommand("")
        oPromo.SQL = "Exec pfPromotionAddOn '','3000-01-01','' "
        FPromotionTableCache = oPromo.ExecuteDataTable
    End Sub

    ''' <summary>
    ''' Returns cached rules whose main barcode is strBarcode, largest DiscountAmount first,
    ''' including rules whose add-on is the same barcode. On a miss it merges the database rows for
    ''' TargetPromotionDate, purges rules for price-exclusive basket items, and searches again. A
    ''' barcode with no rules finds nothing each time, so it queries the database on every call.
    ''' </summary>
    Private Function FindBarcode(strBarcode As String) As DataRow()
        Dim row() As DataRow = FPromotionTableCache.Select(String.Format("StockBarcode = '{0}'", strBarcode), "DiscountAmount Desc")
        If row.Length = 0 Then
            FPromotionTableCache.Merge(GetPromotionFromDB(strBarcode, TargetPromotionDate))

            'Remove ISPriceExclusive = 'Y'
            'Price Exclusive item no need GET PROMO from API
            Dim drPriceExc() As DataRow = TargetStockList.Select("isnull(IsPriceExclusive,'')='Y'")
            ' For each price-exclusive basket line, matching cache rows are deleted. AcceptChanges
            ' after each line removes the deleted rows from the table, so they also drop out of
            ' the final Select. This purge runs only on the miss path.
            For Each drItem In drPriceExc
                For Each drPro As DataRow In FPromotionTableCache.Rows
                    If drPro("StockBarcode") = drItem("Barcode") AndAlso drPro.RowState <> DataRowState.Deleted Then
                        drPro.BeginEdit()
                        drPro.Delete()
                        drPro.EndEdit()
                    End If
                Next
                FPromotionTableCache.AcceptChanges()
            Next

            ' Empty when the database had no rule for this date, or when the barcode belongs to a
            ' price-exclusive basket line.
            row = FPromotionTableCache.Select(String.Format("StockBarcode = '{0}'", strBarcode), "DiscountAmount Desc")
        End If

        Return row
    End Function

    ''' <summary>
    ''' Same as FindBarcode but keeps only rules whose add-on barcode equals the main barcode,
    ''' meaning another unit of the same item at the promotional price. Even when FindBarcode has
    ''' already cached the barcode's other rules, this queries the database again whenever none of
    ''' them is a same-barcode rule.
    ''' </summary>
    Private Function FindSameBarcode(strBarcode As String) As DataRow()
        Dim row() As DataRow = FPromotionTableCache.Select(String.Format("StockBarcode = '{0}' And StockBarcodeAddOn = '{0}'", strBarcode), "DiscountAmount Desc")
        If row.Length = 0 Then
            FPromotionTableCache.Merge(GetPromotionFromDB(strBarcode, TargetPromotionDate))

            'Remove ISPriceExclusive = 'Y'
            'Price Exclusive item no need GET PROMO from API
            Dim drPriceExc() As DataRow = TargetStockList.Select("isnull(IsPriceExclusive,'')='Y'")
            For Each drItem In drPriceExc
                For Each drPro As DataRow In FPromotionTableCache.Rows
                    If drPro("StockBarcode") = drItem("Barcode") AndAlso drPro.RowState <> DataRowState.Deleted Then
                        drPro.BeginEdit()
                        drPro.Delete()
                        drPro.EndEdit()
                    End If
                Next
                FPromotionTableCache.AcceptChanges()
            Next

            row = FPromotionTableCache.Select(String.Format("StockBarcode = '{0}' And StockBarcodeAddOn = '{0}'", strBarcode), "DiscountAmount Desc")
        End If

        Return row
    End Function

    ''' <summary>
    ''' Fetches one barcode's rules for dDate. Membership is read from TargetCustomerIsMember at
    ''' call time and sent as Y or N.
    ''' </summary>
    Private Function GetPromotionFromDB(strBarcode As String, dDate As Date) As DataTable
        Dim oDB As New SmartPOSCommand("")

        oDB.SQL = "Exec pfPromotionAddOn @StockBarcode#s, @TargetPromotionDate#t, @IsMember#s"

        oDB.SetParameter("StockBarcode", strBarcode, True)
        oDB.SetParameter("TargetPromotionDate", dDate)
        If TargetCustomerIsMember Then
            oDB.SetParameter("IsMember", "Y", True)
        Else
            oDB.SetParameter("IsMember", "N", True)
        End If

        Return oDB.ExecuteDataTable
    End Function

    ''' <summary>
    ''' Awards add-on discounts in two passes per barcode group. The first pass handles rules
    ''' pairing the barcode with a different add-on barcode; the second gives further units of the
    ''' same barcode. StkDiscQty on TargetStockList lines is added to and never cleared here, so
    ''' units already marked as discounted count as unavailable.
    ''' </summary>
    Public Sub DoCalculation()
        Dim groupings() As String = {"Barcode"}
        ' One row per barcode, holding Sum of UOMQty and the average ItemPrice; see
        ' GroupByMultiple.
        Dim dtQtyByStock As DataTable = Me.GroupByMultiple(groupings, "UOMQty", TargetStockList)

        ' Reset drops both rows and columns, so the columns are added again and each run starts
        ' with an empty ledger.
        dtFreeStock.Reset()
        dtFreeStock.Columns.Add("StockBarcode", GetType(String))
        dtFreeStock.Columns.Add("UseQuantity", GetType(Decimal))

        ' Dearest average unit price first, so more expensive main items claim add-on stock before
        ' cheaper ones.
        For Each drQty As DataRow In dtQtyByStock.Select("", "ItemPrice Desc")
            ' Skips a blank barcode, or a Sum that GroupByMultiple left null.
            If drQty("Barcode").ToString <> "" And drQty("Sum").ToString <> "" Then
                Dim sourceQty As Decimal = Convert.ToDecimal(drQty("Sum"))
                ' Takes off units this barcode already gave to earlier groups, whether as add-on
                ' or main item. Example: Sum 5 with ledger rows of 2 and 1 leaves sourceQty 2; if
                ' all 5 were used, the group is skipped.
                Dim drs() As DataRow = dtFreeStock.Select("StockBarcode='" & drQty("Barcode").ToString & "'")
                If drs.Length > 0 Then
                    For Each dritem As DataRow In drs
                        sourceQty = sourceQty - CDec(dritem("UseQuantity"))
                    Next
                End If
                ' If this item sold 11, we use 11 to find the promotion
                If sourceQty > 0 Then
                    ' remainQty is shared by both passes, so units paired in the first pass are
                    ' not available to the same-barcode pass. Once it drops below 1, later rules
                    ' compute an award of zero or less and do nothing.
                    Dim remainQty As Decimal = sourceQty
                    Dim targetRemainQty As Decimal = 0
                    ' Ordered by DiscountAmount descending, so the larger discount is awarded
                    ' first while remainQty lasts.
                    Dim drFindPromotion() As DataRow = FindBarcode(drQty("Barcode").ToString)
                    For Each dr As DataRow In drFindPromotion
                        Dim itemBarcodeText As String = dr("StockBarcode").ToString 'get original barcode
                        Dim itemBarcodeAdd As String = dr("StockBarcodeAddOn").ToString 'get addon item barcode
                        ' Both factors are fixed at 1 here, so one main unit earns one add-on
                        ' unit.
                        Dim baseValue As Decimal = 1
                        Dim addOnValue As Decimal = 1

                        Dim itemBarcodeQty As Decimal = 0
                        ' Cal the item need deal (this line:2 , like 11 )
                        '----------------------------------------------
                        If itemBarcodeText.ToUpper <> itemBarcodeAdd.ToUpper Then
                            ' With both factors 1 this is Floor(remainQty), so 2.5 main units
                            ' allow 2 add-on units. It is capped by targetRemainQty below, and the
                            ' line walk caps it by each line's free units.
                            itemBarcodeQty = Math.Floor(remainQty / baseValue) * addOnValue
                        Else
                            ' Same-barcode rules are handled by the FindSameBarcode pass below.
                            Continue For
                        End If

                        '-- check the addon item is availiable balance qty
                        '-- to make sure addon qty is enough or not
                        Dim drTarList() As DataRow = dtQtyByStock.Select("Barcode='" & itemBarcodeAdd & "'")
                        ' If the add-on barcode has no group, there is no cap. The line walk also
                        ' finds no lines for it, so such a rule awards nothing.
                        If drTarList.Length > 0 Then
                            ' Add-on basket total less what the ledger already used. Example: 4
                            ' sold with 3 used leaves 1, so an award of 3 is cut to 1.
                            targetRemainQty = drTarList(0)("Sum")
                            If targetRemainQty <= 0 Then
                                Continue For
                            Else
                                Dim drAddOn As DataRow() = dtFreeStock.Select("StockBarcode='" & itemBarcodeAdd & "'")
                                If drAddOn.Length > 0 Then
                                    For Each dritem As DataRow In drAddOn
                                        targetRemainQty = targetRemainQty - CDec(dritem("UseQuantity"))
                                    Next
                                End If

                                If targetRemainQty <= 0 Then
                                    Continue For
                                End If
                                If itemBarcodeQty > targetRemainQty Then
                                    itemBarcodeQty = targetRemainQty
                                End If
                            End If
                        End If

                        '-- assign the addvalue to the current transaction item line
                        '-- reduce discount amount in line and DiscountQtyDisc
                        Dim stockinfo() As DataRow = TargetStockList.Select(String.Format("Barcode='{0}'", itemBarcodeAdd), "PriceInput Desc,ItemNo Asc")
                        '-- set discount qty and discount amount for each line
                        For Each drStock As DataRow In stockinfo
                            ' Lines come dearest PriceInput first, then by ItemNo. Each line takes
                            ' as much of itemBarcodeQty as its undiscounted units allow, and the
                            ' rest carries on to the next line.
                            drStock.BeginEdit()
                            If itemBarcodeQty > 0 Then
                                ' Units on this line not yet discounted by this rule or an earlier
                                ' one.
                                Dim availableQty As Decimal = CDec(drStock("UOMQty")) - CDec(drStock("StkDiscQty"))
                                '-- when current line available qty > addon promo qty
                                '-- abstract the discount qty in current line
                                '-- and mark remain qty as 0 for next loop
                                '------------------------------------------------
                                If availableQty >= itemBarcodeQty Then
                                    ' The whole remaining award fits on this line. It is recorded
                                    ' under both barcodes in the ledger, and itemBarcodeQty is
                                    ' zeroed below so later lines skip.
                                    Dim drFree As DataRow = dtFreeStock.NewRow
                                    drFree("StockBarcode") = itemBarcodeAdd
                                    drFree("UseQuantity") = itemBarcodeQty
                                    dtFreeStock.Rows.Add(drFree)

                                    Dim drSource As DataRow = dtFreeStock.NewRow
                                    drSource("StockBarcode") = itemBarcodeText
                                    drSource("UseQuantity") = itemBarcodeQty * baseValue
                                    dtFreeStock.Rows.Add(drSource)

                                    If itemBarcodeText.ToUpper = itemBarcodeAdd.ToUpper Then
                                        remainQty = remainQty - itemBarcodeQty - itemBarcodeQty * baseValue
                                    Else
                                        ' Only main units come out of remainQty here, because the
                                        ' add-on units count against the other barcode's total.
                                        remainQty = remainQty - itemBarcodeQty * baseValue
                                    End If

                                    ' RangeDiscValue mirrors the cumulative StkDiscQty.
                                    drStock("StkDiscQty") += itemBarcodeQty
                                    drStock("RangeDiscValue") = drStock("StkDiscQty")
                                    ' The per-unit discount is PriceInput less POSPromoPrice
                                    ' rounded to 2 places, floored at 0. Example: PriceInput 10
                                    ' and POSPromoPrice 6.499 give 10 - 6.50 = 3.50; a promo price
                                    ' of 12 gives 0.
                                    drStock("DiscountQtyDisc") = drStock("PriceInput")
                                    Dim dZPPromoPrice As Decimal = Math.Round(Convert.ToDecimal(dr("POSPromoPrice")), 2)
                                    If Convert.ToDecimal(drStock("PriceInput")) > dZPPromoPrice Then
                                        drStock("DiscountQtyDisc") = Convert.ToDecimal(drStock("PriceInput")) - dZPPromoPrice
                                    Else
                                        drStock("DiscountQtyDisc") = 0
                                    End If

                                    Dim aPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & drStock("ItemNo").ToString & "' And AcPromotionSettingID='ADD ON'")
                                    ' The first add-on discount per ItemNo makes its row. A later
                                    ' promotion on the same line adds its discount to that row's
                                    ' DiscountValue, and the line's per-unit discount becomes that
                                    ' total over the line's discounted units.
                                    If aPromotionTypeRow.Length < 1 Then
                                        Dim drPromo As DataRow = AcCsdPromotionType.NewRow
                                        drPromo("DocumentNo") = drStock("DocumentNo").ToString
                                        drPromo("ItemNo") = drStock("ItemNo").ToString
                                        ' Example: 3.50 per unit over 2 units records
                                        ' DiscountValue 7.00, tagged with this rule's plan,
                                        ' schedule and batch IDs.
                                        drPromo("DiscountValue") = drStock("DiscountQtyDisc") * itemBarcodeQty
                                        drPromo("AcPromotionSettingID") = "ADD ON"
                                        drPromo("PromotionPlanID") = dr("AcPromotionAddOnPlanID").ToString
                                        drPromo("PromotionSchID") = dr("AcPromotionAddOnPlanSchPromoMID").ToString
                                        drPromo("PromotionBatchID") = dr("AcPromotionAddOnPlanSchPromoMBatchID").ToString
                                        AcCsdPromotionType.Rows.Add(drPromo)

                                    Else
                                        aPromotionTypeRow(0)("DiscountValue") += drStock("DiscountQtyDisc") * itemBarcodeQty
                                        ' Example: an earlier 7.00 over 2 units plus 3.00 more for
                                        ' 1 unit gives 10.00, and with StkDiscQty now 3 the line
                                        ' shows 3.333... per unit.
                                        drStock("DiscountQtyDisc") = aPromotionTypeRow(0)("DiscountValue") / drStock("StkDiscQty")
                                    End If
                                    itemBarcodeQty = 0
                                Else
                                    '-- when current line available qty < link promo qty
                                    '-- abstract the discount qty in current line
                                    '-- and reduce remain qty as current qty for next loop
                                    '--------------------------------------------------------
                                    If (drStock("UOMQty") - drStock("StkDiscQty")) > 0 Then

                                        ' Partial fit: all of this line's undiscounted units go to
                                        ' the rule. Example: an award of 3 on a line with UOMQty 2
                                        ' and StkDiscQty 0 uses 2 here and carries 1 to the next
                                        ' line.
                                        Dim drFree As DataRow = dtFreeStock.NewRow
                                        drFree("StockBarcode") = itemBarcodeAdd
                                        drFree("UseQuantity") = drStock("UOMQty") - drStock("StkDiscQty")
                                        dtFreeStock.Rows.Add(drFree)

                                        Dim drSource As DataRow = dtFreeStock.NewRow
                                        drSource("StockBarcode") = itemBarcodeText
                                        drSource("UseQuantity") = (drStock("UOMQty") - drStock("StkDiscQty")) * baseValue
                                        dtFreeStock.Rows.Add(drSource)

                                        If itemBarcodeText.ToUpper = itemBarcodeAdd.ToUpper Then
                                            remainQty = remainQty - (drStock("UOMQty") - drStock("StkDiscQty")) - (drStock("UOMQty") - drStock("StkDiscQty")) * baseValue
                                        Else
                                            remainQty = remainQty - ((drStock("UOMQty") - drStock("StkDiscQty")) * baseValue)
                                        End If

                                        drStock("DiscountQtyDisc") = drStock("PriceInput")
                                        Dim dZPPromoPrice As Decimal = Math.Round(Convert.ToDecimal(dr("POSPromoPrice")), 2)
                                        If Convert.ToDecimal(drStock("PriceInput")) > dZPPromoPrice Then
                                            drStock("DiscountQtyDisc") = Convert.ToDecimal(drStock("PriceInput")) - dZPPromoPrice
                                        Else
                                            drStock("DiscountQtyDisc") = 0
                                        End If

                                        Dim aPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & drStock("ItemNo").ToString & "' And AcPromotionSettingID='ADD ON'")
                                        If aPromotionTypeRow.Length < 1 Then
                                            Dim drPromo As DataRow = AcCsdPromotionType.NewRow
                                            drPromo("DocumentNo") = drStock("DocumentNo").ToString
                                            drPromo("ItemNo") = drStock("ItemNo").ToString
                                            drPromo("DiscountValue") = drStock("DiscountQtyDisc") * (drStock("UOMQty") - drStock("StkDiscQty"))
                                            drPromo("AcPromotionSettingID") = "ADD ON"
                                            drPromo("PromotionPlanID") = dr("AcPromotionAddOnPlanID").ToString
                                            drPromo("PromotionSchID") = dr("AcPromotionAddOnPlanSchPromoMID").ToString
                                            drPromo("PromotionBatchID") = dr("AcPromotionAddOnPlanSchPromoMBatchID").ToString
                                            AcCsdPromotionType.Rows.Add(drPromo)

                                        Else
                                            aPromotionTypeRow(0)("DiscountValue") += drStock("DiscountQtyDisc") * (drStock("UOMQty") - drStock("StkDiscQty"))
                                            ' Dividing by UOMQty matches the final discounted
                                            ' count, because StkDiscQty is set to UOMQty just
                                            ' below.
                                            drStock("DiscountQtyDisc") = aPromotionTypeRow(0)("DiscountValue") / drStock("UOMQty")
                                        End If

                                        ' This must run before StkDiscQty is overwritten, since it
                                        ' reads the line's undiscounted units.
                                        itemBarcodeQty = itemBarcodeQty - (drStock("UOMQty") - drStock("StkDiscQty"))
                                        drStock("StkDiscQty") = drStock("UOMQty")
                                        drStock("RangeDiscValue") = drStock("StkDiscQty")
                                    End If
                                End If
                            End If

                            ' The edit is committed even when no units were awarded on this line.
                            drStock.EndEdit()
                        Next

                    Next

                    ' Works on whatever remainQty the first pass left for this barcode.
                    Dim drFindSame() As DataRow = FindSameBarcode(drQty("Barcode").ToString)
                    For Each dr As DataRow In drFindSame
                        Dim itemBarcodeText As String = dr("StockBarcode").ToString
                        Dim itemBarcodeAdd As String = dr("StockBarcodeAddOn").ToString
                        Dim baseValue As Decimal = 1
                        Dim addOnValue As Decimal = 1

                        Dim itemBarcodeQty As Decimal = 0
                        If itemBarcodeText.ToUpper = itemBarcodeAdd.ToUpper Then
                            ' Each award needs one paid unit and one add-on unit of the same
                            ' barcode, so the count is Floor(remainQty / 2). Example: remainQty 5
                            ' gives 2.
                            itemBarcodeQty = Math.Floor(remainQty / (baseValue + addOnValue)) * addOnValue
                        End If

                        If itemBarcodeQty > 0 Then
                            Dim drTarList() As DataRow = dtQtyByStock.Select("Barcode='" & itemBarcodeAdd & "'")
                            ' No ledger subtraction here, because sourceQty and the first pass
                            ' already took used units out of remainQty. A group total of zero or
                            ' less still skips the rule.
                            If drTarList.Length > 0 AndAlso CDec(drTarList(0)("Sum")) <= 0 Then
                                Continue For
                            End If

                            ' The discount lands on the barcode's own lines, dearest first,
                            ' limited per line by UOMQty minus StkDiscQty.
                            Dim stockinfo() As DataRow = TargetStockList.Select(String.Format("Barcode='{0}'", itemBarcodeAdd), "PriceInput Desc,ItemNo Asc")
                            For Each drStock As DataRow In stockinfo
                                drStock.BeginEdit()
                                If itemBarcodeQty > 0 Then
                                    Dim availableQty As Decimal = CDec(drStock("UOMQty")) - CDec(drStock("StkDiscQty"))
                                    If availableQty >= itemBarcodeQty Then
                                        ' Both ledger rows carry the same barcode, so a later
                                        ' group using it as an add-on sees twice the awarded count
                                        ' as used.
                                        Dim drFree As DataRow = dtFreeStock.NewRow
                                        drFree("StockBarcode") = itemBarcodeAdd
                                        drFree("UseQuantity") = itemBarcodeQty
                                        dtFreeStock.Rows.Add(drFree)

                                        Dim drSource As DataRow = dtFreeStock.NewRow
                                        drSource("StockBarcode") = itemBarcodeText
                                        drSource("UseQuantity") = itemBarcodeQty * baseValue
                                        dtFreeStock.Rows.Add(drSource)

                                        ' Each award takes both its paid and its add-on unit from
                                        ' remainQty. Example: remainQty 5 with 2 awards leaves 1.
                                        If itemBarcodeText.ToUpper = itemBarcodeAdd.ToUpper Then
                                            remainQty = remainQty - itemBarcodeQty - itemBarcodeQty * baseValue
                                        Else
                                            remainQty = remainQty - itemBarcodeQty * baseValue
                                        End If

                                        drStock("StkDiscQty") += itemBarcodeQty
                                        drStock("RangeDiscValue") = drStock("StkDiscQty")
                                        drStock("DiscountQtyDisc") = drStock("PriceInput")
                                        Dim dZPPromoPrice As Decimal = Math.Round(Convert.ToDecimal(dr("POSPromoPrice")), 2)
                                        If Convert.ToDecimal(drStock("PriceInput")) > dZPPromoPrice Then
                                            drStock("DiscountQtyDisc") = Convert.ToDecimal(drStock("PriceInput")) - dZPPromoPrice
                                        Else
                                            drStock("DiscountQtyDisc") = 0
                                        End If

                                        Dim aPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & drStock("ItemNo").ToString & "' And AcPromotionSettingID='ADD ON'")
                                        If aPromotionTypeRow.Length < 1 Then
                                            Dim drPromo As DataRow = AcCsdPromotionType.NewRow
                                            drPromo("DocumentNo") = drStock("DocumentNo").ToString
                                            drPromo("ItemNo") = drStock("ItemNo").ToString
                                            drPromo("DiscountValue") = drStock("DiscountQtyDisc") * itemBarcodeQty
                                            drPromo("AcPromotionSettingID") = "ADD ON"
                                            drPromo("PromotionPlanID") = dr("AcPromotionAddOnPlanID").ToString
                                            drPromo("PromotionSchID") = dr("AcPromotionAddOnPlanSchPromoMID").ToString
                                            drPromo("PromotionBatchID") = dr("AcPromotionAddOnPlanSchPromoMBatchID").ToString
                                            AcCsdPromotionType.Rows.Add(drPromo)

                                        Else
                                            aPromotionTypeRow(0)("DiscountValue") += drStock("DiscountQtyDisc") * itemBarcodeQty
                                            ' Same running per-unit average as in the first pass.
                                            drStock("DiscountQtyDisc") = aPromotionTypeRow(0)("DiscountValue") / drStock("StkDiscQty")
                                        End If
                                        itemBarcodeQty = 0
                                    Else
                                        ' Partial fit again: the line's undiscounted units are
                                        ' used, and the rest goes to the next line.
                                        If (drStock("UOMQty") - drStock("StkDiscQty")) > 0 Then

                                            Dim drFree As DataRow = dtFreeStock.NewRow
                                            drFree("StockBarcode") = itemBarcodeAdd
                                            drFree("UseQuantity") = drStock("UOMQty") - drStock("StkDiscQty")
                                            dtFreeStock.Rows.Add(drFree)

                                            Dim drSource As DataRow = dtFreeStock.NewRow
                                            drSource("StockBarcode") = itemBarcodeText
                                            drSource("UseQuantity") = (drStock("UOMQty") - drStock("StkDiscQty")) * baseValue
                                            dtFreeStock.Rows.Add(drSource)

                                            If itemBarcodeText.ToUpper = itemBarcodeAdd.ToUpper Then
                                                remainQty = remainQty - (drStock("UOMQty") - drStock("StkDiscQty")) - (drStock("UOMQty") - drStock("StkDiscQty")) * baseValue
                                            Else
                                                remainQty = remainQty - ((drStock("UOMQty") - drStock("StkDiscQty")) * baseValue)
                                            End If

                                            drStock("DiscountQtyDisc") = drStock("PriceInput")
                                            Dim dZPPromoPrice As Decimal = Math.Round(Convert.ToDecimal(dr("POSPromoPrice")), 2)
                                            If Convert.ToDecimal(drStock("PriceInput")) > dZPPromoPrice Then
                                                drStock("DiscountQtyDisc") = Convert.ToDecimal(drStock("PriceInput")) - dZPPromoPrice
                                            Else
                                                drStock("DiscountQtyDisc") = 0
                                            End If

                                            Dim aPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & drStock("ItemNo").ToString & "' And AcPromotionSettingID='ADD ON'")
                                            If aPromotionTypeRow.Length < 1 Then
                                                Dim drPromo As DataRow = AcCsdPromotionType.NewRow
                                                drPromo("DocumentNo") = drStock("DocumentNo").ToString
                                                drPromo("ItemNo") = drStock("ItemNo").ToString
                                                drPromo("DiscountValue") = drStock("DiscountQtyDisc") * (drStock("UOMQty") - drStock("StkDiscQty"))
                                                drPromo("AcPromotionSettingID") = "ADD ON"
                                                drPromo("PromotionPlanID") = dr("AcPromotionAddOnPlanID").ToString
                                                drPromo("PromotionSchID") = dr("AcPromotionAddOnPlanSchPromoMID").ToString
                                                drPromo("PromotionBatchID") = dr("AcPromotionAddOnPlanSchPromoMBatchID").ToString
                                                AcCsdPromotionType.Rows.Add(drPromo)

                                            Else
                                                aPromotionTypeRow(0)("DiscountValue") += drStock("DiscountQtyDisc") * (drStock("UOMQty") - drStock("StkDiscQty"))
                                                ' UOMQty equals the StkDiscQty set below, giving the
                                                ' line's final per-unit discount.
                                                drStock("DiscountQtyDisc") = aPromotionTypeRow(0)("DiscountValue") / drStock("UOMQty")
                                            End If

                                            ' Read before StkDiscQty is overwritten on the next
                                            ' line.
                                            itemBarcodeQty = itemBarcodeQty - (drStock("UOMQty") - drStock("StkDiscQty"))
                                            drStock("StkDiscQty") = drStock("UOMQty")
                                            drStock("RangeDiscValue") = drStock("StkDiscQty")
                                        End If
                                    End If
                                End If

                                drStock.EndEdit()
                            Next
                        End If
                    Next

                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' TargetPromotionDate is what GetPromotionFromDB receives for barcodes not yet cached, so set
    ''' it before DoCalculation. Rows already cached are not fetched again when the date changes.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate

    End Sub

    ''' <summary>
    ''' Groups dtSourceTable by the given columns, taking distinct values through DataView.ToTable.
    ''' Each group gets the Sum of sAggregateColumn, the Sum of ItemTotal, and ItemPrice as
    ''' ItemTotal / Sum. Example: two Barcode A lines with UOMQty 2 and 1 and ItemTotal 20 and 14
    ''' give Sum 3, ItemTotal 34 and ItemPrice 11.333..., stored unrounded.
    ''' </summary>
    Private Function GroupByMultiple(ByVal sGroupByColumns() As String, ByVal sAggregateColumn As String, ByVal dtSourceTable As DataTable) As DataTable
        Dim dvTemp As New DataView(dtSourceTable)

        'getting distinct values for group column  
        Dim dtGroup As DataTable = dvTemp.ToTable(True, sGroupByColumns)
        dtGroup.Columns.Add("Sum", GetType(Decimal))
        dtGroup.Columns.Add("ItemTotal", GetType(Decimal))
        dtGroup.Columns.Add("ItemPrice", GetType(Decimal))

        'Getting aggregate value for each group  
        Dim oRw() As DataRow = dtGroup.Select(String.Format("{0}<>''", sGroupByColumns))
        ' Groups left out by this filter keep null Sum, ItemTotal and ItemPrice, and DoCalculation
        ' skips them.
        For Each dr As DataRow In oRw
            Dim sbFilter As New StringBuilder()

            ' Builds a filter such as Barcode = 'A' for one column, joining further columns with
            ' AND.
            For sGColCount As Integer = 0 To sGroupByColumns.Length - 1
                sbFilter.Append(sGroupByColumns(sGColCount))
                sbFilter.Append(" = '")
                ' Single quotes are doubled, so a value containing an apostrophe still forms a
                ' valid filter string.
                sbFilter.Append(dr(sGroupByColumns(sGColCount)).ToString.Replace("'", "''"))
                sbFilter.Append("' ")
                If sGColCount < sGroupByColumns.Length - 1 Then
                    sbFilter.Append(" AND ")
                End If
            Next

            'Getting aggregated value  
            dr("Sum") = dtSourceTable.Compute(String.Format("Sum({0})", sAggregateColumn), sbFilter.ToString())

            ' The average is computed only for a positive total; a zero or negative Sum sets both
            ' values to 0 and avoids dividing by zero.
            If dr("Sum") > 0 Then
                dr("ItemTotal") = dtSourceTable.Compute(String.Format("Sum({0})", "ItemTotal"), sbFilter.ToString())
                dr("ItemPrice") = dr("ItemTotal") / dr("Sum")
            Else
                dr("ItemTotal") = 0
                dr("ItemPrice") = 0
            End If
        Next

        Return dtGroup
    End Function

#End Region

End Class
