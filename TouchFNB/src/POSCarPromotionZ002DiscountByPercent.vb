''' <summary>
''' Applies a stored-procedure promotion price to one sales line row, tagged as Z002. DoCalculation
''' chooses the price basis and asks FindBarcode, which answers from an in-memory cache and queries
''' the database only once per stock and UOM pair. The lowest returned price is then written to the
''' line. When it beats the line's PromoPrice, any Z001/Z002 record for the item in
''' AcCsdPromotionType is replaced by a new Z002 record. Location, date and membership are read only
''' at fetch time, so they should be set before the first lookup.
''' </summary>
Public Class POSCarPromotionZ002DiscountByPercent
    Inherits POSPromotionBase
    Implements IPOSPromotion


    ''' <summary>
    ''' Lists each stock and UOM pair already queried, even those with no promotion, so they are not
    ''' fetched again.
    ''' </summary>
    Private FStockCheckTable As DataTable
    Property StockCheckTable As DataTable
        Get
            Return FStockCheckTable
        End Get
        Set(value As DataTable)
            FStockCheckTable = value
        End Set
    End Property

    ''' <summary>
    ''' Accumulates the merged rows from all fetches, possibly several per pair; nothing removes
    ''' them here.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the stored procedure as Y/N; pairs already cached keep the rows fetched under the
    ''' earlier value.
    ''' </summary>
    Private FTargetCustomerIsMember As Boolean
    Property TargetCustomerIsMember As Boolean
        Get
            Return FTargetCustomerIsMember
        End Get
        Set(value As Boolean)
            FTargetCustomerIsMember = value
        End Set
    End Property

    ''' <summary>
    ''' Both tables exist after this, which FindBarcode relies on from its first call.
    ''' </summary>
    Sub New()
        Call InitPromotionType()
        Call InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        Me.PromotionType = PromotionTypes.Promotion_Z002_DiscountByPercent
    End Sub

    ''' <summary>
    ''' Filters and sort in FindBarcode use these names, and the stored procedure's result columns
    ''' must match them for merged rows to be selected.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        FPromotionTableCache = New DataTable
        FPromotionTableCache.Columns.Add("AcStockID", GetType(String))
        FPromotionTableCache.Columns.Add("AcStockUOMID", GetType(String))
        FPromotionTableCache.Columns.Add("PromoPrice", GetType(Decimal))
        FPromotionTableCache.Columns.Add("StartDate", GetType(Date))
        FPromotionTableCache.Columns.Add("EndDate", GetType(Date))
        FPromotionTableCache.Columns.Add("BonusBuyNumber", GetType(String))
        FPromotionTableCache.Columns.Add("BonusBuyDescription", GetType(String))

        FStockCheckTable = New DataTable
        FStockCheckTable.Columns.Add("AcStockID", GetType(String))
        FStockCheckTable.Columns.Add("AcStockUOMID", GetType(String))
    End Sub

    ''' <summary>
    ''' Returns the cached rows cheapest first, so index 0 holds the best price. Price-exclusive
    ''' lines get none.
    ''' </summary>
    Function FindBarcode(ByVal strStockID As String, ByVal strUOMID As String, bIsPrcieBookExclusive As Boolean, fPOSPrice As Decimal) As DataRow()
        ' Returns an empty array, not Nothing, and does not mark the pair as checked.
        If bIsPrcieBookExclusive Then Return New DataRow() {}
        Dim objRows As DataRow()
        ' Doubling apostrophes keeps an id containing one from breaking the quoted filter value.
        objRows = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice Asc")
        If objRows.Length = 0 Then
            Dim StockCheckRows As DataRow()
            'Check if this item is being searched before?
            StockCheckRows = FStockCheckTable.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'")
            ' Recording the pair before querying means a query that throws is not retried for that
            ' pair.
            If StockCheckRows.Length = 0 Then
                Dim StockCheckRow As DataRow = FStockCheckTable.NewRow
                StockCheckRow("AcStockID") = strStockID
                StockCheckRow("AcStockUOMID") = strUOMID
                FStockCheckTable.Rows.Add(StockCheckRow)
                ' The price from this first call is the only one sent; later prices for the pair
                ' do not trigger a new query.
                FPromotionTableCache.Merge(GetPromotionFromDB(strStockID, strUOMID, TargetLocation, TargetPromotionDate, fPOSPrice))
                ' Selected again so the merged rows are returned in price order.
                objRows = FPromotionTableCache.Select("AcStockID='" & strStockID.Replace("'", "''") & "' And AcStockUOMID='" & strUOMID.Replace("'", "''") & "'", "PromoPrice Asc")
            End If
        End If
        Return objRows
    End Function

    ''' <summary>
    ''' Passes location, stock, UOM, date, price and membership to the stored procedure; its table
    ''' is merged into the cache by FindBarcode.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strStockID As String, ByVal strUOMID As String, strLocationID As String, ByVal dDate As Date, fPOSPrice As Decimal) As DataTable
        Dim objCmd As New SmartPOSCommand(String.Empty)
        objCmd.SQL = "Exec pfPOSCarPromotionZ002DiscountByPercent @AcLocationID#s, @AcStockID#s, @AcStockUOMID#s, @TargetPromotionDate#d, @TargetPOSPrice#n, @IsMember#s"
        objCmd.SetParameter("AcLocationID", strLocationID, True)
        objCmd.SetParameter("AcStockID", strStockID, True)
        objCmd.SetParameter("AcStockUOMID", strUOMID, True)
        objCmd.SetParameter("TargetPromotionDate", dDate)
        objCmd.SetParameter("TargetPOSPrice", fPOSPrice)
        objCmd.SetParameter("IsMember", SmartPOSLib.BooleanToStringYN(TargetCustomerIsMember), True)
        Return objCmd.ExecuteDataTable
    End Function

    Public Sub DoCalculation(ByVal oRow As DataRow)
        ' Refund lines get no Z002 pricing.
        If oRow("IsRefund").ToString = "Y" Then Exit Sub
        ' The current header row decides staff purchase, in which case POSPrice is used instead of
        ' ItemPriceDefault.
        Dim oSingleKey As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim fPOSPrice As Decimal = CDec(oRow("ItemPriceDefault"))
        If oSingleKey("IsStaffPurchase") = "Y" Then
            fPOSPrice = CDec(oRow("POSPrice"))
        End If
        Dim objRows As DataRow() = FindBarcode(oRow("StockID").ToString, oRow("UOM").ToString, oRow("IsPriceExclusive").ToString.Equals("Y"), fPOSPrice)
        If objRows.Length > 0 Then
            oRow.BeginEdit()
            Dim fPromoPrice As Decimal = 0.0
            ' Index 0 is the cheapest row; the to-even rounding turns 8.125 into 8.12.
            fPromoPrice = CDec(objRows(0)("PromoPrice"))
            fPromoPrice = Math.Round(fPromoPrice, 2)

            ' Set whenever a Z002 row exists, whether or not PromoPrice is lowered below.
            oRow("Z002") = "Y"
            oRow("Z002PromoPrice") = fPromoPrice
            ' E.g. default 20.00 and promo 16.00 give 4.00 off per unit.
            oRow("Z002DiscPerQty") = Convert.ToDecimal(oRow("ItemPriceDefault")) - fPromoPrice
            ' Only a strictly lower price wins; a tie changes nothing further.
            If Convert.ToDecimal(oRow("PromoPrice")) > fPromoPrice Then
                oRow("PromoPrice") = fPromoPrice

                'Remove AcPromotionSettingID='Z001' or 'Z002' if there is any
                Dim PromoTypes = AcCsdPromotionType.Select("ItemNo='" + oRow("ItemNo").ToString + "' And (AcPromotionSettingID='Z001' Or AcPromotionSettingID='Z002')")
                ' Clears both Z001 and Z002 records for the item, so the new Z002 record is the
                ' only one that describes the line's price.
                For Each PromoTypeRow In PromoTypes
                    If Not PromoTypeRow.RowState = DataRowState.Deleted Then
                        PromoTypeRow.BeginEdit()
                        PromoTypeRow.Delete()
                        PromoTypeRow.EndEdit()
                    End If
                Next

                ' Record carries a new GUID, the per-unit discount and plan and schedule ids from
                ' the cheapest row, with batch id fixed at "1".
                Dim dsNewType As DataRow = AcCsdPromotionType.NewRow
                dsNewType("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                dsNewType("DocumentNo") = oRow("DocumentNo").ToString
                dsNewType("ItemNo") = oRow("ItemNo").ToString
                dsNewType("DiscountValue") = CDec(oRow("Z002DiscPerQty"))
                dsNewType("AcPromotionSettingID") = "Z002"
                dsNewType("PromotionPlanID") = objRows(0)("BonusBuyNumber").ToString
                dsNewType("PromotionSchID") = objRows(0)("BonusBuyDescription").ToString
                dsNewType("PromotionBatchID") = "1"
                AcCsdPromotionType.Rows.Add(dsNewType)
            ElseIf Convert.ToDecimal(oRow("PromoPrice")) < fPromoPrice Then
                'Remove AcPromotionSettingID='Z002' if there is any
                Dim PromoTypes = AcCsdPromotionType.Select("ItemNo='" + oRow("ItemNo").ToString + "' And AcPromotionSettingID='Z002'")
                ' The existing lower PromoPrice stands, so only Z002 records are dropped and a
                ' Z001 record is kept.
                For Each PromoTypeRow In PromoTypes
                    If Not PromoTypeRow.RowState = DataRowState.Deleted Then
                        PromoTypeRow.BeginEdit()
                        PromoTypeRow.Delete()
                        PromoTypeRow.EndEdit()
                    End If
                Next
            End If
            ' Applies all the column edits made since BeginEdit at once.
            oRow.EndEdit()

        End If
    End Sub

    ''' <summary>
    ''' Location and date used for later fetches; cached pairs are not refreshed when these change.
    ''' </summary>
    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub

End Class
