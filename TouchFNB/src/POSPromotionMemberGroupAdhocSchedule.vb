' Applies a member-group ad hoc schedule price to a sales line and, when enabled, caps the
' discounted quantity against per-location and per-member limits counted on a POS server. Schedule
' rows come from the pfPromotionMemberGroupAdhSchedule procedure and collect in
' FPromotionTableCache. FindBarcode filters that cache by TargetMemberGroup and barcode, and fills
' it from the database when nothing matches. DoCalculation takes a detail row and its master row,
' applies the lower of the two prices, and records the outcome in the inherited AcCsdPromotionType
' and AcPromotionTransaction tables. InitTargetLocationAndDateAndMemberGroup needs to run before
' any lookup, because the group it sets is both the cache filter and a procedure argument.
Imports System.Data.SqlClient
Imports System.Math
Public Class POSPromotionMemberGroupAdhocSchedule
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Private FPromotionTable As DataTable
    ''' <summary>
    ''' Schedule rows gathered by repeated Merge calls; DoCalculation empties it when it finishes,
    ''' so it only holds rows fetched since the last calculation.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    Private FTargetMemberGroup As String
    ''' <summary>
    ''' Set True once the POS server query has filled its result and False when that query throws;
    ''' it is read only together with the same flags that gate the query, so it always reflects the
    ''' current schedule row's attempt.
    ''' </summary>
    Dim bIsPOSServerQuerySuccess As Boolean = False
    ''' <summary>
    ''' Taken from the current schedule row's MemberGroupIsEnableLimitedQty column, where only "Y"
    ''' counts as enabled.
    ''' </summary>
    Dim bMemberGroupIsEnableLimitedQty As Boolean = False
    ''' <summary>
    ''' DoCalculation clears this flag for each schedule row, and only the server check sets it
    ''' to True.
    ''' </summary>
    Dim bIsHitLimitedQty As Boolean = False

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
    ''' Used both as the Select filter in FindBarcode and as the last argument to the schedule
    ''' procedure, so lookups made before it is set use whatever value it holds then.
    ''' </summary>
    Public Property TargetMemberGroup As String
        Get
            Return FTargetMemberGroup
        End Get
        Set(value As String)
            FTargetMemberGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Creating an instance sets the promotion type and then makes one database call to load the
    ''' starting cache.
    ''' </summary>
    Public Sub New()
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_MemberGroup_AdHoc
    End Sub

    Private Sub InitPromotionTableCache()
        Dim strSQL As New SmartPOSCommand(String.Empty)
        ' The procedure is called with fixed arguments instead of any line's data; the table it
        ' returns becomes the base that every later Merge adds rows to.
        strSQL.SQL = "Exec pfPromotionMemberGroupAdhSchedule '','3000-01-01',0,'' "
        FPromotionTableCache = strSQL.ExecuteDataTable
    End Sub

    ''' <summary>
    ''' Pre-fills the cache for every row of the inherited TargetStockList so later FindBarcode
    ''' calls can be served without a query.
    ''' </summary>
    Public Sub GeneratePromotionTable()
        For Each row As DataRow In TargetStockList.Rows
            ' Rows.Find compares the barcode against the cache's primary key, so the cache needs a
            ' one-column primary key for this call; unlike FindBarcode, this check ignores the
            ' member group.
            Dim result As DataRow = FPromotionTableCache.Rows.Find(row("Barcode").ToString)
            If result Is Nothing Then
                ' A miss here is fetched with the shared TargetPromotionDate and the stock row's
                ' PriceInput, and merged into the cache.
                FPromotionTableCache.Merge(GetPromotionFromDB(row("Barcode").ToString, TargetPromotionDate, Convert.ToDecimal(row("PriceInput"))))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the cached schedule rows for the current member group and barcode, going to the
    ''' database at most once per call.
    ''' </summary>
    Public Function FindBarcode(strBarcode As String, fPOSPrice As Decimal, dtCreateDate As Date) As DataRow()
        Dim strSQL As New SmartPOSCommand("MemberGroup=@MemberGroup#s And StockBarcode=@StockBarcode#s")
        strSQL.SetParameter("MemberGroup", TargetMemberGroup, True)
        strSQL.SetParameter("StockBarcode", strBarcode, True)
        ' The filter text produced by GenerateScript, with both values filled in, is used directly
        ' as a DataTable.Select expression; Select returns an empty array when nothing matches.
        Dim selRows As DataRow() = FPromotionTableCache.[Select](strSQL.GenerateScript(strSQL.SQL))
        If selRows.Length = 0 Then
            ' On a miss the schedule is fetched for the line's own date and price, then the same
            ' filter runs again; if the database has nothing either, an empty array comes back and
            ' DoCalculation's loop does nothing.
            FPromotionTableCache.Merge(GetPromotionFromDB(strBarcode, dtCreateDate, fPOSPrice))
            selRows = FPromotionTableCache.[Select](strSQL.GenerateScript(strSQL.SQL))
        End If
        Return selRows
    End Function

    ''' <summary>
    ''' Runs the schedule procedure for one barcode, date, price and the current member group; the
    ''' price is passed in its string form.
    ''' </summary>
    Private Function GetPromotionFromDB(strBarcode As String, dDate As Date, fPOSPrice As Decimal) As DataTable
        Dim strSQL As New SmartPOSCommand(String.Empty)
        strSQL.SQL = "Exec pfPromotionMemberGroupAdhSchedule @StockBarcode#s, @TargetPromotionDate#t, @POSPrice#n, @TargetMemberGroup#s"
        strSQL.SetParameter("StockBarcode", strBarcode, True)
        strSQL.SetParameter("TargetPromotionDate", dDate)
        strSQL.SetParameter("POSPrice", fPOSPrice.ToString, True)
        strSQL.SetParameter("TargetMemberGroup", TargetMemberGroup, True)
        Return strSQL.ExecuteDataTable
    End Function

    ''' <summary>
    ''' oRowD is the sales line being priced and oRowM its header, which supplies CardID,
    ''' DocumentDate and the counter and cashier fields written to the transaction row.
    ''' </summary>
    Public Sub DoCalculation(oRowD As DataRow, oRowM As DataRow)
        Dim dkhUomQtyL As Decimal = 0.0
        Dim dkhUomQtyC As Decimal = 0.0
        Dim dkhUomQty As Decimal = 0.0
        Dim dUomQtyAutoGen As Decimal = 0.0
        Dim dAdjUomQty As Decimal = 0.0
        Dim dTotalAssignPromoSale As Decimal = 0.0
        Dim dt1 As DataTable = New DataTable
        ' The line's CreateDate is the date used if the schedule has to be fetched from the
        ' database.
        Dim posRowP As DataRow() = FindBarcode(oRowD("Barcode").ToString, Convert.ToDecimal(oRowD("PriceInput")), oRowD("CreateDate"))
        If Not posRowP Is Nothing Then
            For Each findRow As DataRow In posRowP

                If findRow("MemberGroupIsEnableLimitedQty").ToString = "Y" Then
                    bMemberGroupIsEnableLimitedQty = True
                Else
                    bMemberGroupIsEnableLimitedQty = False
                End If

                oRowD.BeginEdit()
                bIsHitLimitedQty = False

                Dim dPromoPrice As Decimal = 0.0
                Dim bIsSetPrice As Boolean = False
                Dim selRowsmg As DataRow() = AcPromotionTransaction.Select("AcPromotionSettingID = 'MEMBER GROUP' ")

                ' Keeps whichever price is lower: with PromoPrice 10.00 and a schedule
                ' POSPromoPrice of 8.125 the schedule wins and bIsSetPrice is True; if the line is
                ' already at or below the schedule price, its own price stays and bIsSetPrice is
                ' False.
                If Convert.ToDecimal(oRowD("PromoPrice")) > Convert.ToDecimal(findRow("POSPromoPrice")) Then
                    dPromoPrice = findRow("POSPromoPrice")
                    bIsSetPrice = True
                Else
                    dPromoPrice = oRowD("PromoPrice")
                    bIsSetPrice = False
                End If

                ' Math.Round on a Decimal rounds halves to even, so 8.125 becomes 8.12 while 8.135
                ' becomes 8.14.
                dPromoPrice = Round(dPromoPrice, 2)

                ' A line the schedule does not cheapen still goes on when limited quantity is
                ' enabled; otherwise the line is left as it was.
                If bIsSetPrice Or bMemberGroupIsEnableLimitedQty Then
                    ' When PriceInput is not above the chosen price there is no discount to give,
                    ' and the branch further down strips this line's MEMBER GROUP records.
                    If Convert.ToDecimal(oRowD("PriceInput")) > dPromoPrice Then
                        ' Only with a POS server and limited quantity enabled is anything counted;
                        ' otherwise bIsHitLimitedQty stays False and the discount applies with no
                        ' cap.
                        If DefaultSetting.IsPOSServerFound And bMemberGroupIsEnableLimitedQty Then
                            Try
                                Dim cmdPOSServerV As New SmartPOSCommand("Exec dbo.[pfCalculatePromotionTransaction] @PromotionSettingID#s, @AcLocationID#s, @CardID#s, @StockID#s, @Uom#s, @Barcode#s, @DocumentDate#d, @PromoStartDate#d, @PromoEndDate#d ")
                                cmdPOSServerV.SetParameter("PromotionSettingID", "MEMBER GROUP", True)
                                cmdPOSServerV.SetParameter("AcLocationID", DefaultSetting.sUpCounter, True)
                                cmdPOSServerV.SetParameter("CardID", oRowM("CardID"))
                                cmdPOSServerV.SetParameter("StockID", oRowD("StockID"))
                                cmdPOSServerV.SetParameter("Uom", oRowD("Uom"))
                                cmdPOSServerV.SetParameter("Barcode", oRowD("Barcode").ToString, True)
                                cmdPOSServerV.SetParameter("DocumentDate", oRowM("DocumentDate"))
                                cmdPOSServerV.SetParameter("PromoStartDate", findRow("SchPromoStartDate"))
                                cmdPOSServerV.SetParameter("PromoEndDate", findRow("SchPromoEndDate"))
                                ' The query goes straight to the POS server connection string
                                ' through a SqlDataAdapter; its result holds sold quantities by
                                ' location and by card, each for PromoDate and for PromoDateRange.
                                Dim adp As New SqlDataAdapter(cmdPOSServerV.GenerateScript(cmdPOSServerV.SQL), DefaultSetting.POSServerConnectionString)
                                adp.Fill(dt1)
                                adp.Dispose()
                                bIsPOSServerQuerySuccess = True

                                Dim intOtherUnsoldQty As Decimal = 0
                                ' Sums MEMBER GROUP transaction quantities for the same barcode on
                                ' other lines of this sale, which the server has not counted yet;
                                ' this ItemNo is excluded because its own earlier record is
                                ' deleted and rewritten below. Compute gives DBNull when no rows
                                ' match, which leaves the total at 0.
                                Dim objOtherUnsoldQty = AcPromotionTransaction.Compute("sum(UomQty)", "ItemNo<>" & oRowD("ItemNo").ToString & " And Barcode='" & oRowD("Barcode").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                                If objOtherUnsoldQty IsNot DBNull.Value Then
                                    intOtherUnsoldQty = objOtherUnsoldQty
                                End If

                                ' Only the first row of the server result supplies the sold
                                ' counts.
                                Dim row As DataRow = dt1.Rows(0)

                                ' The four branches differ only in the sold-count columns. A reset
                                ' flag of "Y" uses the PromoDate count, and "N" uses the
                                ' PromoDateRange count. A flag value other than "Y" or "N" matches
                                ' no branch, so every quantity stays 0 and bIsHitLimitedQty stays
                                ' False.
                                If findRow("MemberGroupResetQtyByLocation").ToString = "Y" And findRow("MemberGroupResetQtyByMember").ToString = "Y" Then
                                    ' The net quantity, UomQty minus StkDiscQty, is added to the
                                    ' used totals only when negative, so a return of -2 lowers
                                    ' both by 2 while a positive quantity adds nothing here.
                                    If (oRowD("UomQty") - oRowD("StkDiscQty")) < 0 Then dTotalAssignPromoSale = (oRowD("UomQty") - oRowD("StkDiscQty"))
                                    ' Both used totals must be strictly below their limits;
                                    ' reaching either limit counts as a hit.
                                    If row("QtySoldByLocationPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByLocation") And row("QtySoldByCardIDPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByMember") Then
                                        bIsHitLimitedQty = False
                                        ' Remaining = limit minus used. With location limit 10, 6
                                        ' sold there and 1 elsewhere in this sale, 3 remain; with
                                        ' member limit 4 and 1 sold by the card, 2 remain.
                                        dkhUomQtyL = findRow("MemberGroupLimitedQtyByLocation") - (row("QtySoldByLocationPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale)
                                        dkhUomQtyC = findRow("MemberGroupLimitedQtyByMember") - (row("QtySoldByCardIDPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale)

                                        ' The smaller remainder caps the line, giving 2 in that
                                        ' example.
                                        If dkhUomQtyL < dkhUomQtyC Then
                                            dkhUomQty = dkhUomQtyL
                                        Else
                                            dkhUomQty = dkhUomQtyC
                                        End If

                                        ' A net quantity of 5 against a cap of 2 splits the line:
                                        ' 2 keep the promotion and the excess of 3 is left in
                                        ' frmMain's dUomQtyAutoGen, with the barcode in
                                        ' sBarcodeAutoGen.
                                        If (oRowD("UomQty") - oRowD("StkDiscQty")) > dkhUomQty Then
                                            dUomQtyAutoGen = dkhUomQty
                                            frmMain.dUomQtyAutoGen = (oRowD("UomQty") - oRowD("StkDiscQty")) - dUomQtyAutoGen
                                            ' UomQty minus the excess, 5 - 3 = 2, is the quantity
                                            ' the line is later cut down to.
                                            dAdjUomQty = oRowD("UomQty") - frmMain.dUomQtyAutoGen
                                            frmMain.sBarcodeAutoGen = oRowD("Barcode").ToString

                                        Else
                                            ' The whole net quantity fits under the cap, so the
                                            ' line's UomQty stays as it is.
                                            dUomQtyAutoGen = oRowD("UomQty") - oRowD("StkDiscQty")
                                            dAdjUomQty = oRowD("UomQty")
                                        End If
                                    Else
                                        ' Over the limit, no quantity is granted and the line
                                        ' follows the no-discount path below.
                                        bIsHitLimitedQty = True
                                    End If

                                ElseIf findRow("MemberGroupResetQtyByLocation").ToString = "Y" And findRow("MemberGroupResetQtyByMember").ToString = "N" Then
                                    If (oRowD("UomQty") - oRowD("StkDiscQty")) < 0 Then dTotalAssignPromoSale = (oRowD("UomQty") - oRowD("StkDiscQty"))
                                    If row("QtySoldByLocationPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByLocation") And row("QtySoldByCardIDPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByMember") Then
                                        bIsHitLimitedQty = False
                                        dkhUomQtyL = findRow("MemberGroupLimitedQtyByLocation") - (row("QtySoldByLocationPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale)
                                        dkhUomQtyC = findRow("MemberGroupLimitedQtyByMember") - (row("QtySoldByCardIDPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale)

                                        If dkhUomQtyL < dkhUomQtyC Then
                                            dkhUomQty = dkhUomQtyL
                                        Else
                                            dkhUomQty = dkhUomQtyC
                                        End If

                                        If (oRowD("UomQty") - oRowD("StkDiscQty")) > dkhUomQty Then
                                            dUomQtyAutoGen = dkhUomQty
                                            frmMain.dUomQtyAutoGen = (oRowD("UomQty") - oRowD("StkDiscQty")) - dUomQtyAutoGen
                                            dAdjUomQty = oRowD("UomQty") - frmMain.dUomQtyAutoGen
                                            frmMain.sBarcodeAutoGen = oRowD("Barcode").ToString

                                        Else
                                            dUomQtyAutoGen = oRowD("UomQty") - oRowD("StkDiscQty")
                                            dAdjUomQty = oRowD("UomQty")
                                        End If
                                    Else
                                        bIsHitLimitedQty = True
                                    End If

                                ElseIf findRow("MemberGroupResetQtyByLocation").ToString = "N" And findRow("MemberGroupResetQtyByMember").ToString = "Y" Then
                                    If (oRowD("UomQty") - oRowD("StkDiscQty")) < 0 Then dTotalAssignPromoSale = (oRowD("UomQty") - oRowD("StkDiscQty"))
                                    If row("QtySoldByLocationPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByLocation") And row("QtySoldByCardIDPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByMember") Then
                                        bIsHitLimitedQty = False
                                        dkhUomQtyL = findRow("MemberGroupLimitedQtyByLocation") - (row("QtySoldByLocationPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale)
                                        dkhUomQtyC = findRow("MemberGroupLimitedQtyByMember") - (row("QtySoldByCardIDPromoDate") + intOtherUnsoldQty + dTotalAssignPromoSale)

                                        If dkhUomQtyL < dkhUomQtyC Then
                                            dkhUomQty = dkhUomQtyL
                                        Else
                                            dkhUomQty = dkhUomQtyC
                                        End If

                                        If (oRowD("UomQty") - oRowD("StkDiscQty")) > dkhUomQty Then
                                            dUomQtyAutoGen = dkhUomQty
                                            frmMain.dUomQtyAutoGen = (oRowD("UomQty") - oRowD("StkDiscQty")) - dUomQtyAutoGen
                                            dAdjUomQty = oRowD("UomQty") - frmMain.dUomQtyAutoGen
                                            frmMain.sBarcodeAutoGen = oRowD("Barcode").ToString
                                        Else
                                            dUomQtyAutoGen = oRowD("UomQty") - oRowD("StkDiscQty")
                                            dAdjUomQty = oRowD("UomQty")
                                        End If
                                    Else
                                        bIsHitLimitedQty = True
                                    End If

                                ElseIf findRow("MemberGroupResetQtyByLocation").ToString = "N" And findRow("MemberGroupResetQtyByMember").ToString = "N" Then
                                    If (oRowD("UomQty") - oRowD("StkDiscQty")) < 0 Then dTotalAssignPromoSale = (oRowD("UomQty") - oRowD("StkDiscQty"))
                                    If row("QtySoldByLocationPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByLocation") And row("QtySoldByCardIDPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale < findRow("MemberGroupLimitedQtyByMember") Then
                                        bIsHitLimitedQty = False
                                        dkhUomQtyL = findRow("MemberGroupLimitedQtyByLocation") - (row("QtySoldByLocationPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale)
                                        dkhUomQtyC = findRow("MemberGroupLimitedQtyByMember") - (row("QtySoldByCardIDPromoDateRange") + intOtherUnsoldQty + dTotalAssignPromoSale)

                                        If dkhUomQtyL < dkhUomQtyC Then
                                            dkhUomQty = dkhUomQtyL
                                        Else
                                            dkhUomQty = dkhUomQtyC
                                        End If

                                        If (oRowD("UomQty") - oRowD("StkDiscQty")) > dkhUomQty Then
                                            dUomQtyAutoGen = dkhUomQty
                                            frmMain.dUomQtyAutoGen = (oRowD("UomQty") - oRowD("StkDiscQty")) - dUomQtyAutoGen
                                            dAdjUomQty = oRowD("UomQty") - frmMain.dUomQtyAutoGen
                                            frmMain.sBarcodeAutoGen = oRowD("Barcode").ToString
                                        Else
                                            dUomQtyAutoGen = oRowD("UomQty") - oRowD("StkDiscQty")
                                            dAdjUomQty = oRowD("UomQty")
                                        End If
                                    Else
                                        bIsHitLimitedQty = True
                                    End If
                                End If

                            Catch ex As Exception
                                ' If the server check throws, bIsHitLimitedQty stays False, so the
                                ' discount still applies; the False success flag stops the
                                ' transaction row and the quantity cut. The error is reported
                                ' through CatchError with code 81001.
                                bIsPOSServerQuerySuccess = False
                                Dim strError As String = ex.Message & vbNewLine & vbNewLine & " * Transaction Will Be Proceed Without Limited Qty Control !"
                                CatchError(81001, "Error In Checking POS Server Member Group(Adhoc) Limited Qty Transaction !", strError)
                            End Try
                        End If

                        If Not bIsHitLimitedQty Then
                            ' The discount is the gap between PriceInput and the rounded price,
                            ' for example 10.00 - 8.12 = 1.88.
                            oRowD("CardGroupDiscount") = Convert.ToDecimal(oRowD("PriceInput")) - dPromoPrice
                            oRowD("PromoPrice") = dPromoPrice
                            oRowD("DiscountPromo") = 0

                            ' Existing STOCK and MEMBER GROUP rows for this item are removed
                            ' first, so the line ends with a single MEMBER GROUP row and any stock
                            ' promotion record is replaced.
                            Dim selPromoRowsST As DataRow() = AcCsdPromotionType.Select("ItemNo=" & oRowD("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK'  or AcPromotionSettingID = 'MEMBER GROUP' )")
                            For Each row As DataRow In selPromoRowsST
                                If row.RowState <> DataRowState.Deleted Then
                                    row.BeginEdit()
                                    row.Delete()
                                    row.EndEdit()
                                End If
                            Next

                            Dim selPromoRowsPT As DataRow()
                            ' Removing this line's earlier MEMBER GROUP transaction rows means a
                            ' recalculation replaces its record instead of adding to it.
                            selPromoRowsPT = AcPromotionTransaction.Select("ItemNo='" & oRowD("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                            For Each row As DataRow In selPromoRowsPT
                                If row.RowState <> DataRowState.Deleted Then
                                    row.BeginEdit()
                                    row.Delete()
                                    row.EndEdit()
                                End If
                            Next

                            ' The new row carries the discount and the plan, schedule and batch
                            ' IDs of the schedule row being applied.
                            Dim rowD As DataRow = AcCsdPromotionType.NewRow
                            rowD("DocumentNo") = oRowD("DocumentNo").ToString
                            rowD("ItemNo") = oRowD("ItemNo").ToString
                            rowD("DiscountValue") = oRowD("CardGroupDiscount").ToString
                            rowD("AcPromotionSettingID") = "MEMBER GROUP"
                            rowD("PromotionPlanID") = findRow("AcPromotionMemberGroupPlanID").ToString
                            rowD("PromotionSchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMID").ToString
                            rowD("PromotionBatchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMBatchID").ToString
                            AcCsdPromotionType.Rows.Add(rowD)

                            ' The first two flags are the same ones that gate the server check, so
                            ' the success flag here belongs to this schedule row; dUomQtyAutoGen >
                            ' 0 leaves out return lines and lines with nothing granted.
                            If DefaultSetting.IsPOSServerFound And bIsPOSServerQuerySuccess And bMemberGroupIsEnableLimitedQty And dUomQtyAutoGen > 0 Then
                                Dim objRow As DataRow = AcPromotionTransaction.NewRow()
                                objRow("DocumentNo") = oRowD("DocumentNo").ToString
                                objRow("CardID") = oRowM("CardID").ToString
                                objRow("DocumentDate") = oRowM("DocumentDate").ToString
                                objRow("DocumentTime") = oRowM("DocumentTime").ToString
                                objRow("Counter") = oRowM("Counter").ToString
                                objRow("Terminal") = oRowD("OrderTerminal").ToString
                                objRow("Cashier") = oRowM("Cashier").ToString
                                objRow("ItemNo") = oRowD("ItemNo").ToString
                                objRow("StockID") = oRowD("StockID").ToString
                                objRow("Barcode") = oRowD("Barcode").ToString
                                objRow("Uom") = oRowD("Uom").ToString
                                ' Only the promoted quantity is recorded, and IsSync "N" marks the
                                ' row as not yet synced; other lines of the same barcode count it
                                ' through the Compute sum above.
                                objRow("UomQty") = dUomQtyAutoGen
                                objRow("PriceInput") = oRowD("PriceInput")
                                objRow("PromoPrice") = oRowD("PromoPrice")
                                objRow("DiscountPromo") = oRowD("DiscountPromo")
                                objRow("CardGroupDiscount") = oRowD("CardGroupDiscount")
                                objRow("AcPromotionSettingID") = "MEMBER GROUP"
                                objRow("PromotionPlanID") = findRow("AcPromotionMemberGroupPlanID").ToString
                                objRow("PromotionSchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMID").ToString
                                objRow("PromotionBatchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMBatchID").ToString
                                objRow("CreateBy") = oRowD("CreateBy").ToString
                                objRow("CreateDate") = oRowD("CreateDate")
                                objRow("EditBy") = oRowD("EditBy").ToString
                                objRow("EditDate") = oRowD("EditDate")
                                objRow("IsSync") = "N"
                                AcPromotionTransaction.Rows.Add(objRow)

                                ' The line is cut to the promoted quantity only when the cap split
                                ' it, for example from 5 to 2.
                                If oRowD("UomQty") <> dAdjUomQty Then
                                    oRowD.BeginEdit()
                                    oRowD("UomQty") = dAdjUomQty
                                    oRowD.EndEdit()
                                End If

                            End If
                        Else
                            ' A positive-quantity line over the limit loses the member-group
                            ' discount and its transaction record.
                            If oRowD("UomQty") > 0 Then
                                oRowD("CardGroupDiscount") = 0
                                Dim selPromoRowsPT As DataRow()
                                selPromoRowsPT = AcPromotionTransaction.Select("ItemNo='" & oRowD("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                                For Each row As DataRow In selPromoRowsPT
                                    If row.RowState <> DataRowState.Deleted Then
                                        row.BeginEdit()
                                        row.Delete()
                                        row.EndEdit()
                                    End If
                                Next

                                Dim selPromoCsd As DataRow()
                                selPromoCsd = AcCsdPromotionType.Select("ItemNo=" & oRowD("ItemNo").ToString & " AND AcPromotionSettingID='STOCK' ")
                                ' PromoPrice reverts to PriceInput only when no STOCK promotion
                                ' row exists for the item, so a stock promotion's price is kept.
                                If selPromoCsd.Length = 0 Then
                                    oRowD("PromoPrice") = oRowD("PriceInput")
                                End If
                            Else
                                ' A zero or negative quantity line keeps the member-group price
                                ' and record even over the limit, but no transaction row is
                                ' written for it.
                                oRowD("CardGroupDiscount") = Convert.ToDecimal(oRowD("PriceInput")) - dPromoPrice
                                oRowD("PromoPrice") = dPromoPrice
                                oRowD("DiscountPromo") = 0

                                Dim selPromoRowsST As DataRow() = AcCsdPromotionType.Select("ItemNo=" & oRowD("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK'  or AcPromotionSettingID = 'MEMBER GROUP' )")
                                For Each row As DataRow In selPromoRowsST
                                    If row.RowState <> DataRowState.Deleted Then
                                        row.BeginEdit()
                                        row.Delete()
                                        row.EndEdit()
                                    End If
                                Next

                                Dim rowD As DataRow = AcCsdPromotionType.NewRow
                                rowD("DocumentNo") = oRowD("DocumentNo").ToString
                                rowD("ItemNo") = oRowD("ItemNo").ToString
                                rowD("DiscountValue") = oRowD("CardGroupDiscount").ToString
                                rowD("AcPromotionSettingID") = "MEMBER GROUP"
                                rowD("PromotionPlanID") = findRow("AcPromotionMemberGroupPlanID").ToString
                                rowD("PromotionSchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMID").ToString
                                rowD("PromotionBatchID") = findRow("AcPromotionMemberGroupPlanAdhPromoMBatchID").ToString
                                AcCsdPromotionType.Rows.Add(rowD)
                            End If

                        End If
                    Else
                        ' With no discount to give, only this line's MEMBER GROUP rows are removed
                        ' from both tables; STOCK rows stay untouched.
                        oRowD("CardGroupDiscount") = 0
                        Dim selPromoRowsMG As DataRow()
                        selPromoRowsMG = AcCsdPromotionType.Select("ItemNo=" & oRowD("ItemNo").ToString & " AND AcPromotionSettingID = 'MEMBER GROUP' ")
                        For Each row As DataRow In selPromoRowsMG
                            If row.RowState <> DataRowState.Deleted Then
                                row.BeginEdit()
                                row.Delete()
                                row.EndEdit()
                            End If
                        Next

                        Dim selPromoRowsPT As DataRow()
                        selPromoRowsPT = AcPromotionTransaction.Select("ItemNo='" & oRowD("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                        For Each row As DataRow In selPromoRowsPT
                            If row.RowState <> DataRowState.Deleted Then
                                row.BeginEdit()
                                row.Delete()
                                row.EndEdit()
                            End If
                        Next
                    End If
                End If
                ' Each matching schedule row runs this whole sequence against the same line,
                ' starting from the values the previous row left.
                oRowD.EndEdit()
            Next
            ' Emptying the cache means the next lookup queries the database again rather than
            ' reusing rows fetched for another line's price or date.
            FPromotionTableCache.Rows.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Sets the inherited location and date and the member group; GeneratePromotionTable and
    ''' FindBarcode read these, so this call needs to come before them.
    ''' </summary>
    Public Sub InitTargetLocationAndDateAndMemberGroup(tarLocation As String, tarDate As Date, tarMemberGroup As String)
        Me.TargetLocation = tarLocation
        Me.TargetPromotionDate = tarDate
        Me.TargetMemberGroup = tarMemberGroup
    End Sub

End Class
