''' <summary>
''' Applies member-group ad hoc promotion prices to sale item rows, using a DataTable cache of rows
''' returned by the stored procedure pfPromotionMemberStockGroupAdhSchedule. The constructor sets
''' the promotion type and loads the cache, then InitTargetLocationAndDateAndMemberGroup must set
''' the member group that FindBarcode and GetPromotionFromDB filter and query on.
''' GeneratePromotionTable can prefill the cache for each row of TargetStockList, while FindBarcode
''' fills it per barcode on demand. DoCalculation looks up an item's promotion rows, lowers its
''' price, rewrites its promotion records in AcCsdPromotionType and AcPromotionTransaction, and then
''' empties the cache.
''' </summary>
Public Class POSPromotionMemberStockGroupAdhocSchedule
    Inherits POSPromotionBase
    Implements IPOSPromotion

#Region "Properties"
    Private FPromotionTable As DataTable
    ''' <summary>
    ''' Holds procedure result rows for every barcode queried so far; it grows through Merge and is
    ''' emptied by DoCalculation after any lookup that is not Nothing.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Private FTargetMemberGroup As String

    Public Property PromotionTable As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(value As DataTable)
            FPromotionTable = value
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

    ''' <summary>
    ''' Used both as the MemberGroup filter on the cache and as the last procedure argument, so it
    ''' must be set before any lookup.
    ''' </summary>
    Public Property TargetMemberGroup As String
        Get
            Return FTargetMemberGroup
        End Get
        Set(value As String)
            FTargetMemberGroup = value
        End Set
    End Property
#End Region

#Region "Constructor"
    ''' <summary>
    ''' Constructing an instance runs a database query, because the cache is loaded here.
    ''' </summary>
    Public Sub New()
        Call InitPromotionType()
        Call InitPromotionTableCache()
    End Sub
#End Region

