' Applies scheduled member-group promotion prices to a sale line and can cap the discounted
' quantity using totals held on a POS server. Promotion rows come from the stored procedure
' pfPromotionMemberGroupNormalSchedule and are cached in a DataTable keyed on StockBarcode.
' GeneratePromotionTable and FindBarcode add missing barcodes to that cache. DoCalculation reads
' the cache through FindBarcode, compares prices, checks limits, then rewrites the line's price
' fields and the inherited AcCsdPromotionType and AcPromotionTransaction tables. Set the member
' group and date through InitTargetLocationAndDateAndMemberGroup before lookups, because both the
' cache filter and the database query read them.
Imports System.Data.SqlClient

''' <summary>
''' Implements IPOSPromotion on top of POSPromotionBase; the constructor sets the promotion type and
''' also queries the database to build the cache.
''' </summary>
Public Class POSPromotionMemberGroupNormalSchedule
    Inherits TouchFNB.POSPromotionBase
    Implements IPOSPromotion

    'Member Variable
    Private FPromotionTable As DataTable
    ''' <summary>
    ''' Cache of promotion rows, with StockBarcode as its primary key. DoCalculation empties it
    ''' after processing found rows, so it fills again on demand.
    ''' </summary>
    Private FPromotionTableCache As DataTable
    ''' <summary>
    ''' Filters cached rows in FindBarcode and is passed to the stored procedure in
    ''' GetPromotionFromDB.
    ''' </summary>
    Private FTargetMemberGroup As String
    ''' <summary>
    ''' These flags are instance fields, not locals, so they keep their values between found rows
    ''' and between DoCalculation calls. bIsHitLimitedQty is reset to False for each found row and
    ''' otherwise only assigned inside the limit branches.
    ''' </summary>
    Dim bIsPOSServerQuerySuccess As Boolean = False
    Dim bMemberGroupIsEnableLimitedQty As Boolean = False
    Dim bIsHitLimitedQty As Boolean = False
    Public Property PromotionTable As DataTable
        Get
            Return FPromotionTable
        End Get
        Set(ByVal value As DataTable)
            FPromotionTable = value
        End Set
    End Property

    ''' <summary>
    ''' A table assigned here needs a primary key on StockBarcode, because GeneratePromotionTable
    ''' calls Rows.Find on it and Find throws when no key is set.
    ''' </summary>
    Public Property PromotionTableCache As DataTable
        Get
            Return FPromotionTableCache
        End Get
        Set(ByVal value As DataTable)
            FPromotionTableCache = value
        End Set
    End Property

    Public Property TargetMemberGroup As String
        Get
            Return FTargetMemberGroup
        End Get
        Set(ByVal value As String)
            FTargetMemberGroup = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the type first and then loads the cache, so creating an instance needs a working
    ''' database command.
    ''' </summary>
    Public Sub New()
        Me.InitPromotionType

        Me.InitPromotionTableCache()
    End Sub


    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        ' Records the kind on the base class so shared code can tell this promotion apart from the
        ' others.
        MyBase.PromotionType = POSPromotionBase.PromotionTypes.Promotion_MemberGroup_Schedule
    End Sub

    Private Sub InitPromotionTableCache()
        Dim CmdSQL As New SmartPOSCommand(String.Empty)

        ' The result of this call becomes the cache, so its columns define the schema that later
        ' Merge calls add rows to.
        CmdSQL.SQL = "Exec pfPromotionMemberGroupNormalSchedule '','3000-01-01',0,'' "

        Me.FPromotionTableCache = CmdSQL.ExecuteDataTable
        ' With StockBarcode as the key, the cache holds at most one row per barcode. Setting the
        ' key throws if the result already contains duplicate barcodes.
        Me.FPromotionTableCache.PrimaryKey = New DataColumn() {Me.FPromotionTableCache.Columns("StockBarcode")}
    End Sub


    ''' <summary>
    ''' Prefetches promotion rows for every row in TargetStockList so that later FindBarcode calls
    ''' can be served from memory. It uses TargetPromotionDate and each row's PriceInput.
    ''' </summary>
    Public Sub GeneratePromotionTable()
        '20131202 add, 优化merge table效率
        'Start
        Dim oDataRowTemp As DataRow
        For Each oDataRow As DataRow In Me.TargetStockList.Rows
            ' Find matches on barcode only, so a barcode already cached under another member group
            ' is not fetched again here.
            oDataRowTemp = Me.FPromotionTableCache.Rows.Find(oDataRow.Item("Barcode").ToString)
            If oDataRowTemp Is Nothing Then
                ' Queries only on a miss; a barcode that is already cached costs no database round
                ' trip.
                Me.FPromotionTableCache.Merge(Me.GetPromotionFromDB(oDataRow.Item("Barcode").ToString, Me.TargetPromotionDate, oDataRow.Item("PriceInput")))
            End If
        Next
        'End
    End Sub

    ''' <summary>
    ''' Returns the cached rows matching TargetMemberGroup and the barcode. On a miss it queries the
    ''' database with the given date and price, merges the result and selects again. The array is
    ''' empty when the database also has nothing for that group.
    ''' </summary>
    Public Function FindBarcode(ByVal strBarcode As String, ByVal fPOSPrice As Decimal, ByVal dtCreateDate As Date) As DataRow()
        Dim oSQL As New SmartPOSCommand("MemberGroup=@MemberGroup#s And StockBarcode=@StockBarcode#s")
        Dim oDataRows() As DataRow

        oSQL.SetParameter("MemberGroup", Me.TargetMemberGroup, True)
        oSQL.SetParameter("StockBarcode", strBarcode, True)

        ' The generated text is used as a DataTable.Select filter expression, not sent to SQL.
        oDataRows = Me.FPromotionTableCache.Select(oSQL.GenerateScript(oSQL.SQL))

        If oDataRows.Length = 0 Then
            ' Uses the line's own creation date rather than TargetPromotionDate, so the schedule
            ' is checked for the moment the line was made.
            Me.FPromotionTableCache.Merge(Me.GetPromotionFromDB(strBarcode, dtCreateDate, fPOSPrice))
            ' Selecting again after the merge picks up the new rows with the same filter.
            oDataRows = Me.FPromotionTableCache.Select(oSQL.GenerateScript(oSQL.SQL))
        End If

        Return oDataRows
    End Function

    ''' <summary>
    ''' Runs the same procedure as the cache setup, now with real arguments. It returns a detached
    ''' table that the caller merges into the cache.
    ''' </summary>
    Private Function GetPromotionFromDB(ByVal strBarcode As String, ByVal dDate As Date, ByVal fPOSPrice As Decimal) As DataTable
        Dim oSQL As New SmartPOSCommand(String.Empty)

        oSQL.SQL = "Exec pfPromotionMemberGroupNormalSchedule @StockBarcode#s, @TargetPromotionDate#t, @POSPrice#n, @TargetMemberGroup#s"
        oSQL.SetParameter("StockBarcode", strBarcode, True)
        oSQL.SetParameter("TargetPromotionDate", dDate)
        ' The price is passed as its string form of the Decimal.
        oSQL.SetParameter("POSPrice", fPOSPrice.ToString, True)
        oSQL.SetParameter("TargetMemberGroup", Me.TargetMemberGroup, True)
        Return oSQL.ExecuteDataTable
    End Function


    ''' <summary>
    ''' oRowD is the sale line, which is read and rewritten; oRowM supplies CardID, DocumentDate,
    ''' DocumentTime, Counter and Cashier. Each found promotion row is applied in turn inside an
    ''' edit on oRowD, so later rows see the PromoPrice written by earlier ones.
    ''' </summary>
    Public Sub DoCalculation(ByVal oRowD As DataRow, ByVal oRowM As DataRow)
        Dim fCalQtyByLocationPromoDate As Decimal = 0
        Dim fCalQtyByCardIDPromoDate As Decimal = 0
        Dim fCalFinalLimitedQty As Decimal = 0
        Dim fCalUomQty As Decimal = 0
        Dim fCalclQtyLeft As Decimal = 0
        Dim fUomQtyTemp As Decimal = 0
        ' Created once per call and filled by the server query for each found row in turn.
        Dim dtCardIDQty As New DataTable

        Dim oFoundRows() As DataRow

        ' Values from the line feed the lookup; a miss can trigger a database query inside
        ' FindBarcode.
        oFoundRows = Me.FindBarcode(oRowD.Item("Barcode").ToString, oRowD.Item("PriceInput"), oRowD.Item("CreateDate"))

        ' When no promotion row matches, the line stays untouched and the cache is not cleared.
        If oFoundRows.Length > 0 Then
            For Each oFoundRow As DataRow In oFoundRows
                If oFoundRow.Item("MemberGroupIsEnableLimitedQty").ToString = "Y" Then
                    bMemberGroupIsEnableLimitedQty = True
                Else
                    bMemberGroupIsEnableLimitedQty = False
                End If
                Me.bIsHitLimitedQty = False

                ' Paired with EndEdit at the end of the loop body, so each found row's changes are
                ' committed together.
                oRowD.BeginEdit()

                Dim dPromotionPrice As Decimal = 0.0
                Dim bIsUsePOSPromoPrice As Boolean = False

                Dim oCmdSQLTrans As SmartPOSCommand
                Dim Adapter As SqlClient.SqlDataAdapter
                Dim fCalQtyByLocationPromoDateTrans As Decimal = 0
                Dim oResult As Object
                Dim oRowTrans As DataRow

                '20210516 - Entitle For Pricing Promotion (Type 3) - Disable back for period
                Dim oFoundScheudleRows() As DataRow = Me.AcPromotionTransaction.Select("AcPromotionSettingID = 'MEMBER GROUP' ")

                ' Keeps the lower of the line's current PromoPrice and the plan price. For
                ' example, PromoPrice 8.50 against POSPromoPrice 7.90 gives 7.90 with
                ' bIsUsePOSPromoPrice True. Equal prices keep the line's price with the flag
                ' False.
                If System.Convert.ToDecimal(oRowD.Item("PromoPrice")) > System.Convert.ToDecimal(oFoundRow.Item("POSPromoPrice")) Then
                    dPromotionPrice = oFoundRow.Item("POSPromoPrice")
                    bIsUsePOSPromoPrice = True
                Else
                    dPromotionPrice = oRowD.Item("PromoPrice")
                    bIsUsePOSPromoPrice = False
                End If

                'Start
                dPromotionPrice = Math.Round(dPromotionPrice, 2)
                'End

                If bIsUsePOSPromoPrice = True Or bMemberGroupIsEnableLimitedQty = True Then
                    ' Reached only when the plan price won or limits are enabled; with neither,
                    ' the found row changes nothing. When PriceInput is not above the promotion
                    ' price, the Else branch below removes member-group discounts instead.
                    If CDec(oRowD.Item("PriceInput")) > dPromotionPrice Then
                        ' The server is asked only when it is reachable and limits are enabled.
                        ' Otherwise bIsHitLimitedQty stays False and the discount applies with no
                        ' cap and no transaction row.
                        If DefaultSetting.IsPOSServerFound = True And bMemberGroupIsEnableLimitedQty = True Then
                            Try
                                ' The procedure returns the quantities already sold under this
                                ' setting for the counter, card, stock, unit and barcode within
                                ' the schedule's start and end dates.
                                oCmdSQLTrans = New SmartPOSCommand("Exec dbo.[pfCalculatePromotionTransaction] @PromotionSettingID#s, @AcLocationID#s, @CardID#s, @StockID#s, @Uom#s, @Barcode#s, @DocumentDate#d, @PromoStartDate#d, @PromoEndDate#d ")
                                oCmdSQLTrans.SetParameter("PromotionSettingID", "MEMBER GROUP", True)
                                oCmdSQLTrans.SetParameter("AcLocationID", DefaultSetting.sUpCounter, True)
                                oCmdSQLTrans.SetParameter("CardID", oRowM.Item("CardID"))
                                oCmdSQLTrans.SetParameter("StockID", oRowD.Item("StockID"))
                                oCmdSQLTrans.SetParameter("Uom", oRowD.Item("Uom"))
                                oCmdSQLTrans.SetParameter("Barcode", oRowD.Item("Barcode").ToString, True)
                                '20210327 - Replace Doc Date to Expected DB Date
                                oCmdSQLTrans.SetParameter("DocumentDate", oRowM.Item("DocumentDate"))
                                oCmdSQLTrans.SetParameter("PromoStartDate", oFoundRow.Item("SchPromoStartDate"))
                                oCmdSQLTrans.SetParameter("PromoEndDate", oFoundRow.Item("SchPromoEndDate"))

                                ' The adapter runs the generated script directly against the POS
                                ' server connection string, apart from the local database. Fill
                                ' appends its rows to dtCardIDQty.
                                Adapter = New SqlClient.SqlDataAdapter(oCmdSQLTrans.GenerateScript(oCmdSQLTrans.SQL), DefaultSetting.POSServerConnectionString)
                                Adapter.Fill(dtCardIDQty)
                                Adapter.Dispose()

                                ' Set once the fill succeeds. Any later exception in this Try
                                ' still resets it in the Catch.
                                Me.bIsPOSServerQuerySuccess = True

                                ' Adds up UomQty already granted under MEMBER GROUP for the same
                                ' barcode on other items of this sale, so quantities on other
                                ' lines count against both limits. The current item is excluded
                                ' because its own row is replaced below.
                                oResult = Me.AcPromotionTransaction.Compute("sum(UomQty)", "ItemNo<>" & oRowD.Item("ItemNo").ToString & " And Barcode='" & oRowD.Item("Barcode").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")
                                ' Compute returns DBNull when no rows match, which leaves the
                                ' total at 0.
                                If Not oResult Is DBNull.Value Then fCalQtyByLocationPromoDateTrans = CDec(oResult)

                                ' Only the first result row is read. An empty result throws here
                                ' and ends in the Catch, which marks the query as failed.
                                oRowTrans = dtCardIDQty.Rows(0)

                                If oFoundRow.Item("MemberGroupIsEnableLimitedQty").ToString = "Y" Then
                                    ' The four branches differ only in which sold total they read.
                                    ' A reset flag of Y uses the PromoDate column and N uses the
                                    ' PromoDateRange column, chosen separately for location and
                                    ' for member. A flag other than Y or N matches no branch,
                                    ' leaving bIsHitLimitedQty False and the quantities at their
                                    ' earlier values.
                                    If (oFoundRow.Item("MemberGroupResetQtyByLocation").ToString = "Y") And (oFoundRow.Item("MemberGroupResetQtyByMember").ToString = "Y") Then
                                        ' fCalUomQty is set only for a negative requested
                                        ' quantity, such as a return, and then lowers the used
                                        ' totals. For UomQty -2 and StkDiscQty 0 it becomes -2;
                                        ' positive quantities leave it at 0.
                                        If (oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") < 0) Then fCalUomQty = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                        ' Both used totals must stay strictly below their limits.
                                        ' With a location limit of 10, 6 sold and 2 on other
                                        ' lines, 8 passes, while 10 would count as hitting the
                                        ' limit.
                                        If (oRowTrans.Item("QtySoldByLocationPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByLocation")) And _
                                            (oRowTrans.Item("QtySoldByCardIDPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByMember")) Then
                                            Me.bIsHitLimitedQty = False
                                            ' Remaining allowance equals limit minus used: 10 - (6
                                            ' + 2) = 2 for the location.
                                            fCalQtyByLocationPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByLocation") - (oRowTrans.Item("QtySoldByLocationPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            ' With a member limit of 5, 2 sold by the card and 2
                                            ' on other lines, the remaining allowance is 5 - 4 =
                                            ' 1.
                                            fCalQtyByCardIDPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByMember") - (oRowTrans.Item("QtySoldByCardIDPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            ' The smaller allowance wins, so the example gives 1.
                                            ' On a tie the member value is taken, which has the
                                            ' same amount.
                                            If fCalQtyByLocationPromoDate < fCalQtyByCardIDPromoDate Then
                                                fCalFinalLimitedQty = fCalQtyByLocationPromoDate
                                            Else
                                                fCalFinalLimitedQty = fCalQtyByCardIDPromoDate
                                            End If

                                            ' Requested quantity is UomQty minus StkDiscQty. For
                                            ' UomQty 4, StkDiscQty 1 and allowance 1, the request
                                            ' of 3 exceeds 1, so 1 is granted and 2 is left over.
                                            If oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") > fCalFinalLimitedQty Then
                                                fCalclQtyLeft = fCalFinalLimitedQty
                                                ' The excess quantity and the barcode are handed to
                                                ' frmMain through its shared fields.
                                                frmMain.dUomQtyAutoGen = oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") - fCalclQtyLeft
                                                ' Continuing the example, 4 - 2 = 2 becomes the
                                                ' line's new UomQty when the transaction row is
                                                ' written.
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty") - frmMain.dUomQtyAutoGen)
                                                frmMain.sBarcodeAutoGen = oRowD.Item("Barcode").ToString
                                            Else
                                                ' Everything requested fits, so the line quantity
                                                ' stays as it is and the full request is recorded.
                                                fCalclQtyLeft = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty"))
                                            End If
                                        Else
                                            ' A limit is reached, so the line takes the limit-hit
                                            ' path below instead of the discount.
                                            Me.bIsHitLimitedQty = True
                                        End If
                                    ElseIf (oFoundRow.Item("MemberGroupResetQtyByLocation").ToString = "Y") And (oFoundRow.Item("MemberGroupResetQtyByMember").ToString = "N") Then
                                        If (oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") < 0) Then fCalUomQty = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                        ' The checks and the allowance math match the first
                                        ' branch, including the same other-lines total added on
                                        ' both sides.
                                        If (oRowTrans.Item("QtySoldByLocationPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByLocation")) And _
                                            (oRowTrans.Item("QtySoldByCardIDPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByMember")) Then
                                            Me.bIsHitLimitedQty = False
                                            fCalQtyByLocationPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByLocation") - (oRowTrans.Item("QtySoldByLocationPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            fCalQtyByCardIDPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByMember") - (oRowTrans.Item("QtySoldByCardIDPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            If fCalQtyByLocationPromoDate < fCalQtyByCardIDPromoDate Then
                                                fCalFinalLimitedQty = fCalQtyByLocationPromoDate
                                            Else
                                                fCalFinalLimitedQty = fCalQtyByCardIDPromoDate
                                            End If

                                            If oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") > fCalFinalLimitedQty Then
                                                fCalclQtyLeft = fCalFinalLimitedQty
                                                frmMain.dUomQtyAutoGen = oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") - fCalclQtyLeft
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty") - frmMain.dUomQtyAutoGen)
                                                frmMain.sBarcodeAutoGen = oRowD.Item("Barcode").ToString
                                            Else
                                                fCalclQtyLeft = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty"))
                                            End If
                                        Else
                                            Me.bIsHitLimitedQty = True
                                        End If
                                    ElseIf (oFoundRow.Item("MemberGroupResetQtyByLocation").ToString = "N") And (oFoundRow.Item("MemberGroupResetQtyByMember").ToString = "Y") Then
                                        If (oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") < 0) Then fCalUomQty = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                        If (oRowTrans.Item("QtySoldByLocationPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByLocation")) And _
                                            (oRowTrans.Item("QtySoldByCardIDPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByMember")) Then
                                            Me.bIsHitLimitedQty = False
                                            fCalQtyByLocationPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByLocation") - (oRowTrans.Item("QtySoldByLocationPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            fCalQtyByCardIDPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByMember") - (oRowTrans.Item("QtySoldByCardIDPromoDate") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            If fCalQtyByLocationPromoDate < fCalQtyByCardIDPromoDate Then
                                                fCalFinalLimitedQty = fCalQtyByLocationPromoDate
                                            Else
                                                fCalFinalLimitedQty = fCalQtyByCardIDPromoDate
                                            End If

                                            If oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") > fCalFinalLimitedQty Then
                                                fCalclQtyLeft = fCalFinalLimitedQty
                                                frmMain.dUomQtyAutoGen = oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") - fCalclQtyLeft
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty") - frmMain.dUomQtyAutoGen)
                                                frmMain.sBarcodeAutoGen = oRowD.Item("Barcode").ToString
                                            Else
                                                fCalclQtyLeft = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty"))
                                            End If
                                        Else
                                            Me.bIsHitLimitedQty = True
                                        End If
                                    ElseIf (oFoundRow.Item("MemberGroupResetQtyByLocation").ToString = "N") And (oFoundRow.Item("MemberGroupResetQtyByMember").ToString = "N") Then
                                        If (oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") < 0) Then fCalUomQty = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                        If (oRowTrans.Item("QtySoldByLocationPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByLocation")) And _
                                            (oRowTrans.Item("QtySoldByCardIDPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty < oFoundRow.Item("MemberGroupLimitedQtyByMember")) Then
                                            Me.bIsHitLimitedQty = False
                                            fCalQtyByLocationPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByLocation") - (oRowTrans.Item("QtySoldByLocationPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            fCalQtyByCardIDPromoDate = CDec((oFoundRow.Item("MemberGroupLimitedQtyByMember") - (oRowTrans.Item("QtySoldByCardIDPromoDateRange") + fCalQtyByLocationPromoDateTrans + fCalUomQty)))
                                            If fCalQtyByLocationPromoDate < fCalQtyByCardIDPromoDate Then
                                                fCalFinalLimitedQty = fCalQtyByLocationPromoDate
                                            Else
                                                fCalFinalLimitedQty = fCalQtyByCardIDPromoDate
                                            End If

                                            If oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") > fCalFinalLimitedQty Then
                                                fCalclQtyLeft = fCalFinalLimitedQty
                                                frmMain.dUomQtyAutoGen = oRowD.Item("UomQty") - oRowD.Item("StkDiscQty") - fCalclQtyLeft
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty") - frmMain.dUomQtyAutoGen)
                                                frmMain.sBarcodeAutoGen = oRowD.Item("Barcode").ToString
                                            Else
                                                fCalclQtyLeft = CDec(oRowD.Item("UomQty") - oRowD.Item("StkDiscQty"))
                                                fUomQtyTemp = CDec(oRowD.Item("UomQty"))
                                            End If
                                        Else
                                            Me.bIsHitLimitedQty = True
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                ' bIsHitLimitedQty is always False when the Catch is reached, so
                                ' the discount below still applies. No transaction row is written
                                ' and UomQty is not reduced.
                                Me.bIsPOSServerQuerySuccess = False

                                Dim sErrorMsg As String

                                sErrorMsg = ex.Message & vbNewLine & vbNewLine & " * Transaction Will Be Proceed Without Limited Qty Control !"

                                ' Reports through the shared handler and carries on rather than
                                ' rethrowing, so one server failure does not stop the sale.
                                CatchError(81000, "Error In Checking POS Server Member Group Limited Qty Transaction !", sErrorMsg)
                            End Try
                        End If

                        ' True when the limit was not hit, limits were off, the server was absent,
                        ' or its query failed.
                        If bIsHitLimitedQty = False Then

                            ' Per-line discount equals list price minus promotion price; for
                            ' example 10.00 - 7.90 = 2.10.
                            oRowD.Item("CardGroupDiscount") = CDec(oRowD.Item("PriceInput")) - dPromotionPrice
                            oRowD.Item("PromoPrice") = dPromotionPrice
                            ' DiscountPromo is zeroed because the member-group discount replaces
                            ' any other promotion on this line.
                            oRowD.Item("DiscountPromo") = 0

                            ' Removes both STOCK and MEMBER GROUP type rows for the item, so a
                            ' member-group price displaces a stock promotion before its own row is
                            ' added again.
                            Dim oDelFoundRows() As DataRow = Me.AcCsdPromotionType.Select("ItemNo=" & oRowD.Item("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK'  or AcPromotionSettingID = 'MEMBER GROUP' )")
                            For Each oDelFoundRow In oDelFoundRows
                                If oDelFoundRow.RowState <> DataRowState.Deleted Then
                                    oDelFoundRow.BeginEdit()
                                    oDelFoundRow.Delete()
                                    oDelFoundRow.EndEdit()
                                End If
                            Next

                            ' After this delete, the item has at most the one transaction row
                            ' added below, which keeps the other-lines sum in later calls from
                            ' counting it twice.
                            Dim oDelFoundRow2() As DataRow = Me.AcPromotionTransaction.Select("ItemNo='" & oRowD.Item("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")

                            For Each oDelFoundTr In oDelFoundRow2
                                If oDelFoundTr.RowState <> DataRowState.Deleted Then
                                    oDelFoundTr.BeginEdit()
                                    oDelFoundTr.Delete()
                                    oDelFoundTr.EndEdit()
                                End If
                            Next

                            ' Records which plan, schedule and batch produced the discount on this
                            ' item.
                            Dim oRow As DataRow = Me.AcCsdPromotionType.NewRow

                            oRow.Item("DocumentNo") = oRowD.Item("DocumentNo").ToString
                            oRow.Item("ItemNo") = oRowD.Item("ItemNo").ToString
                            oRow.Item("DiscountValue") = oRowD.Item("CardGroupDiscount").ToString
                            oRow.Item("AcPromotionSettingID") = "MEMBER GROUP"
                            oRow.Item("PromotionPlanID") = oFoundRow.Item("AcPromotionMemberGroupPlanID").ToString
                            oRow.Item("PromotionSchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMID").ToString
                            oRow.Item("PromotionBatchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMBatchID").ToString
                            Me.AcCsdPromotionType.Rows.Add(oRow)

                            ' The transaction row is written only when the server answered, so the
                            ' granted quantity it stores always comes from a successful limit
                            ' check.
                            If DefaultSetting.IsPOSServerFound = True And bIsPOSServerQuerySuccess = True And bMemberGroupIsEnableLimitedQty = True Then
                                Dim oRowTransaction As DataRow = Me.AcPromotionTransaction.NewRow

                                oRowTransaction.Item("DocumentNo") = oRowD.Item("DocumentNo").ToString
                                oRowTransaction.Item("CardID") = oRowM.Item("CardID").ToString
                                oRowTransaction.Item("DocumentDate") = oRowM.Item("DocumentDate").ToString
                                oRowTransaction.Item("DocumentTime") = oRowM.Item("DocumentTime").ToString
                                oRowTransaction.Item("Counter") = oRowM.Item("Counter").ToString
                                oRowTransaction.Item("Terminal") = oRowD.Item("OrderTerminal").ToString
                                oRowTransaction.Item("Cashier") = oRowM.Item("Cashier").ToString
                                oRowTransaction.Item("ItemNo") = oRowD.Item("ItemNo").ToString
                                oRowTransaction.Item("StockID") = oRowD.Item("StockID").ToString
                                oRowTransaction.Item("Barcode") = oRowD.Item("Barcode").ToString
                                oRowTransaction.Item("Uom") = oRowD.Item("Uom").ToString
                                ' Stores the granted quantity, not the line's UomQty, so later
                                ' sums count only discounted units.
                                oRowTransaction.Item("UomQty") = fCalclQtyLeft
                                oRowTransaction.Item("PriceInput") = oRowD.Item("PriceInput")
                                oRowTransaction.Item("PromoPrice") = oRowD.Item("PromoPrice")
                                oRowTransaction.Item("DiscountPromo") = oRowD.Item("DiscountPromo")
                                oRowTransaction.Item("CardGroupDiscount") = oRowD.Item("CardGroupDiscount")
                                oRowTransaction.Item("AcPromotionSettingID") = "MEMBER GROUP"
                                oRowTransaction.Item("PromotionPlanID") = oFoundRow.Item("AcPromotionMemberGroupPlanID").ToString
                                oRowTransaction.Item("PromotionSchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMID").ToString
                                oRowTransaction.Item("PromotionBatchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMBatchID").ToString
                                oRowTransaction.Item("CreateBy") = oRowD.Item("CreateBy").ToString
                                oRowTransaction.Item("CreateDate") = oRowD.Item("CreateDate")
                                oRowTransaction.Item("EditBy") = oRowD.Item("EditBy").ToString
                                oRowTransaction.Item("EditDate") = oRowD.Item("EditDate")
                                ' Marked N, meaning not yet synced.
                                oRowTransaction.Item("IsSync") = "N"
                                Me.AcPromotionTransaction.Rows.Add(oRowTransaction)

                                ' Shrinks the line only when the allowance cut the quantity. In
                                ' the Else path fUomQtyTemp equals UomQty, so nothing changes.
                                If oRowD.Item("UomQty") <> fUomQtyTemp Then
                                    oRowD.BeginEdit()
                                    oRowD.Item("UomQty") = fUomQtyTemp
                                    oRowD.EndEdit()
                                End If

                            End If
                        Else
                            ' Limit hit on a positive quantity: the member discount and its
                            ' transaction rows are removed.
                            If oRowD.Item("UomQty") > 0 Then
                                oRowD.Item("CardGroupDiscount") = 0
                                Dim oDelFoundRow2 As DataRow() = Me.AcPromotionTransaction.Select("ItemNo='" & oRowD.Item("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")

                                For Each oDelFoundTr In oDelFoundRow2
                                    If oDelFoundTr.RowState <> DataRowState.Deleted Then
                                        oDelFoundTr.BeginEdit()
                                        oDelFoundTr.Delete()
                                        oDelFoundTr.EndEdit()
                                    End If
                                Next

                                ' Reverts PromoPrice to the list price only when no STOCK
                                ' promotion remains on the item, since a STOCK row may still hold
                                ' a price of its own.
                                Dim oFoundRowSTOCK As DataRow() = Me.AcCsdPromotionType.Select("ItemNo=" & oRowD.Item("ItemNo").ToString & " AND AcPromotionSettingID='STOCK' ")

                                If oFoundRowSTOCK.Length = 0 Then
                                    oRowD.Item("PromoPrice") = oRowD.Item("PriceInput")
                                End If
                            Else
                                ' Limit hit with zero or negative quantity: the discount is still
                                ' applied so returns keep their member price. No transaction row
                                ' is added for them.
                                oRowD.Item("CardGroupDiscount") = CDec(oRowD.Item("PriceInput")) - dPromotionPrice
                                oRowD.Item("PromoPrice") = dPromotionPrice
                                oRowD.Item("DiscountPromo") = 0

                                Dim oDelFoundRows() As DataRow = Me.AcCsdPromotionType.Select("ItemNo=" & oRowD.Item("ItemNo").ToString & " AND (AcPromotionSettingID='STOCK'  or AcPromotionSettingID = 'MEMBER GROUP' )")
                                For Each oDelFoundRow In oDelFoundRows
                                    If oDelFoundRow.RowState <> DataRowState.Deleted Then
                                        oDelFoundRow.BeginEdit()
                                        oDelFoundRow.Delete()
                                        oDelFoundRow.EndEdit()
                                    End If
                                Next

                                Dim oRow As DataRow = Me.AcCsdPromotionType.NewRow

                                oRow.Item("DocumentNo") = oRowD.Item("DocumentNo").ToString
                                oRow.Item("ItemNo") = oRowD.Item("ItemNo").ToString
                                oRow.Item("DiscountValue") = oRowD.Item("CardGroupDiscount").ToString
                                oRow.Item("AcPromotionSettingID") = "MEMBER GROUP"
                                oRow.Item("PromotionPlanID") = oFoundRow.Item("AcPromotionMemberGroupPlanID").ToString
                                oRow.Item("PromotionSchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMID").ToString
                                oRow.Item("PromotionBatchID") = oFoundRow.Item("AcPromotionMemberGroupPlanSchPromoMBatchID").ToString
                                Me.AcCsdPromotionType.Rows.Add(oRow)
                            End If
                        End If
                    Else
                        ' PriceInput is not above the promotion price, so no member discount
                        ' applies; only MEMBER GROUP rows are dropped and STOCK rows are kept.
                        oRowD.Item("CardGroupDiscount") = 0

                        ' PromoPrice is left as it stands, so any price from another promotion
                        ' survives.
                        Dim oDelFoundRows() As DataRow = Me.AcCsdPromotionType.Select("ItemNo=" & oRowD.Item("ItemNo").ToString & " AND AcPromotionSettingID = 'MEMBER GROUP' ")
                        For Each oDelFoundRow In oDelFoundRows
                            If oDelFoundRow.RowState <> DataRowState.Deleted Then
                                oDelFoundRow.BeginEdit()
                                oDelFoundRow.Delete()
                                oDelFoundRow.EndEdit()
                            End If
                        Next

                        Dim oDelFoundRow2() As DataRow = Me.AcPromotionTransaction.Select("ItemNo='" & oRowD.Item("ItemNo").ToString & "' And AcPromotionSettingID='MEMBER GROUP'")

                        For Each oDelFoundTr In oDelFoundRow2
                            If oDelFoundTr.RowState <> DataRowState.Deleted Then
                                oDelFoundTr.BeginEdit()
                                oDelFoundTr.Delete()
                                oDelFoundTr.EndEdit()
                            End If
                        Next
                    End If
                Else
                End If

                ' Closes the edit opened for this found row, whichever branch ran.
                oRowD.EndEdit()
            Next

            ' Empties the cache after every found row is processed, so the next FindBarcode
            ' queries the database again. The schema and primary key remain in place.
            Me.FPromotionTableCache.Rows.Clear()
        End If

    End Sub


    ''' <summary>
    ''' Call this before GeneratePromotionTable or FindBarcode, since the date and member group it
    ''' sets decide both the cache filter and the procedure arguments.
    ''' </summary>
    Public Sub InitTargetLocationAndDateAndMemberGroup(ByVal tarLocation As String, ByVal tarDate As Date, ByVal tarMemberGroup As String)
        Me.TargetLocation = tarLocation
        Me.TargetPromotionDate = tarDate
        Me.TargetMemberGroup = tarMemberGroup
    End Sub

End Class
