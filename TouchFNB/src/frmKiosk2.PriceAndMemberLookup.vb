' Backs a self-service kiosk form that looks up an item's prices and active promotions from a
' scanned barcode, and a member's point balance from a card or member number. GetItem and
' GetMember each start with ClearItem, query the database, fill the labels, and finally re-arm
' TimerBarcode, whose tick wipes an item display once lblStockId has a value. Weighing state
' (isWeightItem, iWeighingType and the weight amounts) is shared with other parts of the form and
' adjusts the shown price. Promotion tables are added to dsDetail per scan, and ClearItem resets
' dsDetail so each scan starts empty.
Imports System.Data.SqlClient

Partial Public Class frmKiosk2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves a scanned code to one stock item and fills the price, promotion and image displays;
    ''' only the first row of any result is shown.
    ''' </summary>
    Private Sub GetItem(ByVal sbarcode As String)
        ' Runs first so promotion tables and flags from the previous scan are gone before new ones
        ' are added to dsDetail.
        ClearItem()
        Try
            Dim SqlS As String = ""
            Dim weightItemBarcode As String = ""
            ' For a weighing barcode the lookup matches on the value left in weightItemBarcode
            ' rather than the full scanned text.
            If IsWeighingItem(sbarcode, weightItemBarcode) Then
                SqlS = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, " _
                    & "a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, " _
                    & "a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, " _
                    & "a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax from AcStkAll a " _
                    & " Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " _
                    & " left outer join AcStockPosImage c on c.StockBarcode = a.barcode" _
                    & " Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =@WeightBarcode"
            Else
                SqlS = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, " _
                    & "a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, " _
                    & "a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, " _
                    & "a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax from AcStkAll a " _
                    & " Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " _
                    & " left outer join AcStockPosImage c on c.StockBarcode = a.barcode" _
                    & " Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =@Barcode"
                ' Second half finds items whose Code plus Uom is listed against this barcode in
                ' AcStkMultiBarcode, and reports the scanned barcode as the item's Barcode so the
                ' label shows what was scanned.
                SqlS = SqlS + " Union All Select a.Code,@Barcode As Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, " _
                    & "a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, " _
                    & "a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, " _
                    & "a.Notes, a.PicturePath ,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost, c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax from AcStkAll a " _
                    & " Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply" _
                    & " left outer join AcStockPosImage c on c.StockBarcode = a.barcode" _
                    & " Left Outer Join AcGroup b on b.code= a.Grp where a.Code+a.Uom IN (Select StockID+Uom From AcStkMultiBarcode Where Barcode=@Barcode)"
            End If
            Dim DataA As New SqlClient.SqlDataAdapter(SqlS, frmLogin.ConnectionString)
            ' Both parameters are bound whatever query was chosen; a Nothing input becomes an
            ' empty string.
            DataA.SelectCommand.Parameters.AddWithValue("@Barcode", If(sbarcode, ""))
            DataA.SelectCommand.Parameters.AddWithValue("@WeightBarcode", If(weightItemBarcode, ""))
            Dim dt As New DataTable
            DataA.Fill(dt)
            DataA.Dispose()

            ' A weighing item with no match falls back to an ordinary barcode lookup on the full
            ' scanned code, and the weighing state is cleared so no weight-based price is applied
            ' to it.
            If isWeightItem And dt.Rows.Count = 0 Then
                isWeightItem = False
                iWeighingType = 0
                dt.Clear()
                SqlS = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, " _
                  & "a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, " _
                  & "a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, " _
                  & "a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax from AcStkAll a " _
                  & " Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " _
                  & " left outer join AcStockPosImage c on c.StockBarcode = a.barcode" _
                  & " Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =@Barcode"
                SqlS = SqlS + " Union All Select a.Code,@Barcode As Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, " _
                  & "a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, " _
                  & "a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, " _
                  & "a.Notes, a.PicturePath ,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost, c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax from AcStkAll a " _
                  & " Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply" _
                  & " left outer join AcStockPosImage c on c.StockBarcode = a.barcode" _
                  & " Left Outer Join AcGroup b on b.code= a.Grp where a.Code+a.Uom IN (Select StockID+Uom From AcStkMultiBarcode Where Barcode=@Barcode)"
                Dim DataA2 As New SqlClient.SqlDataAdapter(SqlS, frmLogin.ConnectionString)
                DataA2.SelectCommand.Parameters.AddWithValue("@Barcode", If(sbarcode, ""))
                DataA2.Fill(dt)
                DataA2.Dispose()
            End If
            ' No row means the item is unknown; the else branch leaves the message in lblBarCode,
            ' which ClearItem does not touch.
            If dt.Rows.Count <> 0 Then
                lblBarCode.Text = dt.Rows(0).Item("Barcode").ToString
                lblStockId.Text = dt.Rows(0).Item("Code").ToString
                lblDescription.Text = dt.Rows(0).Item("Description").ToString
                lblDescription1.Text = dt.Rows(0).Item("Description1").ToString
                lblPrice.Text = FormatNumber(dt.Rows(0).Item("POSPrice"))
                lblPrice2.Text = FormatNumber(dt.Rows(0).Item("Price2"))
                lblPrice3.Text = FormatNumber(dt.Rows(0).Item("Price3"))
                lblPrice4.Text = FormatNumber(dt.Rows(0).Item("Price4"))
                lblPrice5.Text = FormatNumber(dt.Rows(0).Item("Price5"))
                lblCost.Text = FormatNumber(dt.Rows(0).Item("Cost"))
                lblTaxCode.Text = "** " & dt.Rows(0).Item("AcGstTaxCodeSupply").ToString & " **"
                ' StockID is set here and cleared again by ClearItem, so it holds a code only
                ' while an item is displayed.
                StockID = dt.Rows(0).Item("Code").ToString
                btnCheckBalance.Enabled = True
                If DefaultSetting.sIsWeighing = "Y" Then
                    ' Quantity type multiplies unit price by the weight: iWeightQtyAmt 1250 with
                    ' iWeightQtyDec 3 gives 1.25, and a price of 8.00 shows 10.00.
                    If iWeighingType = 1 Then
                        'Weighing By Qty Type
                        lblPrice.Text = FormatNumber(CDbl(dt.Rows(0).Item("POSPrice")) * CDbl(stRound(iWeightQtyAmt / Math.Pow(10, (DefaultSetting.iWeightQtyDec)), 4)))
                    ElseIf iWeighingType = 2 Then
                        'weighing by Amount Type
                        If CDec(dt.Rows(0).Item("POSPrice")) = Decimal.Zero Then
                            lblPrice.Text = "0.00"
                        Else
                            ' Amount type turns the encoded amount back into a weight and
                            ' multiplies it by the price again: 1000 with iWeightAmtDec 2 is
                            ' 10.00, divided by 8.00 gives 1.25, and 1.25 times 8.00 shows 10.00.
                            lblPrice.Text = FormatNumber(CDbl(dt.Rows(0).Item("POSPrice")) * CDbl(stRound(iWeightQtyAmt / Math.Pow(10, (DefaultSetting.iWeightAmtDec)) / CDbl(CDec(dt.Rows(0).Item("POSPrice"))), 4)))
                        End If
                    End If
                    ' Reset so the next scan does not reuse this weighing type.
                    iWeighingType = 0
                ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                    'weighing by Method2
                    If isWeightItem Then
                        Dim Price As Double = 0
                        ' Method2 shows the encoded amount itself as the price: 1550 with
                        ' iWeightM2AmtDecimal 2 gives 15.50.
                        Price = CDbl(stRound(dWeightM2ItemAmount / Math.Pow(10, DefaultSetting.iWeightM2AmtDecimal), 2))
                        lblPrice.Text = FormatNumber(CDec(Price), 2)
                    End If
                End If
                ' An item image stops timerKiosk, which ClearItem re-enables, so the item picture
                ' stays up; with no image the picture box is emptied.
                If Not String.IsNullOrEmpty(dt.Rows(0).Item("ImageDisplay").ToString) Then
                    timerKiosk.Enabled = False
                    PicAuto.ImageLocation = Nothing
                    PicAuto.Image = ConvertImage(dt.Rows(0), "ImageDisplay")
                Else
                    PicAuto.Image = Nothing
                End If
                ' Notes are replaced only when the item has some and the kiosk setting is Y;
                ' otherwise the box stays as ClearItem left it.
                If dt.Rows(0).Item("Notes").ToString <> "" And DefaultSetting.sKioskDisStkNotes = "Y" Then rtNotes.Clear() : rtNotes.Text = dt.Rows(0).Item("Notes").ToString

                '--- Adhoc Schedule Check=Premium part
                Dim cmdAdhoc As New SmartPOSCommand("Exec pfPromotionStockAdhSchedule @Barcode#s,@DateNow#t")
                ' An ad hoc schedule takes precedence; the normal schedule is queried only when it
                ' returns no row.
                cmdAdhoc.SetParameter("Barcode", sbarcode, True)
                cmdAdhoc.SetParameter("DateNow", Now())
                Dim dtAdhoc = cmdAdhoc.ExecuteDataTable()
                If dtAdhoc.Rows.Count > 0 Then
                    lblPromoPrice.Text = dtAdhoc.Rows(0).Item("POSPromoPrice").ToString
                Else
                    'Checking Normal Schedule
                    Dim cmdNormal As New SmartPOSCommand("Exec pfPromotionStockNormalSchedule @Barcode#s,@DateNow#t")
                    cmdNormal.SetParameter("Barcode", sbarcode, True)
                    cmdNormal.SetParameter("DateNow", Now())
                    Dim dtNormal = cmdNormal.ExecuteDataTable()
                    If dtNormal.Rows.Count > 0 Then
                        lblPromoPrice.Text = dtNormal.Rows(0).Item("POSPromoPrice").ToString
                    Else
                        ' With no scheduled promotion the promo price equals the displayed price,
                        ' including any weighing adjustment made above.
                        lblPromoPrice.Text = lblPrice.Text
                    End If
                End If

                '---- Get AddOn Promo
                Dim cmdAddOn As New SmartPOSCommand("Exec pfPromotionAddOn @Barcode#s, @DateNow#t, @IsMember#s")
                cmdAddOn.SetParameter("Barcode", sbarcode, True)
                cmdAddOn.SetParameter("DateNow", Now())
                ' Promotions are queried as for a non-member.
                cmdAddOn.SetParameter("IsMember", "N", True)
                Dim dtAddOn = cmdAddOn.ExecuteDataTable()
                If dtAddOn.Rows.Count > 0 Then
                    dtAddOn.TableName = "AddOn"
                    ' The three plan ID columns are dropped before the table goes into dsDetail
                    ' under a fixed name; a second table with the same name would be rejected,
                    ' which is why ClearItem resets dsDetail first.
                    dtAddOn.Columns.Remove("AcPromotionAddOnPlanSchPromoMBatchID")
                    dtAddOn.Columns.Remove("AcPromotionAddOnPlanSchPromoMID")
                    dtAddOn.Columns.Remove("AcPromotionAddOnPlanID")
                    dsDetail.Tables.Add(dtAddOn)
                    chkAddOnPromo.EditValue = "Y"
                End If

                '--- Get Buy And Free Promotion
                Dim cmdBuyAndFree As New SmartPOSCommand("Exec pfPromotionBuyAndFree @BarCode#s, @DateNow#t, @IsMember#s")
                cmdBuyAndFree.SetParameter("BarCode", sbarcode, True)
                cmdBuyAndFree.SetParameter("DateNow", Now())
                cmdBuyAndFree.SetParameter("IsMember", "N", True)
                Dim dtBAF = cmdBuyAndFree.ExecuteDataTable()
                ' Same handling as the add-on table: three ID columns dropped, renamed, added to
                ' dsDetail, and its flag set to Y.
                If dtBAF.Rows.Count > 0 Then
                    'Modify Table Name as BuyAndFree
                    dtBAF.Columns.Remove("AcPromotionBuyAndFreePlanSchPromoMBatchID")
                    dtBAF.Columns.Remove("AcPromotionBuyAndFreePlanSchPromoMID")
                    dtBAF.Columns.Remove("AcPromotionBuyAndFreePlanID")
                    dtBAF.TableName = "BuyAndFree"
                    dsDetail.Tables.Add(dtBAF)
                    chkBuyAndFreePromo.EditValue = "Y"
                End If

                '--- Get Mix And Match Promotion
                Dim cmdMixandMatch As New SmartPOSCommand("Exec pfPromotionMixAndMatch @Barcode#s, @DateNow#t, @IsMember#s")
                cmdMixandMatch.SetParameter("Barcode", sbarcode, True)
                cmdMixandMatch.SetParameter("DateNow", Now())
                cmdMixandMatch.SetParameter("IsMember", "N", True)
                Dim dtMAM = cmdMixandMatch.ExecuteDataTable()
                ' Mix-and-match results follow the same pattern under the name MixAndMatch.
                If dtMAM.Rows.Count > 0 Then
                    'Modify table name as MixAndMatch
                    dtMAM.Columns.Remove("AcPromotionMixMatchPlanSchPromoMBatchID")
                    dtMAM.Columns.Remove("AcPromotionMixMatchPlanSchPromoMID")
                    dtMAM.Columns.Remove("AcPromotionMixMatchPlanID")
                    dtMAM.TableName = "MixAndMatch"
                    dsDetail.Tables.Add(dtMAM)
                    chkMixAndMatchPromo.EditValue = "Y"
                End If

                '--- Get RangeDisc Promo
                Dim cmdRangeDisc As New SmartPOSCommand("Exec pfPromotionQuantityRangeDiscount @Barcode#s, @DateNow#t, @IsMember#s")
                cmdRangeDisc.SetParameter("Barcode", sbarcode, True)
                cmdRangeDisc.SetParameter("DateNow", Now())
                cmdRangeDisc.SetParameter("IsMember", "N", True)
                Dim dtRangeDisc = cmdRangeDisc.ExecuteDataTable()
                ' Range discount results follow the same pattern under the name RangeDisc.
                If dtRangeDisc.Rows.Count > 0 Then
                    'Modify table name as RangeDisc
                    dtRangeDisc.Columns.Remove("AcPromotionRangeDiscPlanSchPromoMBatchID")
                    dtRangeDisc.Columns.Remove("AcPromotionRangeDiscPlanSchPromoMID")
                    dtRangeDisc.Columns.Remove("AcPromotionRangeDiscPlanID")
                    dtRangeDisc.TableName = "RangeDisc"
                    dsDetail.Tables.Add(dtRangeDisc)
                    chkRangeDiscPromo.EditValue = "Y"
                End If

                '--- Get Pwp
                Dim cmdPwp As New SmartPOSCommand("Exec pfPromotionPWP @Barcode#s, @DateNow#t, @IsMember#s")
                cmdPwp.SetParameter("Barcode", sbarcode, True)
                cmdPwp.SetParameter("DateNow", Now())
                cmdPwp.SetParameter("IsMember", "N", True)
                Dim dtPwp = cmdPwp.ExecuteDataTable()
                ' Purchase-with-purchase results follow the same pattern under the name Pwp.
                If dtPwp.Rows.Count > 0 Then
                    'Modify table name as Pwp
                    dtPwp.Columns.Remove("AcPromotionPwpPlanSchPromoMBatchID")
                    dtPwp.Columns.Remove("AcPromotionPwpPlanSchPromoMID")
                    dtPwp.Columns.Remove("AcPromotionPwpPlanID")
                    dtPwp.TableName = "Pwp"
                    dsDetail.Tables.Add(dtPwp)
                    chkPwpPromo.EditValue = "Y"
                End If

                ' When GST is enabled and the item's sIsGstCom is not Y, every displayed price is
                ' grossed up from its label text: 10.00 at a GstTax of 6 becomes 10.00 times 106
                ' over 100, or 10.60, rounded to 2 places.
                If GstMalaysia.Instance.GSTEnableAndEffective Then
                    If dt.Rows(0).Item("sIsGstCom").ToString <> "Y" Then
                        lblPrice.Text = FormatNumber(stRound((CDec(lblPrice.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                        lblPrice2.Text = FormatNumber(stRound((CDec(lblPrice2.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                        lblPrice3.Text = FormatNumber(stRound((CDec(lblPrice3.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                        lblPrice4.Text = FormatNumber(stRound((CDec(lblPrice4.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                        lblPrice5.Text = FormatNumber(stRound((CDec(lblPrice5.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                        lblPromoPrice.Text = FormatNumber(stRound((CDec(lblPromoPrice.Text) * (100 + CDec(dt.Rows(0).Item("GstTax"))) / CDec(100)), 2), 2).ToString
                    End If
                End If

                dt.Dispose()
            Else
                lblBarCode.Text = "No Item Found"
                ClearItem()
            End If
        Catch ex As Exception
            ' A failure at any step is reported with its message; the cleanup after the Try still
            ' runs.
            CatchError(50033, "Error Checking Item Pricing", ex.Message)
            PicAuto.ImageLocation = Nothing
        End Try
        ' Runs on success, not-found and error alike: weight flag cleared, input emptied and
        ' refocused, and TimerBarcode re-armed so a shown item is later wiped by
        ' TimerBarcode_Tick.
        isWeightItem = False
        txtBarcode.Text = ""
        txtBarcode.Focus()
        TimerBarcode.Enabled = True
    End Sub

    ''' <summary>
    ''' Looks up a member by either member number or card code and shows name, point balance and
    ''' expiry date from the first match.
    ''' </summary>
    Private Sub GetMember(ByVal sMemberNo As String)
        ClearItem() 'Enhance : batch issue, previous stock promo info should be cleared if scan new stock (not to display same promo even though no enough item qty tab into backend-application)
        Try
            ' The one parameter is compared with both MemberNo and Code, so either number typed or
            ' scanned finds the card.
            Dim SqlS As String = "Select Code,MemberNo,Name,PointBal1,expireDate " _
                & "from AcCard where memberno =@MemberNo or Code =@MemberNo"
            Dim DataA As New SqlClient.SqlDataAdapter(SqlS, frmLogin.ConnectionString)
            DataA.SelectCommand.Parameters.AddWithValue("@MemberNo", If(sMemberNo, ""))
            Dim dt As New DataTable
            DataA.Fill(dt)
            DataA.Dispose()
            If dt.Rows.Count <> 0 Then
                lblMemberNo.Text = dt.Rows(0).Item("MemberNo").ToString
                lblName.Text = dt.Rows(0).Item("Name").ToString
                lblPoint.Text = FormatNumber(dt.Rows(0).Item("PointBal1"))
                ' ExpireDate goes through CDate, so a value that cannot convert ends in the catch
                ' block.
                lblExpireDate.Text = CDate(dt.Rows(0).Item("ExpireDate")).ToString
            Else
                ' ClearItem does not reset lblMemberNo, so this message stays visible after the
                ' call.
                lblMemberNo.Text = "Member No Found"
                ClearItem()
            End If
            dt.Dispose()
        Catch ex As Exception
            CatchError(50034, "Error Checking Member Point", ex.Message)
            PicAuto.ImageLocation = Nothing
        End Try
        txtMemberNo.Text = ""
        txtMemberNo.Focus()
        ' TimerBarcode_Tick acts only when lblStockId has text, and ClearItem empties it, so
        ' member details are not wiped by the timer.
        TimerBarcode.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns every display to its idle state; both lookups call it before showing anything, and
    ''' TimerBarcode_Tick calls it to expire a result.
    ''' </summary>
    Private Sub ClearItem()
        ' Runs Timer2's tick handler directly before the reset.
        Timer2_Tick(Nothing, Nothing)
        lblStockId.Text = ""
        lblDescription.Text = ""
        lblDescription1.Text = ""
        lblPrice.Text = ""
        lblPrice2.Text = ""
        lblPrice3.Text = ""
        lblPrice4.Text = ""
        lblPrice5.Text = ""
        lblCost.Text = ""
        lblName.Text = ""
        lblPoint.Text = ""
        lblExpireDate.Text = ""
        lblQty.Text = ""
        lblTaxCode.Text = ""
        PicAuto.Image = My.Resources.Smart_3D_Logo
        rtNotes.Clear()
        ' The auto-clear timer is stopped while idle and timerKiosk restarted; GetItem and
        ' GetMember re-enable TimerBarcode when they finish.
        TimerBarcode.Enabled = False
        timerKiosk.Enabled = True
        lblPromoPrice.Text = ""
        dsDetail.Clear()
        ' Reset, not only Clear, removes the promotion tables GetItem adds, so the same table
        ' names can be added on the next scan.
        dsDetail.Reset()
        chkAddOnPromo.EditValue = "N"
        chkBuyAndFreePromo.EditValue = "N"
        chkMixAndMatchPromo.EditValue = "N"
        chkRangeDiscPromo.EditValue = "N"
        chkPwpPromo.EditValue = "N"
        ' StockID and the search combo are emptied together with the labels so no earlier item
        ' stays selected.
        StockID = ""
        cboSearchStock.EditValue = ""

        lblIncardAmount.Text = ""
        lblIncardCredit.Text = ""
        lblIncardExpiryDate.Text = ""
        lblIncardMemberNo.Text = ""
        lblIncardName.Text = ""
        lblIncardPoint.Text = ""
        ' Balance checking stays disabled until GetItem finds an item.
        btnCheckBalance.Enabled = False
    End Sub

    ''' <summary>
    ''' Expires an item result: it acts only when lblStockId is set, clearing the barcode and member
    ''' labels that ClearItem leaves, then the rest.
    ''' </summary>
    Private Sub TimerBarcode_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBarcode.Tick
        If lblStockId.Text <> "" Then
            lblBarCode.Text = ""
            lblMemberNo.Text = ""
            lblStockId.Text = ""
            ClearItem()
            txtBarcode.Focus()
        End If
    End Sub

    Private Sub txtBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBarcode.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            ' Configured kiosk codes typed into the barcode box return to login or shut down
            ' instead of being looked up.
            If txtBarcode.Text = DefaultSetting.sKioskMain Then
                frmLogin.Show() : Me.Dispose()
            ElseIf txtBarcode.Text = DefaultSetting.sKioskExit Then
                ' This form is disposed first, then login's shutdown handler runs.
                Me.Dispose() : frmLogin.btnShutDown_Click(Nothing, Nothing)
            Else
                ' Any other text is treated as a barcode.
                GetItem(txtBarcode.Text)
            End If
        End If
    End Sub

    Private Sub btnMemberPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberPoint.Click
        ' A non-empty SecureCode on the main form's card object shows the card-based member panel;
        ' otherwise the plain member number panel is shown.
        If frmMain.NewSmartInCard.SecureCode <> "" Then
            plMember.Visible = False
            plIncardMember.Visible = True
            txtIncardNo.Focus()
            lblType.Text = "Check Member Point"
            pnlMemberPoint.Visible = True
        Else
            plMember.Visible = True
            plIncardMember.Visible = False
            txtMemberNo.Focus()
            lblType.Text = "Check Member Point"
            pnlMemberPoint.Visible = True
        End If
    End Sub

    Private Sub btnCheckPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPrice.Click
        ' Hides both member panels and returns focus to the barcode box for item lookup.
        pnlMemberPoint.Visible = False
        plMember.Visible = False
        plIncardMember.Visible = False
        txtBarcode.Focus()
        lblType.Text = "Check Item Status"
    End Sub

    ''' <summary>
    ''' Same Enter handling as the barcode box, except other text is looked up as a member and the
    ''' exit code calls shutdown without disposing this form first.
    ''' </summary>
    Private Sub txtMemberNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMemberNo.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If txtMemberNo.Text = DefaultSetting.sKioskMain Then
                frmLogin.Show() : Me.Dispose()
            ElseIf txtMemberNo.Text = DefaultSetting.sKioskExit Then
                frmLogin.btnShutDown_Click(frmLogin, e)
            Else
                GetMember(txtMemberNo.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposes the form's data components and then the form itself.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        dsDetail.Dispose()
        dsBalance.Dispose()
        SQLCounter.Dispose()
        LookupStockBindingSource.Dispose()
        LookupStockTableAdapter.Dispose()
        Me.LookUpDataSet.Dispose()
        Me.Dispose()
    End Sub

    Private Sub frmKiosk_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnExit_Click(sender, e)
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
            Case Keys.P
                If Control.ModifierKeys = Keys.Control Then btnMemberPoint_Click(sender, e)
            Case Keys.I
                If Control.ModifierKeys = Keys.Control Then btnCheckPrice_Click(sender, e)
        End Select
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ' Opens the on-screen keyboard with the kiosk title.
        ShowKeyboard("Smart Kiosk", False)
    End Sub

    Private Sub frmKiosk_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Forces a repaint once the form is first shown.
        Me.Refresh()
    End Sub
End Class