#Region "Method"
    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_MemberStockGroup_AdHoc
    End Sub

    ''' <summary>
    ''' Uses the same procedure as GetPromotionFromDB, but with fixed arguments instead of a
    ''' barcode, price and group, so the cache starts out with that procedure's columns for the
    ''' later Merge and Select calls.
    ''' </summary>
    Private Sub InitPromotionTableCache()
        Dim scp As New SmartPOSCommand(String.Empty)
        scp.SQL = "Exec pfPromotionMemberStockGroupAdhSchedule '','3000-01-01',0,'' "
        PromotionTableCache = scp.ExecuteDataTable
    End Sub

    ''' <summary>
    ''' Rows.Find searches by the cache's primary key, so the cache must have a key whose value is
    ''' the barcode. A barcode already present is not queried again; a missing one is fetched with
    ''' TargetPromotionDate and that stock row's PriceInput.
    ''' </summary>
    Public Sub GeneratePromotionTable()
        'Query from DB to create a promotion table as cache
        'After that, fill again the cache table out based on the query of the FindBarcode function
        For Each rowStock As DataRow In TargetStockList.Rows
            Dim rowFilter As DataRow = PromotionTableCache.Rows.Find(rowStock("Barcode").ToString)
            If (rowFilter Is Nothing) Then
                PromotionTableCache.Merge(GetPromotionFromDB(rowStock.Item("Barcode").ToString, TargetPromotionDate, Convert.ToDecimal(rowStock("PriceInput"))))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the cached rows for the current member group and this barcode. On a miss it asks the
    ''' database once and filters again, so an empty array means the procedure returned nothing
    ''' matching either.
    ''' </summary>
    Public Function FindBarcode(ByVal strBarcode As String, ByVal fPOSPrice As Decimal, ByVal dtCreateDate As Date) As DataRow()
        Dim scp As New SmartPOSCommand("MemberGroup=@MemberGroup#s And StockBarcode=@StockBarcode#s")
        scp.SetParameter("MemberGroup", TargetMemberGroup, True)
        scp.SetParameter("StockBarcode", strBarcode, True)

        ' GenerateScript turns the command text, with both parameters set, into the filter
        ' expression for DataTable.Select.
        Dim arrRow() As DataRow = PromotionTableCache.Select(scp.GenerateScript(scp.SQL))
        If (arrRow.Length = 0) Then
            ' Unlike GeneratePromotionTable, this lookup uses the item's own create date rather
            ' than TargetPromotionDate.
            PromotionTableCache.Merge(GetPromotionFromDB(strBarcode, dtCreateDate, fPOSPrice))
            arrRow = PromotionTableCache.Select(scp.GenerateScript(scp.SQL))
        End If

        Return arrRow
    End Function

    Private Function GetPromotionFromDB(ByVal strBarcode As String, ByVal dDate As Date, ByVal fPOSPrice As Decimal) As DataTable
        Dim scp As New SmartPOSCommand(String.Empty)
        scp.SQL = "Exec pfPromotionMemberStockGroupAdhSchedule @StockBarcode#s, @TargetPromotionDate#t, @POSPrice#n, @TargetMemberGroup#s"
        scp.SetParameter("StockBarcode", strBarcode, True)
        scp.SetParameter("TargetPromotionDate", dDate)
        ' The price is passed as text, using the current culture's decimal format.
        scp.SetParameter("POSPrice", fPOSPrice.ToString, True)
        scp.SetParameter("TargetMemberGroup", TargetMemberGroup, True)
        Return scp.ExecuteDataTable
    End Function

    ''' <summary>
    ''' Every matching promotion row is compared against the item's current PromoPrice, which
    ''' earlier matches may already have lowered. The lowest promo price therefore wins, and because
    ''' each applied match deletes the earlier MEMBER GROUP records, only the last applied match
    ''' stays recorded.
    ''' </summary>
    Public Sub DoCalculation(ByVal oRow As DataRow)
        Dim objArr As DataRow() = FindBarcode(oRow("Barcode").ToString, Convert.ToDecimal(oRow("PriceInput")), CDate(oRow("CreateDate")))
        If Not (objArr Is Nothing) Then
            For Each rowFind As DataRow In objArr
                oRow.BeginEdit()
                Dim fPromoPrice As Decimal = 0
                Dim bApplyDiscount As Boolean = False

                ' A promotion only counts when it is strictly cheaper than the price already on
                ' the row; e.g. PromoPrice 10.00 against POSPromoPrice 8.50 applies, while 8.50
                ' against 8.50 does not.
                If (Convert.ToDecimal(oRow("PromoPrice"))) > (Convert.ToDecimal(rowFind("POSPromoPrice"))) Then
                    fPromoPrice = CDec(rowFind("POSPromoPrice"))
                    bApplyDiscount = True
                Else
                    bApplyDiscount = False
                End If

                ' Math.Round defaults to banker's rounding, so 8.125 becomes 8.12 and 8.135
                ' becomes 8.14.
                fPromoPrice = Math.Round(fPromoPrice, 2)
                If (bApplyDiscount) Then
                    ' Example: PriceInput 12.00 with promo 8.50 gives CardGroupDiscount 3.50 and
                    ' PromoPrice 8.50. With PriceInput 8.00, the discount is set to 0 and
                    ' PromoPrice is left as it was.
                    If Convert.ToDecimal(oRow("PriceInput")) > fPromoPrice Then
                        oRow("CardGroupDiscount") = Convert.ToDecimal(oRow("PriceInput")) - fPromoPrice
                        oRow("PromoPrice") = fPromoPrice
                        ' The member-group discount replaces any other promotion discount on the
                        ' item.
                        oRow("DiscountPromo") = 0

                        Dim rowArr As DataRow()
                        'Delete STOCK and MEMBER GROUP
                        rowArr = AcCsdPromotionType.Select("ItemNo=" & oRow("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK' OR AcPromotionSettingID='MEMBER GROUP')")
                        For Each rowFill As DataRow In rowArr
                            ' Rows already marked deleted are skipped, because Select can still
                            ' return them and calling Delete on them again would throw.
                            If rowFill.RowState <> DataRowState.Deleted Then
                                rowFill.BeginEdit()
                                rowFill.Delete()
                                rowFill.EndEdit()
                            End If
                        Next

                        'Delete PromotionTransaction MEMBER GROUP
                        rowArr = AcPromotionTransaction.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                        For Each rowFill As DataRow In rowArr
                            If rowFill.RowState <> DataRowState.Deleted Then
                                rowFill.BeginEdit()
                                rowFill.Delete()
                                rowFill.EndEdit()
                            End If
                        Next

                        ' Records the applied discount for the item, along with the plan, ad hoc
                        ' schedule and batch IDs taken from the matching cache row.
                        Dim rowPromo As DataRow = AcCsdPromotionType.NewRow
                        rowPromo("DocumentNo") = oRow("DocumentNo").ToString
                        rowPromo("ItemNo") = oRow("ItemNo").ToString
                        rowPromo("DiscountValue") = oRow("CardGroupDiscount").ToString
                        rowPromo("AcPromotionSettingID") = "MEMBER GROUP"
                        rowPromo("PromotionPlanID") = rowFind("AcPromotionMemberGroupPlanID").ToString
                        rowPromo("PromotionSchID") = rowFind("AcPromotionMemberGroupPlanAdhPromoMID").ToString
                        rowPromo("PromotionBatchID") = rowFind("AcPromotionMemberGroupPlanAdhPromoMBatchID").ToString
                        AcCsdPromotionType.Rows.Add(rowPromo)
                    Else
                        oRow("CardGroupDiscount") = 0
                    End If
                End If
                oRow.EndEdit()
            Next
            ' Emptying the cache makes the next FindBarcode go back to the database, so prices are
            ' read fresh for every item.
            PromotionTableCache.Rows.Clear()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Sets the base-class location and date together with the member group; call this before
    ''' GeneratePromotionTable, FindBarcode or DoCalculation.
    ''' </summary>
    Public Sub InitTargetLocationAndDateAndMemberGroup(tarLocation As String, tarDate As Date, tarMemberGroup As String)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
        TargetMemberGroup = tarMemberGroup
    End Sub
End Class


''' <summary>
''' Follows the same flow as the ad hoc class above, but for scheduled member-group promotions. The
''' cache and lookups come from pfPromotionMemberStockGroupNormalSchedule, and the schedule and
''' batch IDs are read from the SchPromoM columns.
''' </summary>
Public Class POSPromotionMemberStockGroupNormalSchedule
    Inherits POSPromotionBase
    Implements IPOSPromotion

