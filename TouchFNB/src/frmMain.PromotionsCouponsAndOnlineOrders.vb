' Handles promotions, coupon upsell, online-order alerts and edit locks for the main sales form.
' PromotionAvailable asks the database which promotions apply to each cart item (stock ID plus
' UOM) and keeps the results in dtPromotionAvailable. It uses dtPromotionCheck to remember which
' item/UOM pairs it has already asked about. The promotion button image, btnPromotion_Click and
' PromotionUpsell all read that shared cache, so ClearPromotionAvailable must run whenever the
' cart is reset. A file system watcher on a notification folder refreshes a badge that counts new
' online orders. Other helpers check staff purchase limits and block edits while a coupon, payment
' link or delivery order is attached.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports DevExpress.Data.Browsing
Imports System.IO
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports System.Web
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports DevExpress.Data
Imports System.Drawing.Printing
Imports SmartAccLibrary.FuncLib
Imports DevExpress.XtraGrid.Views.Layout
Imports System.Web.UI.WebControls
Imports DevExpress.Utils.Win

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' IsCalAllStock True rebuilds both caches from every cart line. False only queries the
    ''' currently selected detail line, and only if its pair is not yet in dtPromotionCheck. Both
    ''' paths end by setting the button image from the selected line's item-specific promotions.
    ''' </summary>
    Private Sub PromotionAvailable(ByVal IsCalAllStock As Boolean)
        Try
            ' The header row supplies the staff purchase flag and the detail row is the selected
            ' line. If either binding source has no current row the cast throws, and the handler
            ' below reports the error.
            Dim drCarM As DataRow = CType(BSAccsm.Current, DataRowView).Row
            Dim drCarD As DataRow = CType(BSAccsD.Current, DataRowView).Row

            If IsCalAllStock Then
                ' Both tables are emptied so the full rebuild starts clean and leaves no rows from
                ' removed lines.
                dtPromotionAvailable.Clear()
                dtPromotionCheck.Clear()
                For Each dCarD As DataRow In FNBDataSet.AcCSD.Rows
                    ' Deleted rows are skipped because reading their fields would throw.
                    If dCarD.RowState = DataRowState.Deleted Then Continue For

                    ' Single quotes are doubled for the DataTable.Select expression. Several lines
                    ' with the same stock and UOM lead to one procedure call; for example, two
                    ' lines of stock A in unit EA are queried once.
                    Dim dr() As DataRow = dtPromotionCheck.Select("AcStockID='" & dCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dCarD("UOM").ToString.Replace("'", "''") & "'")
                    If dr.Length > 0 Then Continue For

                    Dim cmd1 As New SmartPOSCommand("Exec pfPOSCarPromotionAvailable @AcLocationID#s,@IsStaffPurchase#s,@AcStockID#s,@AcStockUOMID#s,@TargetDate#d,@POSPrice#n")
                    cmd1.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    cmd1.SetParameter("IsStaffPurchase", drCarM("IsStaffPurchase"))
                    cmd1.SetParameter("AcStockID", dCarD("StockID").ToString)
                    cmd1.SetParameter("AcStockUOMID", dCarD("UOM").ToString)
                    cmd1.SetParameter("TargetDate", CDate(lblBusinessDate.Text))
                    ' Staff purchases are priced with the line's POSPrice, and all other sales
                    ' with ItemPriceDefault.
                    If drCarM("IsStaffPurchase") = "Y" Then
                        cmd1.SetParameter("POSPrice", dCarD("POSPrice"))
                    Else
                        cmd1.SetParameter("POSPrice", dCarD("ItemPriceDefault"))
                    End If
                    Dim dtPromoAvailable As DataTable = cmd1.ExecuteDataTable

                    ' Each returned promotion is copied into the cache as text, so later filters
                    ' compare strings such as IsStoreWide='N'.
                    For Each drPromo As DataRow In dtPromoAvailable.Rows
                        Dim dr1 As DataRow = dtPromotionAvailable.NewRow
                        dr1("AcStockID") = drPromo("AcStockID").ToString
                        dr1("AcStockUOMID") = drPromo("AcStockUOMID").ToString
                        dr1("BonusBuyProfile") = drPromo("BonusBuyProfile").ToString
                        dr1("BonusBuyNumber") = drPromo("BonusBuyNumber").ToString
                        dr1("BonusBuyDescription") = drPromo("BonusBuyDescription").ToString
                        dr1("IsMemberOnly") = drPromo("IsMemberOnly").ToString
                        dr1("PromoTitle") = drPromo("PromoTitle").ToString
                        dr1("PromoSequence") = drPromo("PromoSequence").ToString
                        dr1("IsStoreWide") = drPromo("IsStoreWide").ToString
                        dtPromotionAvailable.Rows.Add(dr1)
                    Next

                    ' The pair is recorded even when no promotions came back, so items without
                    ' promotions are not queried again.
                    Dim dr2 As DataRow = dtPromotionCheck.NewRow
                    dr2("AcStockID") = dCarD("StockID").ToString
                    dr2("AcStockUOMID") = dCarD("UOM").ToString
                    dtPromotionCheck.Rows.Add(dr2)
                Next
            Else
                ' This incremental path only adds to the caches. Lines removed from the cart leave
                ' their rows until a full rebuild or ClearPromotionAvailable.
                Dim dr() As DataRow = dtPromotionCheck.Select("AcStockID='" & drCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & drCarD("UOM").ToString.Replace("'", "''") & "'")
                If dr.Length = 0 Then
                    Dim cmd1 As New SmartPOSCommand("Exec pfPOSCarPromotionAvailable @AcLocationID#s,@IsStaffPurchase#s,@AcStockID#s,@AcStockUOMID#s,@TargetDate#d,@POSPrice#n")
                    cmd1.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                    cmd1.SetParameter("IsStaffPurchase", drCarM("IsStaffPurchase"))
                    cmd1.SetParameter("AcStockID", drCarD("StockID").ToString)
                    cmd1.SetParameter("AcStockUOMID", drCarD("UOM").ToString)
                    cmd1.SetParameter("TargetDate", CDate(lblBusinessDate.Text))
                    If drCarM("IsStaffPurchase") = "Y" Then
                        cmd1.SetParameter("POSPrice", drCarD("POSPrice"))
                    Else
                        cmd1.SetParameter("POSPrice", drCarD("ItemPriceDefault"))
                    End If
                    Dim dtPromoAvailable As DataTable = cmd1.ExecuteDataTable

                    For Each drPromo As DataRow In dtPromoAvailable.Rows
                        Dim dr1 As DataRow = dtPromotionAvailable.NewRow
                        dr1("AcStockID") = drPromo("AcStockID").ToString
                        dr1("AcStockUOMID") = drPromo("AcStockUOMID").ToString
                        dr1("BonusBuyProfile") = drPromo("BonusBuyProfile").ToString
                        dr1("BonusBuyNumber") = drPromo("BonusBuyNumber").ToString
                        dr1("BonusBuyDescription") = drPromo("BonusBuyDescription").ToString
                        dr1("IsMemberOnly") = drPromo("IsMemberOnly").ToString
                        dr1("PromoTitle") = drPromo("PromoTitle").ToString
                        dr1("PromoSequence") = drPromo("PromoSequence").ToString
                        dr1("IsStoreWide") = drPromo("IsStoreWide").ToString
                        dtPromotionAvailable.Rows.Add(dr1)
                    Next


                    Dim dr2 As DataRow = dtPromotionCheck.NewRow
                    dr2("AcStockID") = drCarD("StockID").ToString
                    dr2("AcStockUOMID") = drCarD("UOM").ToString
                    dtPromotionCheck.Rows.Add(dr2)
                End If
            End If

            ' Store-wide promotions do not light the button. Only an item-specific promotion for
            ' the selected line switches it to the "yes" image.
            Dim drs() As DataRow = dtPromotionAvailable.Select("AcStockID='" & drCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & drCarD("UOM").ToString.Replace("'", "''") & "' And IsStoreWide='N'")
            If drs.Length = 0 Then
                btnPromotion.ImageOptions.Image = My.Resources.PromotionNo_48
            Else
                btnPromotion.ImageOptions.Image = My.Resources.PromotionYes_48
            End If
        Catch ex As Exception
            ' On error the button keeps whatever image it had before.
            FuncLib.CatchError(59002, "Error Getting Promotion Available", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This must run when the cart is emptied or replaced, because the incremental path of
    ''' PromotionAvailable trusts dtPromotionCheck and would otherwise skip items.
    ''' </summary>
    Private Sub ClearPromotionAvailable()
        dtPromotionCheck.Clear()
        dtPromotionAvailable.Clear()
        btnPromotion.ImageOptions.Image = My.Resources.PromotionNo_48
    End Sub

    ''' <summary>
    ''' Deletes the folder named after the document under RestoreFile, together with its contents.
    ''' The empty-name check stops the call from targeting the RestoreFile folder itself.
    ''' </summary>
    Sub RemoveRestoreFile(ByVal DocumentNo As String)
        Dim LocalPath = Application.StartupPath + "\RestoreFile\"
        Dim NewRestorePath = LocalPath & "\" & DocumentNo
        If System.IO.Directory.Exists(NewRestorePath) And DocumentNo <> "" Then
            System.IO.Directory.Delete(NewRestorePath, True)
        End If

    End Sub

    ''' <summary>
    ''' Collects auto-apply Z007 promotions that are not yet on the cart and shows them with their
    ''' minimum spend and a LeftAmount equal to MinValue minus the qualifying cart spend. It relies
    ''' on dtPromotionAvailable having been filled by PromotionAvailable.
    ''' </summary>
    Private Sub PromotionUpsell()
        Try
            dtPromotionUpsell.Clear()
            ' Only Z007 rows from the availability cache are candidates.
            Dim drs() As DataRow = dtPromotionAvailable.Select("BonusBuyProfile='Z007'")
            If drs.Length > 0 Then
                Dim drCarM As DataRow = CType(BSAccsm.Current, DataRowView).Row
                For Each dr As DataRow In drs
                    ' The same bonus-buy number can appear for several items in the cache, so only
                    ' its first occurrence is processed.
                    Dim chkDr() As DataRow = dtPromotionUpsell.Select("BonusBuyNumber='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                    If chkDr.Length > 0 Then Continue For

                    ' A Z007Auto promotion row for this plan means the coupon is already applied,
                    ' so no upsell is offered for it.
                    Dim drsPromoA() As DataRow = FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto' And PromotionPlanID='" & dr("BonusBuyNumber").ToString.Replace("'", "''") & "'")
                    If drsPromoA.Length = 0 Then
                        ' The join returns one row per get-item. Header values such as MinValue
                        ' and IsStoreWide are read from the first row.
                        Dim command As New SmartPOSCommand("SELECT a.MinValue, a.IsStoreWide, a.IsAutoApply, a.BonusBuyDescription, b.AcStockID, b.AcStockUOMID, a.IsMemberOnly FROM AcCARPromoHeader a JOIN AcCARPromoGetItems b ON a.AcCARPromoHeaderID = b.AcCARPromoHeaderID WHERE a.BonusBuyNumber=@BonusBuyNumber#s")
                        command.SetParameter("BonusBuyNumber", dr("BonusBuyNumber").ToString)
                        Dim dt As DataTable = command.ExecuteDataTable
                        If dt.Rows.Count > 0 Then
                            ' Promotions that are not auto-applied are skipped, and so are
                            ' member-only promotions when the customer is not a member.
                            If dt.Rows(0)("IsAutoApply").ToString = "N" Then Continue For
                            If dt.Rows(0)("IsMemberOnly").ToString = "Y" And sIsMember = "N" Then Continue For

                            Dim decTotal As Decimal = 0
                            Dim cmd2 As SmartPOSCommand
                            ' This loads the voucher plan's exclusion list, which can match by
                            ' exact stock/UOM, brand, group or category.
                            cmd2 = New SmartPOSCommand("SELECT b.AcStockID, b.AcStockUOMID, b.AcStockBrandID, b.AcStockGroupID, b.AcStockCategoryID FROM AcINCardVoucherPlanM a JOIN AcINCardVoucherPlanRedeemExcludeStockAs b ON a.AcINCardVoucherPlanMID = b.AcINCardVoucherPlanMID WHERE a.BonusBuyNumber = @BonusBuyNumber#s")
                            cmd2.SetParameter("BonusBuyNumber", dr("BonusBuyNumber").ToString)
                            Dim dti As DataTable = cmd2.ExecuteDataTable
                            Dim IsExists = False
                            For Each dCarD As DataRow In FNBDataSet.AcCSD.Rows
                                If dCarD.RowState = DataRowState.Deleted Then Continue For
                                ' Lines with a zero or negative total never count toward the
                                ' minimum spend.
                                If CDec(dCarD("ItemTotal")) <= 0 Then Continue For
                                IsExists = False

                                ' For item-specific promotions, only lines whose stock and UOM
                                ' appear among the promotion's get-items count.
                                If dt.Rows(0)("IsStoreWide").ToString = "N" Then
                                    Dim dr2() As DataRow = dt.Select("AcStockID='" & dCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dCarD("Uom").ToString.Replace("'", "''") & "'")
                                    If dr2.Length = 0 Then
                                        Continue For
                                    End If
                                End If

                                If dti.Rows.Count > 0 Then
                                    ' A line is excluded on an exact stock/UOM match. Otherwise
                                    ' its brand, group and category are looked up, and any match
                                    ' also excludes it. A stock missing from AcStkAll is not
                                    ' excluded.
                                    If dti.Select("AcStockID='" & dCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & dCarD("Uom").ToString.Replace("'", "''") & "'").Length > 0 Then
                                        IsExists = True
                                    Else
                                        Dim cmd3 As New SmartPOSCommand("Select Brand,Grp,Category From AcStkAll Where Code='" & dCarD("StockID").ToString.Replace("'", "''") & "' And Uom='" & dCarD("Uom").ToString.Replace("'", "''") & "'")
                                        Dim dt3 As DataTable = cmd3.ExecuteDataTable
                                        If dt3.Rows.Count > 0 Then
                                            If dti.Select("AcStockBrandID='" & dt3.Rows(0)("Brand").ToString.Replace("'", "''") & "'").Length > 0 Then
                                                IsExists = True
                                            ElseIf dti.Select("AcStockGroupID='" & dt3.Rows(0)("Grp").ToString.Replace("'", "''") & "'").Length > 0 Then
                                                IsExists = True
                                            ElseIf dti.Select("AcStockCategoryID='" & dt3.Rows(0)("Category").ToString.Replace("'", "''") & "'").Length > 0 Then
                                                IsExists = True
                                            End If
                                        End If
                                    End If
                                End If

                                ' Example: lines of 30 and 20 with the 20 line excluded give
                                ' decTotal 30. With MinValue 50, LeftAmount becomes 20.
                                If Not IsExists Then
                                    decTotal = decTotal + CDec(dCarD("ItemTotal"))
                                End If
                            Next
                            ' No qualifying spend means no offer for this promotion.
                            If decTotal <= 0 Then Continue For

                            Dim dr1 As DataRow = dtPromotionUpsell.NewRow
                            dr1("BonusBuyNumber") = dr("BonusBuyNumber").ToString
                            ' Store-wide promotions are labelled Marketing and item-specific ones
                            ' Product.
                            If dt.Rows(0)("IsStoreWide").ToString = "Y" Then
                                dr1("CouponType") = "Marketing"
                            Else
                                dr1("CouponType") = "Product"
                            End If
                            dr1("Description") = dt.Rows(0)("BonusBuyDescription").ToString
                            dr1("MinValue") = CDec(dt.Rows(0)("MinValue"))
                            dr1("LeftAmount") = CDec(dt.Rows(0)("MinValue")) - decTotal
                            dtPromotionUpsell.Rows.Add(dr1)

                        End If
                    End If
                Next
            End If

            ' Up to three offers are shown as they are.
            If dtPromotionUpsell.Rows.Count > 0 Then
                If dtPromotionUpsell.Rows.Count <= 3 Then
                    Using v As New frmPromotionUpsell
                        v.grdKiosk.DataSource = dtPromotionUpsell
                        v.ShowDialog()
                    End Using
                Else
                    ' With more than three offers, rows are sorted by LeftAmount and the
                    ' third-smallest value becomes the cutoff. Every row at or below it is copied,
                    ' so ties can show more than three. Example: 5, 10, 10, 10, 25 gives a cutoff
                    ' of 10 and four rows.
                    Dim dt As DataTable = dtPromotionUpsell.Clone
                    Dim dr() As DataRow = dtPromotionUpsell.Select("", "LeftAmount Asc")
                    Dim LeftAmount As Decimal = dr(2)("LeftAmount")
                    For Each drU As DataRow In dr
                        If CDec(drU("LeftAmount")) > LeftAmount Then Exit For
                        Dim drC As DataRow = dt.NewRow
                        drC("BonusBuyNumber") = drU("BonusBuyNumber").ToString
                        drC("CouponType") = drU("CouponType").ToString
                        drC("Description") = drU("Description").ToString
                        drC("MinValue") = CDec(drU("MinValue"))
                        drC("LeftAmount") = CDec(drU("LeftAmount"))
                        dt.Rows.Add(drC)
                    Next
                    Using v As New frmPromotionUpsell
                        v.grdKiosk.DataSource = dt
                        v.ShowDialog()
                    End Using
                End If
            End If
        Catch ex As Exception
            FuncLib.CatchError(59003, "Error Getting Coupon Upsell", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Lists the selected line's item-specific promotions from the cache, ordered by sequence, then
    ''' title descending, then bonus-buy number.
    ''' </summary>
    Private Sub btnPromotion_Click(sender As Object, e As EventArgs) Handles btnPromotion.Click
        Try
            ' An empty cart has no selected line to read, so the method returns early.
            If FNBDataSet.AcCSD.Rows.Count = 0 Then Exit Sub

            Dim drCarD As DataRow = CType(BSAccsD.Current, DataRowView).Row

            Using dv As New DataView(dtPromotionAvailable)
                dv.RowFilter = "AcStockID='" & drCarD("StockID").ToString.Replace("'", "''") & "' And AcStockUOMID='" & drCarD("UOM").ToString.Replace("'", "''") & "' And IsStoreWide='N'"
                dv.Sort = "PromoSequence Asc, PromoTitle Desc, BonusBuyNumber Asc"
                If dv.Count > 0 Then
                    Dim dt1 As DataTable = dv.ToTable
                    ' Reset removes the dataset's previous tables, so the new table becomes
                    ' Tables(0), which the grid binds to.
                    dsPromotionType.Clear()
                    dsPromotionType.Reset()
                    dsPromotionType.Tables.Add(dt1)
                    Using v As New frmPromotionAvailable
                        v.lblkiosk.Text = "Promotion Available"
                        v.grdKiosk.DataSource = dsPromotionType
                        v.grdKiosk.DataMember = dsPromotionType.Tables(0).TableName
                        v.ShowDialog()
                    End Using
                End If
            End Using
        Catch ex As Exception
            FuncLib.CatchError(59004, "Error Getting Promotion Available", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns False when a staff purchase pushes the card's MAPAmount plus the cart Amount over
    ''' MAPPurchaseLimit and the user either declines or lacks access right 10254. Example: 400 +
    ''' 150 = 550 against a limit of 500 prompts the user. Once an approver is stored in
    ''' StaffPurchaseLimitLogin, later calls skip the check.
    ''' </summary>
    Function ValidateStaffPurchaseAmount() As Boolean
        Dim IsValid As Boolean = True

        Dim drCarM As DataRow = CType(BSAccsm.Current, DataRowView).Row
        Dim decTotal As Decimal = 0
        decTotal = NewSmartInCard.MAPAmount + drCarM("Amount")

        If drCarM("IsStaffPurchase") = "Y" And drCarM("StaffPurchaseLimitLogin").ToString = String.Empty Then
            If decTotal > drCarM("MAPPurchaseLimit") Then
                If ShowConfirmDialog(String.Format("Staff Purchase Amount({0}) Exceeded Limit({1})!" & vbNewLine & " Continue payment process?", decTotal.ToString("N2"), CDec(drCarM("MAPPurchaseLimit")).ToString("N2"))) = Windows.Forms.DialogResult.Yes Then
                    If FuncLib.CheckUserAccess("10254") = False Then
                        IsValid = False
                    Else
                        ' A GrantAccessUserCode that has been set is stored and then cleared so it
                        ' is not reused. Without one, the logged-in cashier is recorded as
                        ' approver.
                        If GrantAccessUserCode <> "" Then
                            drCarM("StaffPurchaseLimitLogin") = GrantAccessUserCode
                            GrantAccessUserCode = ""
                        Else
                            drCarM("StaffPurchaseLimitLogin") = frmLogin.sCashier
                        End If
                    End If
                Else
                    IsValid = False
                End If
            End If
        End If

        Return IsValid
    End Function

    ''' <summary>
    ''' Resets the card to empty values, so a later ValidateStaffPurchaseAmount adds a MAPAmount of
    ''' 0.
    ''' </summary>
    Public Sub ResetSmartInCardProperty()
        With NewSmartInCard
            .CardNo = ""
            .CardType = 0
            .MXP = 0
            .OXP = 0
            .BXP = 0
            .MAPAmount = 0
            .MAPPurchaseLimit = 0
            .MAPPercentage = 0
        End With
    End Sub

    ''' <summary>
    ''' Makes sure the notification folder and file exist, points the watcher at the folder, and
    ''' shows the current count once. Errors creating the folder or file are ignored. If the folder
    ''' is still missing, setting the watcher's Path throws and the outer handler reports it.
    ''' </summary>
    Private Sub DoOnlineOrderFileWatcher()
        Try
            Dim OnlineOrderPath As String = String.Format("{0}\{1}", Application.StartupPath, "OnlineOrderNotification")
            Dim MagentoOrderFile As String = String.Format("{0}\MagentoOrder.mo", OnlineOrderPath)

            If Not Directory.Exists(OnlineOrderPath) Then
                Try
                    Directory.CreateDirectory(OnlineOrderPath)
                Catch ex As Exception

                End Try
            End If

            fswOnlineOrder.Path = OnlineOrderPath

            If Not File.Exists(MagentoOrderFile) Then
                Try
                    System.IO.File.AppendAllText(MagentoOrderFile, "Listening incoming new online orders...")
                Catch ex As Exception

                End Try
            End If

            DoRefreshOnlineOrderCount()
        Catch ex As Exception
            FuncLib.CatchError(10001, "File Watcher Init Error", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Only the notification file triggers a refresh, and other files created in the folder are
    ''' ignored.
    ''' </summary>
    Private Sub fswOnlineOrder_Created(sender As Object, e As FileSystemEventArgs) Handles fswOnlineOrder.Created
        If e.Name = "MagentoOrder.mo" Then
            DoRefreshOnlineOrderCount()
        End If
    End Sub

    ''' <summary>
    ''' Each write to the notification file by another process fires this event and recounts orders.
    ''' </summary>
    Private Sub fswOnlineOrder_Changed(sender As Object, e As FileSystemEventArgs) Handles fswOnlineOrder.Changed
        If e.Name = "MagentoOrder.mo" Then
            DoRefreshOnlineOrderCount()
        End If
    End Sub

    ''' <summary>
    ''' The badge is hidden first, so if the query fails it stays hidden. The count covers orders
    ''' whose POS_Status is 'New', and NOLOCK lets the read proceed without waiting on locks.
    ''' </summary>
    Private Sub DoRefreshOnlineOrderCount()
        Try
            badgeOnlineOrder.Visible = False

            Dim dt As DataTable = FuncLib.OpenSql("SELECT COUNT(*) As TotalNewOrder FROM AcMagentoOrderM WITH (NOLOCK) WHERE POS_Status = 'New'")

            If dt IsNot Nothing And dt.Rows.Count > 0 Then
                Dim TotalNewOrder As Integer = Convert.ToInt32(dt.Rows(0).Item("TotalNewOrder"))

                If TotalNewOrder = 0 Then
                    badgeOnlineOrder.Visible = False
                Else
                    badgeOnlineOrder.Visible = True
                End If

                ' The text is updated even when the count is zero and the badge is hidden.
                badgeOnlineOrder.Properties.Text = TotalNewOrder.ToString
            End If
        Catch ex As Exception
            FuncLib.InsertError(10002, "File Watcher Refresh Error", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Opens voucher redemption in main-screen coupon mode. Nothing happens for a zero net amount
    ''' or without access right 10261.
    ''' </summary>
    Private Sub btnCoupon_Click(sender As Object, e As EventArgs) Handles btnCoupon.Click
        Dim drCarM As DataRow = CType(BSAccsm.Current, DataRowView).Row
        If CDec(drCarM("NetAmount")) = 0 Then Exit Sub
        If FuncLib.CheckUserAccess("10261") = False Then Exit Sub

        Using v As New frmInCardVoucherRedeem
            v.bIsMainScreenCoupon = True
            v.ShowReDeem()
        End Using
    End Sub


    ''' <summary>
    ''' Returns True and shows a message when a Z007 coupon is on the cart. The only exception is
    ''' when every coupon's ItemNo matches a refunded line; with no refunded lines at all, any
    ''' coupon blocks edits.
    ''' </summary>
    Private Function IsCouponApplied() As Boolean
        Dim IsCouponAttached As Boolean = False
        Dim drs() As DataRow = FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007'")

        If drs.Length > 0 Then
            Dim dr1() As DataRow = FNBDataSet.AcCSD.Select("IsRefund='Y'")
            If dr1.Length > 0 Then
                For Each dr As DataRow In drs
                    ' The first coupon without a matching refunded line stops the loop and blocks
                    ' edits.
                    Dim drss() As DataRow = FNBDataSet.AcCSD.Select("ItemNo='" & dr("ItemNo").ToString & "' And IsRefund = 'Y'")
                    If drss.Length > 0 Then
                    Else
                        ShowWaitDialog("Coupon applied, not allow to edit, please remove coupon", True)
                        IsCouponAttached = True
                        Exit For
                    End If
                Next
            Else
                ShowWaitDialog("Coupon applied, not allow to edit, please remove coupon", True)
                IsCouponAttached = True
            End If
        End If
        Return IsCouponAttached
    End Function

    ''' <summary>
    ''' Checks first for a live payment link (status not DELETED or 11 and expiry later than now).
    ''' Only when there is none does it check for a delivery order that is not expired or cancelled.
    ''' At most one message is shown, and True means edits are blocked.
    ''' </summary>
    Private Function IsPaymentLinkOrLalamoveAttached() As Boolean
        Dim drCarM As DataRow = CType(BSAccsm.Current, DataRowView).Row
        Dim result = False
        Dim dtRazerPaymentLink As DataTable = OpenSql("select * From AcCSMRazerDirectPaymentLink where DocumentNo=" & stQuotedStr(drCarM("DocumentNo")) & " and PaymentStatus Not In ('DELETED','11') and PaymentLinkExpiredDateTime > " & stSqlDateTime(Now))
        If dtRazerPaymentLink.Rows.Count > 0 Then
            ShowWaitDialog("Payment Link Attached, not allow to edit!", True)
            result = True
        Else
            Dim dtLalamoveDeliveryOrder As DataTable = OpenSql("SELECT *  FROM AcLalamoveDeliveryOrderM a left join AcLalamoveDODocumentNo b on a.AcLalamoveGUID = b.AcLalamoveGuid  where b.DocumentNo=" & stQuotedStr(drCarM("DocumentNo")) & " and a.DeliveryStatus not in ('EXPIRED','CANCELED')")
            If dtLalamoveDeliveryOrder.Rows.Count > 0 Then
                ShowWaitDialog("Lalamove Attached, not allow to edit!", True)
                result = True
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Points the header, detail, remark, serial and promotion-type table adapters at the login
    ''' connection string. Later fills and updates through them use that database.
    ''' </summary>
    Public Sub SetLocalPOSConnectionString()
        AcCSMTableAdapter.Connection.ConnectionString = frmLogin.ConnectionString
        AcCSDTableAdapter.Connection.ConnectionString = frmLogin.ConnectionString
        TAAccsdStockRemark.Connection.ConnectionString = frmLogin.ConnectionString
        TAAccsdSerial.Connection.ConnectionString = frmLogin.ConnectionString
        TAAccsdPromotionType.Connection.ConnectionString = frmLogin.ConnectionString
    End Sub

End Class
