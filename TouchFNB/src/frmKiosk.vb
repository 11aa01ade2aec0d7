''' <summary>
''' Runs a self-service kiosk screen: a barcode or member number typed into a text box and confirmed
''' with Enter is looked up and shown, while a picture slideshow and a looping video playlist fill
''' the idle screen. GetItem and GetMember call ClearItem first and then enable TimerBarcode, whose
''' tick wipes a displayed item after the configured refresh time, so the screen returns to idle.
''' The same timer is paused while a stock-balance dialog is open. Weighing barcodes are parsed by
''' IsWeighingItem into shared weighing fields that GetItem reads right after, so the two must run
''' in that order. The item's promotions are gathered into dsDetail, which ClearItem resets before
''' each lookup, and balance checks cache their company, counter list and connection string in form
''' fields on first use.
''' </summary>
Public Class frmKiosk

    Dim files() As String
    ''' <summary>
    ''' Holds one DataTable per promotion kind found for the displayed item (AddOn, BuyAndFree,
    ''' MixAndMatch, RangeDisc, Pwp). ClearItem resets it so the same table names can be added again
    ''' on the next scan.
    ''' </summary>
    Dim dsDetail As New DataSet
    ''' <summary>
    ''' Data source for the balance grid in frmKioskQuantity. It is reset before each fill so only
    ''' the latest stock's balances are bound.
    ''' </summary>
    Dim dsBalance As New DataSet
    ''' <summary>
    ''' Code of the item on display, set by GetItem and emptied by ClearItem; btnCheckBalance_Click
    ''' does nothing while it is empty.
    ''' </summary>
    Dim StockID As String
    ''' <summary>
    ''' Local connection string cached on the first balance check of the non-GALSARO path and reused
    ''' afterward. An unset (Nothing) string compares equal to String.Empty in VB, which is what
    ''' triggers the first query.
    ''' </summary>
    Dim SQLConnString As String
    ''' <summary>
    ''' Company of the default counter, looked up once for the GALSARO path and kept for later
    ''' checks. It stays empty if the location has no row, so each later check retries the query.
    ''' </summary>
    Dim CompanyID As String
    ''' <summary>
    ''' Locations whose balances may be shown. A new DataTable has no columns, which is how
    ''' btnCheckBalance_Click knows it has not queried yet; once filled it is kept even if it came
    ''' back with zero rows.
    ''' </summary>
    Dim SQLCounter As New DataTable
    ''' <summary>
    ''' Makes cboSearchStock_BeforePopup fill the stock lookup only once per form instance.
    ''' </summary>
    Private bIsFetchLookupStock As Boolean = False
    Sub New()
        InitializeComponent()
        ' Theme colours are applied only for a non-default theme; the default keeps the designer
        ' colours.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PicAuto.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblDateTime.Text = Date.Now.ToString
        ' Restarting here whenever VLC is idle is what moves the playlist on after each video
        ' ends. It also retries if playback stopped for any other reason.
        If VlcControl1.IsPlaying = False Then
            PlayMovie()
        End If
    End Sub
    Private Sub PlayMovie()
        ' With no videos found, nothing is played and the control stays as it was.
        If lstMovie.Items.Count = 0 Then Exit Sub
        If Not VlcControl1.IsPlaying Then
            ' Advances to the next video and wraps around: with three entries and index 2 the next
            ' is 0. On the first call the index is -1, so the first entry plays.
            If lstMovie.SelectedIndex < lstMovie.Items.Count - 1 Then
                lstMovie.SelectedIndex = lstMovie.SelectedIndex + 1
            Else
                lstMovie.SelectedIndex = 0
            End If

            ' List entries hold full paths built by GetKioskMovie, so the FileInfo points into the
            ' movie folder.
            Dim fi As New IO.FileInfo(lstMovie.SelectedItem.ToString)

            VlcControl1.SetMedia(fi)
            ' Stretch forces the aspect ratio to the control's own size, so the video fills it: a
            ' 1280x720 control gives "1280:720".
            If My.Settings.KIoskVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
            VlcControl1.Visible = True
            VlcControl1.Play()

        End If

    End Sub

    Private Sub frmKiosk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            lblCompanyName.Text = DefaultSetting.sCompanyName
            lblBarCode.Text = ""
            lblMemberNo.Text = ""
            lblStockId.Text = ""

            ' ClearItem also advances the slideshow once and turns off TimerBarcode, so the screen
            ' starts idle.
            ClearItem()
            LabelQty.Visible = False
            lblQty.Visible = False


            ' Only the caption changes here. GetItem separately adds the tax to displayed prices
            ' for items not flagged sIsGSTCom.
            If GstMalaysia.Instance.GSTEnableAndEffective Then
                lblPriceInclusiveGST.Text = "Price Inclusive GST:"
            End If
            ' The setting is in seconds and the timer in milliseconds, so 10 gives 10000 ms before
            ' a shown item is cleared.
            TimerBarcode.Interval = DefaultSetting.iKioskRefreshTime * 1000

            Dim dtLogo As New DataTable
            Using dtLogo
                ' Only the first SysSetting row is read. The logo path is loaded from disk, and a
                ' missing or unreadable file is ignored so the rest of the load still runs.
                dtLogo = OpenSql("select displaylogo,Scrolltext from SysSetting")
                If Not String.IsNullOrEmpty(dtLogo.Rows(0)("DisplayLogo").ToString) Then
                    Try
                        picLogo.BackgroundImage = Image.FromFile(dtLogo.Rows(0)("DisplayLogo").ToString)
                    Catch
                    End Try

                End If

            End Using
            dtLogo.Dispose()

            ' Pictures load first, then movies; GetKioskMovie starts the first video itself. Each
            ' method catches its own errors, so an absent folder leaves that part empty without
            ' aborting the load.
            GetKioskPicture()
            GetKioskMovie()

            If My.Settings.KIoskVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
            ' Starts in price-check mode, with the member panels hidden and focus in the barcode
            ' box.
            btnCheckPrice_Click(sender, e)

        Catch ex As Exception
            CatchError(10231, "Please Make Sure Windows Media Player is Installed", ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Advances the picture slideshow with the same wrap-around as PlayMovie. ClearItem also calls
    ''' it directly, with Nothing arguments, to show the next picture at once.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerKiosk.Tick
        If lstAuto.Items.Count = 0 Then Exit Sub
        If lstAuto.SelectedIndex < lstAuto.Items.Count - 1 Then
            lstAuto.SelectedIndex = lstAuto.SelectedIndex + 1
        Else
            lstAuto.SelectedIndex = 0
        End If
        ' Empty entries are skipped. ImageLocation loads from the stored path, and on failure the
        ' box is blanked.
        If lstAuto.SelectedItem.ToString <> "" Then
            Try
                PicAuto.ImageLocation = lstAuto.SelectedItem.ToString
            Catch ex As Exception
                CatchError(50032, "Error Showing Kiosk Picture", ex.Message)
                PicAuto.ImageLocation = Nothing
            End Try
        End If
    End Sub
    Private Sub GetKioskPicture()

        Try
            ' The folder is under the application path. A missing folder makes GetFiles throw,
            ' which is caught below and leaves timerKiosk as it was.
            Dim folder As String = DefaultSetting.sAppPath & "\Picture\Kiosk\"
            Dim DirInfo As New System.IO.DirectoryInfo(folder)

            Dim files() As System.IO.FileInfo
            files = DirInfo.GetFiles()
            lstAuto.Items.Clear()
            Dim file As System.IO.FileInfo

            For Each file In files
                ' InStr with CompareMethod.Text is a case-insensitive substring test, so
                ' "Promo.JPG" matches, as does any name that contains one of the extensions
                ' anywhere in it.
                If InStr(1, file.ToString(), ".jpg", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".jpeg", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".gif", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".bmp", CompareMethod.Text) > 0 Then
                    ' The full path is stored because Timer2_Tick assigns the entry straight to
                    ' ImageLocation.
                    lstAuto.Items.Add(folder & file.ToString())
                End If
            Next

            timerKiosk.Enabled = True
        Catch ex As Exception
            CatchError(50094, "Error Getting Kiosk Picture", ex.Message)
        End Try

    End Sub
    Private Sub GetKioskMovie()
        Try

            Dim folder As String = DefaultSetting.sAppPath & "\Picture\Kiosk\Movie\"
            Dim DirInfo As New System.IO.DirectoryInfo(folder)

            Dim files() As System.IO.FileInfo
            files = DirInfo.GetFiles()
            lstMovie.Items.Clear()
            Dim file As System.IO.FileInfo

            For Each file In files
                ' This uses the same case-insensitive substring test as the pictures, with video
                ' and audio extensions.
                If InStr(1, file.ToString(), ".avi", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".mp4", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".mpg", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".mpeg", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".wma", CompareMethod.Text) > 0 Or InStr(1, file.ToString(), ".wmv", CompareMethod.Text) > 0 Then
                    lstMovie.Items.Add(folder & file.ToString())
                End If
            Next
            PlayMovie()
        Catch ex As Exception
            CatchError(50095, "Error Getting Kiosk movie", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Looks up a scanned code and fills the item labels, price, promotion price, picture and
    ''' promotion tables. A weighing code is searched by its embedded item barcode; any other code
    ''' is searched by the barcode itself or through AcStkMultiBarcode. On both success and error it
    ''' ends by clearing the input and starting TimerBarcode, so the result is wiped after the
    ''' refresh time.
    ''' </summary>
    Private Sub GetItem(ByVal sbarcode As String)
        ClearItem()
        Try
            Dim sSQL As String = ""
            Dim sWeighingBarcode As String = ""
            ' IsWeighingItem also sets the weighing type and the embedded quantity or amount that
            ' the pricing step below depends on, so it must run before the query.
            If IsWeighingItem(sbarcode, sWeighingBarcode) = True Then
                sSQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax" & _
                          " from AcStkAll a  Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " & _
                          " left outer join AcStockPosImage c on c.StockBarcode = a.barcode " & _
                    "Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =" & stQuotedStr(sWeighingBarcode)
            Else
                sSQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax" & _
                          " from AcStkAll a  Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " & _
                          " left outer join AcStockPosImage c on c.StockBarcode = a.barcode " & _
                    "Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =" & stQuotedStr(sbarcode)
                ' The Union All half finds stock whose code plus UOM is listed in
                ' AcStkMultiBarcode for this barcode. It reports the scanned barcode in place of
                ' the stock's own, so an alternate barcode shows as scanned.
                sSQL = sSQL & " Union All Select a.Code," + stQuotedStr(sbarcode) + " As Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, a.Notes, a.PicturePath ,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost, c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax" & _
                          " from AcStkAll a  Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply" & _
                          " left outer join AcStockPosImage c on c.StockBarcode = a.barcode Left Outer Join AcGroup b on b.code= a.Grp where a.Code+a.Uom IN (Select StockID+Uom From AcStkMultiBarcode Where Barcode=" + stQuotedStr(sbarcode) + ")"

            End If

            Dim daTable As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            Dim dtTable As New DataTable
            daTable.Fill(dtTable)
            daTable.Dispose()
            ' A code that matched a weighing prefix but whose embedded barcode found no stock is
            ' retried as an ordinary barcode. The weighing flags are cleared first so no weight
            ' pricing is applied, which lets a normal barcode that happens to start with the
            ' prefix still resolve.
            If isWeightItem And dtTable.Rows.Count = 0 Then
                isWeightItem = False
                iWeighingType = 0
                dtTable.Clear()
                sSQL = "Select a.Code,a.Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, a.Notes, a.PicturePath,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost,c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax" & _
                            " from AcStkAll a  Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply " & _
                            " left outer join AcStockPosImage c on c.StockBarcode = a.barcode " & _
                      "Left Outer Join AcGroup b on b.code= a.Grp where a.barcode =" & stQuotedStr(sbarcode)
                sSQL = sSQL & " Union All Select a.Code," + stQuotedStr(sbarcode) + " As Barcode,a.Description,a.Description1,a.PosPrice,a.PromoPrice, a.PromoStaTime,a.PromoEndTime,a.POSIsFreeOne,a.FreeStaDate,a.FreeEndDate,a.DiscQty,a.Discount, a.Pwp,a.PwpDate,a.PosPwpAmount,a.PosPwpPrice,a.PwpEndDate,a.MixId,a.MixStaDate,a.MixEndDate,a.MixNoOfItem, a.MixDiscount,a.Grp,a.PosPoints, b.Points as GrpPoints,b.PointAmount as GrpPointAmount, a.Notes, a.PicturePath ,a.Price2,a.Price3,a.Price4,a.Price5,a.Cost, c.ImageDisplay,a.AcGstTaxCodeSupply,a.sIsGSTCom ,d.GstTax" & _
                          " from AcStkAll a  Left Outer Join AcGstTax d on d.AcGstTaxCode = a.AcGstTaxCodeSupply" & _
                          " left outer join AcStockPosImage c on c.StockBarcode = a.barcode Left Outer Join AcGroup b on b.code= a.Grp where a.Code+a.Uom IN (Select StockID+Uom From AcStkMultiBarcode Where Barcode=" + stQuotedStr(sbarcode) + ")"

                Dim daTable2 As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
                daTable2.Fill(dtTable)
                daTable2.Dispose()
            End If
            ' When several rows match, only the first returned row is shown.
            If dtTable.Rows.Count <> 0 Then
                lblBarCode.Text = dtTable.Rows(0).Item("Barcode").ToString
                lblStockId.Text = dtTable.Rows(0).Item("Code").ToString
                lblDescription.Text = dtTable.Rows(0).Item("Description").ToString
                lblDescription1.Text = dtTable.Rows(0).Item("Description1").ToString
                lblPrice.Text = FormatNumber(dtTable.Rows(0).Item("POSPrice"))

                StockID = dtTable.Rows(0).Item("Code").ToString

                ' Weighing method 1 recalculates the price from the embedded value; method 2
                ' replaces it with the embedded amount.
                If DefaultSetting.sIsWeighing = "Y" Then
                    If iWeighingType = 1 Then
                        ' Quantity type multiplies the price by the embedded quantity. With
                        ' POSPrice 10.00, iWeightQtyAmt 1250 and 3 decimals, the quantity is 1.25
                        ' and the label shows 12.50.
                        lblPrice.Text = FormatNumber(CDbl(dtTable.Rows(0).Item("POSPrice")) * CDbl(stRound(CDec(iWeightQtyAmt / 10 ^ DefaultSetting.iWeightQtyDec), 4)))
                    ElseIf iWeighingType = 2 Then
                        ' A zero price would divide by zero when deriving the quantity, so 0.00 is
                        ' shown instead.
                        If CDec(dtTable.Rows(0).Item("POSPrice")) = 0 Then
                            lblPrice.Text = "0.00"
                        Else
                            ' Amount type turns the embedded amount into a quantity and multiplies
                            ' it back. With amount 1250, 2 decimals and POSPrice 5.00, 12.50 / 5 =
                            ' 2.5 and 5 x 2.5 = 12.50, so the label equals the embedded amount up
                            ' to the 4-decimal rounding of the quantity.
                            lblPrice.Text = FormatNumber(CDbl(dtTable.Rows(0).Item("POSPrice")) * CDbl(stRound(CDec(iWeightQtyAmt / 10 ^ DefaultSetting.iWeightAmtDec / CDbl(CDec(dtTable.Rows(0).Item("POSPrice")))), 4)))
                        End If
                    End If
                    ' Reset here so the next scan starts with no weighing type.
                    iWeighingType = 0
                ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                    If isWeightItem Then
                        Dim itemAmount As Double = 0
                        ' The label shows the embedded amount scaled by its decimals, so 1250 with
                        ' 2 decimals shows 12.50.
                        itemAmount = CDbl(stRound(CDec(dWeightM2ItemAmount / 10 ^ DefaultSetting.iWeightM2AmtDecimal), 2))
                        lblPrice.Text = FormatNumber(CDec(itemAmount), 2)
                    End If
                End If

                ' An item with its own stored image stops the slideshow timer so the item picture
                ' stays; ClearItem re-enables that timer.
                If Not String.IsNullOrEmpty(dtTable.Rows(0).Item("ImageDisplay").ToString) Then
                    timerKiosk.Enabled = False
                    picItem.ImageLocation = Nothing
                    picItem.Image = ConvertImage(dtTable.Rows(0), "ImageDisplay")
                Else
                    picItem.Image = Nothing
                End If
                ' The ad hoc promotion schedule is tried first, then the normal schedule. If
                ' neither returns a row, the promotion price equals the shown price.
                Dim cmd As New SmartPOSCommand("Exec pfPromotionStockAdhSchedule @Barcode#s,@DateNow#t")
                cmd.SetParameter("Barcode", sbarcode, True)
                cmd.SetParameter("DateNow", Now())
                Dim dtTablePromo As DataTable = cmd.ExecuteDataTable
                If dtTablePromo.Rows.Count > 0 Then
                    lblPromoPrice.Text = dtTablePromo.Rows(0).Item("POSPromoPrice").ToString
                Else
                    Dim cmd2 As New SmartPOSCommand("Exec pfPromotionStockNormalSchedule @Barcode#s,@DateNow#t")
                    cmd2.SetParameter("Barcode", sbarcode, True)
                    cmd2.SetParameter("DateNow", Now())
                    Dim dtTablePromo2 As DataTable = cmd2.ExecuteDataTable
                    If dtTablePromo2.Rows.Count > 0 Then
                        lblPromoPrice.Text = dtTablePromo2.Rows(0).Item("POSPromoPrice").ToString
                    Else
                        lblPromoPrice.Text = lblPrice.Text
                    End If

                End If

                ' Each of the five promotion lookups below adds a named table to dsDetail only
                ' when it returns rows, after dropping its plan and schedule ID columns. The
                ' member flag is "N" in every call. Adding a second table with the same name would
                ' throw, which is why ClearItem resets dsDetail at the start of every lookup.
                Dim AddOnCmd As New SmartPOSCommand("Exec pfPromotionAddOn @Barcode#s, @DateNow#t, @IsMember#s")
                AddOnCmd.SetParameter("Barcode", sbarcode, True)
                AddOnCmd.SetParameter("DateNow", Now())
                AddOnCmd.SetParameter("IsMember", "N", True)
                Dim dtTableAddOn As DataTable = AddOnCmd.ExecuteDataTable
                If dtTableAddOn.Rows.Count > 0 Then
                    dtTableAddOn.TableName = "AddOn"
                    dtTableAddOn.Columns.Remove("AcPromotionAddOnPlanSchPromoMBatchID")
                    dtTableAddOn.Columns.Remove("AcPromotionAddOnPlanSchPromoMID")
                    dtTableAddOn.Columns.Remove("AcPromotionAddOnPlanID")
                    dsDetail.Tables.Add(dtTableAddOn)
                End If

                Dim BuyAndFreeCmd As New SmartPOSCommand("Exec pfPromotionBuyAndFree @BarCode#s, @DateNow#t, @IsMember#s")
                BuyAndFreeCmd.SetParameter("BarCode", sbarcode, True)
                BuyAndFreeCmd.SetParameter("DateNow", Now())
                BuyAndFreeCmd.SetParameter("IsMember", "N", True)
                Dim dtTableBuyAndFree As DataTable = BuyAndFreeCmd.ExecuteDataTable
                If dtTableBuyAndFree.Rows.Count > 0 Then
                    dtTableBuyAndFree.Columns.Remove("AcPromotionBuyAndFreePlanSchPromoMBatchID")
                    dtTableBuyAndFree.Columns.Remove("AcPromotionBuyAndFreePlanSchPromoMID")
                    dtTableBuyAndFree.Columns.Remove("AcPromotionBuyAndFreePlanID")
                    dtTableBuyAndFree.TableName = "BuyAndFree"
                    dsDetail.Tables.Add(dtTableBuyAndFree)
                End If

                Dim MixAndMatchCmd As New SmartPOSCommand("Exec pfPromotionMixAndMatch @Barcode#s, @DateNow#t, @IsMember#s")
                MixAndMatchCmd.SetParameter("Barcode", sbarcode, True)
                MixAndMatchCmd.SetParameter("DateNow", Now())
                MixAndMatchCmd.SetParameter("IsMember", "N", True)
                Dim dtTableMixAndMatch As DataTable = MixAndMatchCmd.ExecuteDataTable
                If dtTableMixAndMatch.Rows.Count > 0 Then
                    dtTableMixAndMatch.Columns.Remove("AcPromotionMixMatchPlanSchPromoMBatchID")
                    dtTableMixAndMatch.Columns.Remove("AcPromotionMixMatchPlanSchPromoMID")
                    dtTableMixAndMatch.Columns.Remove("AcPromotionMixMatchPlanID")
                    dtTableMixAndMatch.TableName = "MixAndMatch"
                    dsDetail.Tables.Add(dtTableMixAndMatch)
                End If

                Dim RangeDiscountCmd As New SmartPOSCommand("Exec pfPromotionQuantityRangeDiscount @Barcode#s, @DateNow#t, @IsMember#s")
                RangeDiscountCmd.SetParameter("Barcode", sbarcode, True)
                RangeDiscountCmd.SetParameter("DateNow", Now())
                RangeDiscountCmd.SetParameter("IsMember", "N", True)
                Dim dtTableRangeDiscount As DataTable = RangeDiscountCmd.ExecuteDataTable
                If dtTableRangeDiscount.Rows.Count > 0 Then

                    dtTableRangeDiscount.Columns.Remove("AcPromotionRangeDiscPlanSchPromoMBatchID")
                    dtTableRangeDiscount.Columns.Remove("AcPromotionRangeDiscPlanSchPromoMID")
                    dtTableRangeDiscount.Columns.Remove("AcPromotionRangeDiscPlanID")
                    dtTableRangeDiscount.TableName = "RangeDisc"
                    dsDetail.Tables.Add(dtTableRangeDiscount)

                End If

                Dim PwpCmd As New SmartPOSCommand("Exec pfPromotionPWP @Barcode#s, @DateNow#t, @IsMember#s")
                PwpCmd.SetParameter("Barcode", sbarcode, True)
                PwpCmd.SetParameter("DateNow", Now())
                PwpCmd.SetParameter("IsMember", "N", True)
                Dim dtTablePwp As DataTable = PwpCmd.ExecuteDataTable
                If dtTablePwp.Rows.Count > 0 Then

                    dtTablePwp.Columns.Remove("AcPromotionPwpPlanSchPromoMBatchID")
                    dtTablePwp.Columns.Remove("AcPromotionPwpPlanSchPromoMID")
                    dtTablePwp.Columns.Remove("AcPromotionPwpPlanID")
                    dtTablePwp.TableName = "Pwp"
                    dsDetail.Tables.Add(dtTablePwp)
                End If

                ' Tax is added last, after the weighing and promotion prices are set, and only for
                ' items not flagged sIsGSTCom. Both labels are parsed back from their formatted
                ' text, so 10.00 with GstTax 6 becomes 10.60.
                If GstMalaysia.Instance.GSTEnableAndEffective Then
                    If dtTable.Rows(0).Item("sIsGstCom").ToString <> "Y" Then

                        lblPrice.Text = FormatNumber(stRound((CDec(lblPrice.Text) * (100 + CDec(dtTable.Rows(0).Item("GstTax"))) / 100), 2), 2).ToString
                        lblPromoPrice.Text = FormatNumber(stRound((CDec(lblPromoPrice.Text) * (100 + CDec(dtTable.Rows(0).Item("GstTax"))) / 100), 2), 2).ToString
                    End If

                End If

                dtTable.Dispose()
            Else
                ' The message is set before ClearItem, which does not touch lblBarCode, so it
                ' stays visible.
                lblBarCode.Text = "No Item Found"
                ClearItem()
            End If
        Catch ex As Exception
            CatchError(50033, "Error Checking Item Pricing", ex.Message)
            picItem.ImageLocation = Nothing
        End Try
        ' Runs after both success and error, so a failed lookup still clears the input, refocuses
        ' it and arms the reset timer.
        isWeightItem = False
        txtBarcode.Text = ""
        txtBarcode.Focus()
        TimerBarcode.Enabled = True

    End Sub
    ''' <summary>
    ''' Finds a card by member number or by card code and shows its name, point balance and expiry.
    ''' ClearItem empties lblStockId, and TimerBarcode_Tick only acts while a stock ID is shown, so
    ''' these member details stay until the next ClearItem.
    ''' </summary>
    Private Sub GetMember(ByVal sMemberNo As String)
        ClearItem()
        Try
            Dim sSQL As String
            sSQL = "Select Code,MemberNo,Name,PointBal1,expireDate from AcCard where memberno =" & stQuotedStr(sMemberNo) & " or Code =" & stQuotedStr(sMemberNo)

            Dim daTable As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
            Dim dtTable As New DataTable
            daTable.Fill(dtTable)
            daTable.Dispose()

            If dtTable.Rows.Count <> 0 Then
                lblMemberNo.Text = dtTable.Rows(0).Item("MemberNo").ToString
                lblName.Text = dtTable.Rows(0).Item("Name").ToString
                lblPoint.Text = FormatNumber(dtTable.Rows(0).Item("PointBal1"))
                lblExpireDate.Text = CDate(dtTable.Rows(0).Item("ExpireDate")).ToString
            Else
                lblMemberNo.Text = "Member No Found"
                ClearItem()
            End If
            dtTable.Dispose()

        Catch ex As Exception
            CatchError(50034, "Error Checking Member Point", ex.Message)
            picItem.ImageLocation = Nothing
        End Try
        txtMemberNo.Clear()
        txtMemberNo.Focus()
        TimerBarcode.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns the display to idle. It advances the slideshow, clears the item and member labels,
    ''' shows the default logo in picItem, stops the reset timer and restarts the slideshow timer.
    ''' It also resets dsDetail and StockID, which GetItem and btnCheckBalance_Click rely on.
    ''' </summary>
    Private Sub ClearItem()
        Timer2_Tick(Nothing, Nothing)

        lblStockId.Text = ""
        lblDescription.Text = ""
        lblDescription1.Text = ""

        lblPrice.Text = ""
        lblName.Text = ""
        lblPoint.Text = ""
        lblExpireDate.Text = ""
        lblQty.Text = ""
        picItem.Image = My.Resources.Smart_3D_Logo
        TimerBarcode.Enabled = False
        timerKiosk.Enabled = True
        lblPromoPrice.Text = ""
        ' Clear then Reset drops the rows and then the tables themselves, so the promotion table
        ' names are free for the next lookup.
        dsDetail.Clear()
        dsDetail.Reset()
        StockID = ""


        lblIncardAmount.Text = ""
        lblIncardCredit.Text = ""
        lblIncardExpiryDate.Text = ""
        lblIncardMemberNo.Text = ""
        lblIncardName.Text = ""
        lblIncardPoint.Text = ""


    End Sub

    '***********************************************************
    'Timer Event
    '***********************************************************
    Private Sub TimerBarcode_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerBarcode.Tick
        ' The screen is only wiped when an item is shown. The member lookup leaves lblStockId
        ' empty, so member results are not cleared here.
        If lblStockId.Text <> "" Then
            lblBarCode.Text = ""
            lblMemberNo.Text = ""
            lblStockId.Text = ""

            ClearItem()
            txtBarcode.Focus()
        End If

    End Sub

    Private Sub txtBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Two configured codes act as commands instead of barcodes. The main code returns to
            ' the login form and closes the kiosk; the exit code closes the kiosk and then calls
            ' the login form's shutdown handler.
            If txtBarcode.Text = DefaultSetting.sKioskMain Then
                frmLogin.Show()
                Dispose()
            ElseIf txtBarcode.Text = DefaultSetting.sKioskExit Then
                Dispose()
                frmLogin.btnShutDown_Click(Nothing, Nothing)
            Else
                GetItem(txtBarcode.Text)
            End If
        End If
    End Sub

    Private Sub btnMemberPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberPoint.Click
        ' A non-empty SecureCode selects the in-card member panel, which checks balances through
        ' the in-card service. Otherwise the local member panel, which queries AcCard, is shown.
        If frmMain.NewSmartInCard.SecureCode <> "" Then

            plMember.Visible = False
            plIncardMember.Visible = True
            txtIncardNo.Focus()
            lblType.Text = "Check Member Point"
        Else
            plMember.Visible = True
            plIncardMember.Visible = False
            txtMemberNo.Focus()
            lblType.Text = "Check Member Point"
        End If


    End Sub

    Private Sub btnCheckPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPrice.Click
        plMember.Visible = False
        plIncardMember.Visible = False
        txtBarcode.Focus()
        lblType.Text = "Check Item Status"
    End Sub

    Private Sub txtMemberNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMemberNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If txtMemberNo.Text = DefaultSetting.sKioskMain Then
                frmLogin.Show()
                Dispose()
            ElseIf txtMemberNo.Text = DefaultSetting.sKioskExit Then
                ' Unlike the barcode box, the exit code here calls shutdown without disposing this
                ' form first.
                frmLogin.btnShutDown_Click(frmLogin, e)
            Else
                GetMember(txtMemberNo.Text)
            End If
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Dispose()

    End Sub

    Private Sub frmKiosk_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Each shortcut needs Ctrl alone. ModifierKeys must equal Keys.Control exactly, so
        ' Ctrl+Shift+P does nothing.
        If e.KeyCode = Keys.Escape Then
            btnExit_Click(sender, e)
        ElseIf e.KeyCode = Keys.B Then
            If Control.ModifierKeys = Keys.Control Then
                btnKeyboard_Click(sender, e)
            End If
        ElseIf e.KeyCode = Keys.P Then
            If Control.ModifierKeys = Keys.Control Then
                btnMemberPoint_Click(sender, e)
            End If
        ElseIf e.KeyCode = Keys.I Then
            If Control.ModifierKeys = Keys.Control Then
                btnCheckPrice_Click(sender, e)
            End If
        End If
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowKeyboard("Smart Kiosk", False)
    End Sub

    Private Sub frmKiosk_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Decides whether a scanned code is a weighing-scale code. If it is, the embedded item barcode
    ''' is returned through sBarcode and the embedded values are stored in the shared weighing
    ''' fields that GetItem reads. Method 1 is checked before method 2, each enabled by its own
    ''' setting. The prefix is taken with Mid from the configured start, using the To setting as the
    ''' character count. Barcode, quantity and amount use inclusive From..To positions, so From 2
    ''' and To 7 take six characters.
    ''' </summary>
    Public Function IsWeighingItem(ByVal sWeighingCode As String, ByRef sBarcode As String) As Boolean
        Dim sQty, sAmt, sWB As String
        sQty = String.Empty
        sWB = String.Empty
        Dim sAmt2, sWB2, sPrefixType As String
        sAmt2 = String.Empty
        sWB2 = String.Empty
        Try

            IsWeighingItem = False
            If DefaultSetting.sIsWeighing = "Y" Then
                Dim PrefixCode As String
                PrefixCode = Mid(sWeighingCode, DefaultSetting.iWeightPrefixFrom, DefaultSetting.iWeightPrefixTo)
                If PrefixCode = DefaultSetting.sWeightPrefixQty Then
                    iWeighingType = 1
                    isWeightItem = True
                    IsWeighingItem = True
                ElseIf PrefixCode = DefaultSetting.sWeightPrefixAmt Then
                    iWeighingType = 2
                    isWeightItem = True
                    IsWeighingItem = True
                Else
                    iWeighingType = 0
                    isWeightItem = False
                End If

                ' For a non-weighing code in method 1, sWB stays empty, so sBarcode comes back
                ' empty. GetItem then searches by the full code instead.
                If iWeighingType <> 0 Then
                    sWB = Mid(sWeighingCode, DefaultSetting.iWeightBarcodeFrom, DefaultSetting.iWeightBarcodeTo - DefaultSetting.iWeightBarcodeFrom + 1)
                    sQty = Mid(sWeighingCode, DefaultSetting.iWeightQtyAmtFrom, DefaultSetting.iWeightQtyAmtTo - DefaultSetting.iWeightQtyAmtFrom + 1)
                    ' CDbl throws on a non-numeric field; that is caught below and turns the
                    ' result back to False.
                    iWeightQtyAmt = CDbl(sQty)
                Else
                    iWeighingType = 0
                End If

                sBarcode = sWB
            ElseIf DefaultSetting.sIsWeighingMethod2 = "Y" Then
                ' Method 2 uses its own prefix settings and type field. Both quantity and amount
                ' are read, and GetItem later shows the amount as the price.
                isWeightItem = False
                sPrefixType = Mid(sWeighingCode, DefaultSetting.iWeightM2PrefixFrom, DefaultSetting.iWeightM2PrefixTo)
                If sPrefixType = DefaultSetting.sWeightM2PrefixQtyWithDecimal Then
                    iWeighingM2Type = 1
                    isWeightItem = True
                    IsWeighingItem = True
                ElseIf sPrefixType = DefaultSetting.sWeightM2PrefixQtyWithoutDecimal Then
                    iWeighingM2Type = 2
                    isWeightItem = True
                    IsWeighingItem = True
                Else
                    iWeighingType = 0
                    isWeightItem = False
                    IsWeighingItem = False
                End If

                If iWeighingM2Type <> 0 Then
                    sWB2 = Mid(sWeighingCode, DefaultSetting.iWeightM2BarcodeFrom, DefaultSetting.iWeightM2BarcodeTo - DefaultSetting.iWeightM2BarcodeFrom + 1)
                    sAmt2 = Mid(sWeighingCode, DefaultSetting.iWeightM2AmtFrom, DefaultSetting.iWeightM2AmtTo - DefaultSetting.iWeightM2AmtFrom + 1)
                    sQty = Mid(sWeighingCode, DefaultSetting.iWeightM2QtyFrom, DefaultSetting.iWeightM2QtyTo - DefaultSetting.iWeightM2QtyFrom + 1)

                    ' The raw digits are stored here; scaling by iWeightM2AmtDecimal happens in
                    ' GetItem.
                    dWeightM2ItemAmount = CDbl(sAmt2)
                    dWeightM2Quantity = CDbl(sQty)

                Else
                    iWeighingType = 0
                End If
                sBarcode = sWB2
            End If

        Catch ex As Exception
            ' A non-numeric quantity or amount lands here. The code is then not a weighing item.
            iWeighingType = 0
            isWeightItem = False
            IsWeighingItem = False
        End Try
    End Function

    ''' <summary>
    ''' Shows per-location stock balances for the item on display in a frmKioskQuantity dialog,
    ''' after a CheckUserAccess check. Both paths log in to the SmartIMS socket with the download
    ''' settings. The GALSARO path queries balances by company; the other path runs a query against
    ''' a local connection string fetched from the server. TimerBarcode is stopped so the item stays
    ''' on screen while the dialog is open, and the Finally block restarts it on every exit,
    ''' including the early Exit Sub branches.
    ''' </summary>
    Private Sub btnCheckBalance_Click(sender As Object, e As EventArgs)

        If CheckUserAccess("10238") = False Then Exit Sub

        Try
            If StockID <> "" Then
                TimerBarcode.Stop()
            Else
                Exit Sub
            End If

            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then

                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                Dim ErrList As New SmartIMSConnectionLib.SmartAccErrMsgList

                ' VB treats an unset string as equal to String.Empty, so the company is looked up
                ' on the first check and reused afterward.
                If CompanyID = String.Empty Then
                    Dim cmd As New SmartIMSConnectionLib.SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
                    cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = cmd.ExecuteDataTable(ErrList)
                    If dt.Rows.Count > 0 Then
                        CompanyID = dt.Rows(0).Item(0).ToString
                    End If
                End If

                If CompanyID <> String.Empty Then

                    Dim sql As New Text.StringBuilder
                    ' Balances are summed per location after converting each UOM to the root UOM,
                    ' for example 2 boxes at rate 12 plus 5 units give 29. The total is rounded to
                    ' 4 places and joined to the base-UOM stock row, so one row comes back per
                    ' location.
                    sql.AppendLine("SELECT b.AcLocationID As Counter, a.AcStockUOMID, a.StockDescription1, Cast(Round(b.TotalQty,4) as decimal(18,4)) As BalanceQty")
                    sql.AppendLine("FROM AcStockCompany a JOIN (SELECT x.AcCompanyID, x.AcLocationID, x.AcStockID, SUM(dbo.ufnStockRootUOMRate(x.AcCompanyID, x.AcStockID, x.AcStockUOMID) * x.BalanceQuantity) as TotalQty")
                    sql.AppendLine("FROM AcStockBalanceLocation x WHERE x.AcStockID = @AcStockID#s AND x.AcCompanyID = @AcCompanyID#s")
                    sql.AppendLine("GROUP BY x.AcCompanyID, x.AcLocationID, x.AcStockID) as b")
                    sql.AppendLine("ON b.AcCompanyID = a.AcCompanyID AND b.AcStockID = a.AcStockID")
                    sql.AppendLine("WHERE a.AcStockID=@AcStockID#s AND a.AcCompanyID = @AcCompanyID#s AND a.AcStockUOMID = a.AcStockUOMIDBaseID")

                    Dim cmd As New SmartIMSConnectionLib.SmartCommand(sql.ToString)
                    cmd.SetParameter("AcCompanyID", CompanyID)
                    cmd.SetParameter("AcStockID", StockID)

                    Dim dt As DataTable = cmd.ExecuteDataTable(ErrList)
                    Dim sQty As String = "NA"
                    If dt.Rows.Count > 0 Then
                        Using Updateform As New frmKioskQuantity
                            Updateform.lblStockID.Text = StockID
                            Updateform.lblUOM.Text = dt.Rows(0).Item("AcStockUOMID").ToString
                            Updateform.lblDescription.Text = dt.Rows(0).Item("StockDescription1").ToString

                            ' The UOM and description move to labels and are dropped, so the grid
                            ' shows only counter and balance.
                            dt.Columns.Remove("AcStockUOMID")
                            dt.Columns.Remove("StockDescription1")
                            dsBalance.Reset()
                            dsBalance.Tables.Add(dt)
                            Updateform.grdKiosk.DataSource = dsBalance
                            Updateform.grdKiosk.DataMember = dsBalance.Tables(0).TableName
                            ' The default counter's own balance goes in lblBalance. If this
                            ' counter has no row, "NA" stays.
                            Dim dr() As DataRow = dt.Select("Counter='" & DefaultSetting.sDefaultCounter & "'")
                            If dr.Length > 0 Then
                                sQty = dr(0)("BalanceQty").ToString
                            End If
                            Updateform.lblBalance.Text = sQty
                            Updateform.ShowDialog()
                        End Using
                    Else
                        ShowWaitDialog("Stock not available.", True)
                        TimerBarcode.Start()
                        Exit Sub
                    End If
                Else
                    ShowWaitDialog("Not available.", True)
                    TimerBarcode.Start()
                    Exit Sub
                End If

            Else

                SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                Dim ErrList As New SmartIMSConnectionLib.SmartAccErrMsgList

                ' A fresh DataTable has no columns, so the counter list is fetched only once per
                ' form. It holds each location tied to the newest AcClientSocketSQL entry for this
                ' counter.
                If SQLCounter.Columns.Count < 1 Then
                    Dim cmd As New SmartIMSConnectionLib.SmartCommand("Select AcLocationID From AcClientSocketSQLCounter Where AcClientSocketSQLID=(Select Top 1 AcClientSocketSQLID From AcClientSocketSQLCounter Where AcLocationID=@AcLocationID#s Order By EditDate Desc)")
                    cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    SQLCounter = cmd.ExecuteDataTable(ErrList)
                End If


                If SQLConnString = String.Empty Then

                    Dim cmd As New SmartIMSConnectionLib.SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                    cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    Dim dt As DataTable = cmd.ExecuteDataTable(ErrList)
                    If dt.Rows.Count > 0 Then
                        SQLConnString = dt.Rows(0).Item(0).ToString
                    End If
                End If

                If SQLCounter.Rows.Count > 0 AndAlso SQLConnString <> String.Empty Then

                    Dim cmd As New SmartIMSConnectionLib.SmartCommand("Select a.Counter,a.BalanceQty,b.Uom,b.UomDescription From AcStkBal a Join AcStkUOM b On a.Code=b.StockID Where a.Code=@Code#s And b.IsBaseUom='Y'")
                    cmd.SetParameter("Code", StockID)
                    ' The query is sent as a generated script together with the local connection
                    ' string. The result comes back as XML, which is read into dsBalance.
                    Dim xNode As Xml.XmlNode = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXML(cmd.GenerateScript(cmd.SQL), SQLConnString)
                    Using aNodeReader As New System.Xml.XmlTextReader(xNode.OuterXml, System.Xml.XmlNodeType.Element, Nothing)
                        dsBalance.Reset()
                        dsBalance.ReadXml(aNodeReader)
                    End Using

                    If dsBalance.Tables.Count > 0 AndAlso dsBalance.Tables(0).Rows.Count > 0 Then

                        Dim sQty As String = "NA"

                        ' The loop walks backward because rows read from XML are in the Added
                        ' state, and Delete removes such rows at once, shifting later indexes.
                        ' Going from the end keeps the remaining indexes valid. Rows for counters
                        ' outside SQLCounter are dropped after the default counter's balance has
                        ' been captured.
                        For x As Integer = dsBalance.Tables(0).Rows.Count - 1 To 0 Step -1
                            If dsBalance.Tables(0).Rows(x).Item("Counter").ToString = DefaultSetting.sDefaultCounter Then
                                sQty = dsBalance.Tables(0).Rows(x).Item("BalanceQty").ToString
                            End If

                            Dim dr() As DataRow = SQLCounter.Select("AcLocationID='" & dsBalance.Tables(0).Rows(x).Item("Counter").ToString & "'")
                            If dr.Length = 0 Then
                                dsBalance.Tables(0).Rows(x).Delete()
                            End If

                        Next

                        Using Updateform As New frmKioskQuantity
                            Updateform.lblStockID.Text = StockID
                            Updateform.lblUOM.Text = dsBalance.Tables(0).Rows(0).Item("Uom").ToString
                            Updateform.lblDescription.Text = dsBalance.Tables(0).Rows(0).Item("UomDescription").ToString
                            dsBalance.Tables(0).Columns.Remove("Uom")
                            dsBalance.Tables(0).Columns.Remove("UomDescription")

                            Updateform.grdKiosk.DataSource = dsBalance
                            Updateform.grdKiosk.DataMember = dsBalance.Tables(0).TableName
                            Updateform.lblBalance.Text = sQty
                            Updateform.ShowDialog()
                        End Using
                    Else
                        ShowWaitDialog("Stock not available.", True)
                        TimerBarcode.Start()
                        Exit Sub
                    End If
                Else
                    ShowWaitDialog("Not available.", True)
                    TimerBarcode.Start()
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            ShowWaitDialog("Error" & vbCrLf & ex.Message, True)
        Finally
            TimerBarcode.Start()
        End Try
    End Sub

    Private Sub txtIncardNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtIncardNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            If txtIncardNo.Text <> "" Then
                ' Input starting with "%" and longer than 30 characters is cut to the 16
                ' characters starting at index 12, that is characters 13 through 28.
                If txtIncardNo.Text.Substring(0, 1) = "%" Then
                    If txtIncardNo.Text.Length > 30 Then
                        txtIncardNo.Text = txtIncardNo.Text.Substring(12, 16)

                    End If

                End If
            End If

            ' This runs on every Enter, so an empty box still reaches CheckInCardBalance and shows
            ' its prompt.
            CheckInCardBalance()
        End If
    End Sub

    ''' <summary>
    ''' Logs in to the in-card service with frmMain's settings and asks for the card's balance. The
    ''' check goes ahead only when SesCode is non-empty after login. If the first row of the result
    ''' has Status COMPLETE, the in-card labels are filled; any other result clears them and is
    ''' handed to frmIncardProcess to display.
    ''' </summary>
    Private Sub CheckInCardBalance()
        If txtIncardNo.Text = "" Then
            ShowWaitDialog("Please Key in the Card No.", True)
        Else

            Try
                Cursor = Cursors.WaitCursor

                Dim newInCard As New SmartIncardManager
                Dim Incard As New SmartIncard
                newInCard.DoLogin(frmMain.NewSmartInCard)

                If frmMain.NewSmartInCard.SesCode <> "" Then
                    Dim XMLresult As String
                    Dim MemberNo As String

                    ' Short numbers get the card BIN in front, so CardBin "1234" and input
                    ' "567890" give "1234567890". Input of 16 or more characters is sent as typed.
                    If frmMain.NewSmartInCard.CardBin <> "" And (txtIncardNo.Text.Length < 16) Then
                        MemberNo = frmMain.NewSmartInCard.CardBin & txtIncardNo.Text
                    Else
                        MemberNo = txtIncardNo.Text
                    End If

                    XMLresult = newInCard.CheckBalance(MemberNo, "", "2", 1)

                    If XMLresult <> "" Then

                        Dim Ds As New DataSet
                        Dim StrReader As New IO.StringReader(XMLresult)

                        Ds.ReadXml(StrReader)
                        If Ds.Tables(0).Rows(0).Item("Status") = "COMPLETE" Then
                            lblIncardMemberNo.Text = MemberNo
                            lblIncardName.Text = Ds.Tables(0).Rows(0).Item("Name")
                            lblIncardPoint.Text = Ds.Tables(0).Rows(0).Item("Balance")
                            lblIncardAmount.Text = Ds.Tables(0).Rows(0).Item("Amount")
                            lblIncardCredit.Text = Ds.Tables(0).Rows(0).Item("CreditBalance")
                            lblIncardExpiryDate.Text = Ds.Tables(0).Rows(0).Item("Expiry")
                        Else
                            lblIncardMemberNo.Text = ""
                            lblIncardName.Text = ""
                            lblIncardPoint.Text = ""
                            lblIncardAmount.Text = ""
                            lblIncardCredit.Text = ""
                            lblIncardExpiryDate.Text = ""

                            frmIncardProcess.Show()
                            frmIncardProcess.lblfunction.Text = "Check Point Balance"
                            frmIncardProcess.ProcessResult(XMLresult)
                            Application.DoEvents()
                        End If

                    End If
                Else

                    lblIncardMemberNo.Text = ""
                    lblIncardName.Text = ""
                    lblIncardPoint.Text = ""
                    lblIncardAmount.Text = ""
                    lblIncardCredit.Text = ""
                    lblIncardExpiryDate.Text = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Reached after both success and a caught error, so the wait cursor is reset either
            ' way.
            Cursor = Cursors.Default
        End If
    End Sub

    Private Sub cboSearchStock_BeforePopup(sender As Object, e As EventArgs)


        ' The stock lookup table is filled on the first popup only. That costs a one-time delay
        ' and nothing at all if the search is never opened.
        If bIsFetchLookupStock = False Then
            Cursor = Cursors.WaitCursor
            LookupStockTableAdapter.Fill(LookUpDataSet.LookupStock)
            Cursor = Cursors.Default
            bIsFetchLookupStock = True
        End If

    End Sub

    '*************************************************************************************************************
    'Vlc Player
    '*************************************************************************************************************
    Private Sub VlcControl1_VlcLibDirectoryNeeded(ByVal sender As System.Object, ByVal e As Vlc.DotNet.Forms.VlcLibDirectoryNeededEventArgs) Handles VlcControl1.VlcLibDirectoryNeeded
        ' IntPtr.Size is 4 in a 32-bit process, so the matching libvlc build folder under the
        ' startup path is chosen.
        If IntPtr.Size = 4 Then
            e.VlcLibDirectory = New IO.DirectoryInfo(Application.StartupPath + "\libvlc\win-x86\")
        Else
            e.VlcLibDirectory = New IO.DirectoryInfo(Application.StartupPath + "\libvlc\win-x64\")
        End If

    End Sub

    Private Sub StretchToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StretchToolStripMenuItem1.Click
        ' The choice is saved in user settings; PlayMovie, SetVideo and the form load reapply it.
        My.Settings.KIoskVideoScale = "Stretch"
        VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
    End Sub

    Private Sub NormalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalToolStripMenuItem.Click
        My.Settings.KIoskVideoScale = "Normal"
        VlcControl1.Video.AspectRatio = ""

    End Sub

    Private Sub ImageScaleNormal_Click(sender As Object, e As EventArgs) Handles ImageScaleNormal.Click
        My.Settings.KioskImageScale = "Normal"
        SetImage()
    End Sub

    Private Sub ImageScaleScratch_Click(sender As Object, e As EventArgs) Handles ImageScaleScratch.Click
        My.Settings.KioskImageScale = "Stretch"
        SetImage()
    End Sub

    Private Sub ImageScaleZoom_Click(sender As Object, e As EventArgs) Handles ImageScaleZoom.Click
        My.Settings.KioskImageScale = "Zoom"
        SetImage()
    End Sub

    ''' <summary>
    ''' Maps the saved image-scale setting to a PictureBox SizeMode. "Center" is also handled, and
    ''' any other value falls back to Normal.
    ''' </summary>
    Private Sub SetImage()
        PicAuto.Visible = True
        If My.Settings.KioskImageScale = "Stretch" Then
            PicAuto.SizeMode = PictureBoxSizeMode.StretchImage
        ElseIf My.Settings.KioskImageScale = "Zoom" Then
            PicAuto.SizeMode = PictureBoxSizeMode.Zoom
        ElseIf My.Settings.KioskImageScale = "Center" Then
            PicAuto.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            PicAuto.SizeMode = PictureBoxSizeMode.Normal
        End If


    End Sub

    ''' <summary>
    ''' Makes the video visible and reapplies stretch. Normal mode leaves the current ratio
    ''' unchanged.
    ''' </summary>
    Private Sub SetVideo()
        VlcControl1.Visible = True
        If My.Settings.KIoskVideoScale = "Stretch" Then
            VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
        End If
    End Sub

End Class