#Region "Properties"
    Private FPromotionTable As DataTable
    Private FPromotionTableCache As DataTable
    Private FTargetMemberGroup As String

    Public Property PromotionTable As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(value As DataTable)
            FPromotionTable = value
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

    Public Property TargetMemberGroup As String
        Get
            Return FTargetMemberGroup
        End Get
        Set(value As String)
            FTargetMemberGroup = value
        End Set
    End Property
#End Region

#Region "Constructor"
    Public Sub New()
        Call InitPromotionType()
        Call InitPromotionTableCache()
    End Sub
#End Region

#Region "Method"
    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_MemberStockGroup_Schedule
    End Sub

    Private Sub InitPromotionTableCache()
        Dim scp As New SmartPOSCommand(String.Empty)
        ' Loads the starting cache with fixed arguments, which gives it this procedure's columns
        ' for the later Merge and Select calls.
        scp.SQL = "Exec pfPromotionMemberStockGroupNormalSchedule '','3000-01-01',0,'' "
        PromotionTableCache = scp.ExecuteDataTable
    End Sub

    Public Sub GeneratePromotionTable()
        'Query from DB to create a promotion table as cache
        'After that, fill again the cache table out based on the query of the FindBarcode function
        For Each rowStock As DataRow In TargetStockList.Rows
            ' Needs a primary key on the cache whose value is the barcode; only barcodes not yet
            ' cached are queried, using TargetPromotionDate and the stock row's PriceInput.
            Dim rowFilter As DataRow = PromotionTableCache.Rows.Find(rowStock("Barcode").ToString)
            If (rowFilter Is Nothing) Then
                PromotionTableCache.Merge(GetPromotionFromDB(rowStock.Item("Barcode").ToString, TargetPromotionDate, Convert.ToDecimal(rowStock("PriceInput"))))
            End If
        Next
    End Sub

    Public Function FindBarcode(ByVal strBarcode As String, ByVal fPOSPrice As Decimal, ByVal dtCreateDate As Date) As DataRow()
        Dim scp As New SmartPOSCommand("MemberGroup=@MemberGroup#s And StockBarcode=@StockBarcode#s")
        scp.SetParameter("MemberGroup", TargetMemberGroup, True)
        scp.SetParameter("StockBarcode", strBarcode, True)

        Dim arrRow() As DataRow = PromotionTableCache.Select(scp.GenerateScript(scp.SQL))
        ' On a miss, the database is queried once with the item's create date and price, and the
        ' filter is then run again.
        If (arrRow.Length = 0) Then
            PromotionTableCache.Merge(GetPromotionFromDB(strBarcode, dtCreateDate, fPOSPrice))
            arrRow = PromotionTableCache.Select(scp.GenerateScript(scp.SQL))
        End If

        Return arrRow
    End Function

    Private Function GetPromotionFromDB(ByVal strBarcode As String, ByVal dDate As Date, ByVal fPOSPrice As Decimal) As DataTable
        Dim scp As New SmartPOSCommand(String.Empty)
        scp.SQL = "Exec pfPromotionMemberStockGroupNormalSchedule @StockBarcode#s, @TargetPromotionDate#t, @POSPrice#n, @TargetMemberGroup#s"
        scp.SetParameter("StockBarcode", strBarcode, True)
        scp.SetParameter("TargetPromotionDate", dDate)
        scp.SetParameter("POSPrice", fPOSPrice.ToString, True)
        scp.SetParameter("TargetMemberGroup", TargetMemberGroup, True)
        Return scp.ExecuteDataTable
    End Function

    ''' <summary>
    ''' Each match is compared with the possibly already lowered PromoPrice, so the cheapest
    ''' applicable schedule sets the price, and the last applied match leaves the only MEMBER GROUP
    ''' record.
    ''' </summary>
    Public Sub DoCalculation(ByVal oRow As DataRow)
        Dim objArr As DataRow() = FindBarcode(oRow("Barcode").ToString, Convert.ToDecimal(oRow("PriceInput")), CDate(oRow("CreateDate")))
        ' An empty result leaves the item unchanged and leaves the cache uncleared.
        If (objArr.Length > 0) Then
            For Each rowFind As DataRow In objArr
                oRow.BeginEdit()
                Dim fPromoPrice As Decimal = 0
                Dim bApplyDiscount As Boolean = False

                If (Convert.ToDecimal(oRow("PromoPrice"))) > (Convert.ToDecimal(rowFind("POSPromoPrice"))) Then
                    fPromoPrice = CDec(rowFind("POSPromoPrice"))
                    bApplyDiscount = True
                Else
                    bApplyDiscount = False
                End If

                ' Banker's rounding to two places, e.g. 5.005 becomes 5.00.
                fPromoPrice = Math.Round(fPromoPrice, 2)
                If (bApplyDiscount) Then
                    ' If the schedule price is not below PriceInput, only the card group discount
                    ' is zeroed and PromoPrice keeps its previous value.
                    If Convert.ToDecimal(oRow("PriceInput")) > fPromoPrice Then
                        oRow("CardGroupDiscount") = Convert.ToDecimal(oRow("PriceInput")) - fPromoPrice
                        oRow("PromoPrice") = fPromoPrice
                        oRow("DiscountPromo") = 0

                        Dim rowArr As DataRow()
                        'Delete STOCK and MEMBER GROUP
                        rowArr = AcCsdPromotionType.Select("ItemNo=" & oRow("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK' OR AcPromotionSettingID='MEMBER GROUP')")
                        For Each rowFill As DataRow In rowArr
                            If rowFill.RowState <> DataRowState.Deleted Then
                                rowFill.BeginEdit()
                                rowFill.Delete()
                                rowFill.EndEdit()
                            End If
                        Next

                        'Delete PromotionTransaction MEMBER GROUP
                        rowArr = AcPromotionTransaction.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                        For Each rowFill As DataRow In rowArr
                            If rowFill.RowState <> DataRowState.Deleted Then
                                rowFill.BeginEdit()
                                rowFill.Delete()
                                rowFill.EndEdit()
                            End If
                        Next

                        Dim rowPromo As DataRow = AcCsdPromotionType.NewRow
                        rowPromo("DocumentNo") = oRow("DocumentNo").ToString
                        rowPromo("ItemNo") = oRow("ItemNo").ToString
                        rowPromo("DiscountValue") = oRow("CardGroupDiscount").ToString
                        rowPromo("AcPromotionSettingID") = "MEMBER GROUP"
                        rowPromo("PromotionPlanID") = rowFind("AcPromotionMemberGroupPlanID").ToString
                        ' The schedule and batch IDs come from the scheduled-plan columns rather
                        ' than the ad hoc ones.
                        rowPromo("PromotionSchID") = rowFind("AcPromotionMemberGroupPlanSchPromoMID").ToString
                        rowPromo("PromotionBatchID") = rowFind("AcPromotionMemberGroupPlanSchPromoMBatchID").ToString
                        AcCsdPromotionType.Rows.Add(rowPromo)
                    Else
                        oRow("CardGroupDiscount") = 0
                    End If
                End If
                oRow.EndEdit()
            Next
            ' The cache is cleared after every item that had matches, so the next lookup queries
            ' the database again.
            PromotionTableCache.Rows.Clear()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Must run before any lookup, because TargetMemberGroup filters both the cache and the
    ''' procedure call.
    ''' </summary>
    Public Sub InitTargetLocationAndDateAndMemberGroup(tarLocation As String, tarDate As Date, tarMemberGroup As String)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
        TargetMemberGroup = tarMemberGroup
    End Sub
End Class
