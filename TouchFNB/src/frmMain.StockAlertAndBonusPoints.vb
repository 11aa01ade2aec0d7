' Checks whether the online stock alert level allows a sale, and keeps each sale line's bonus
' point plans and point exemptions in step with the sale detail rows. The stock check reads the
' item's alert flags from the local stock table, logs into the SmartIMS back end, and asks a
' stored procedure about the quantity already in the cart plus the new quantity. GetItemBonusPoint
' rebuilds rows in AcCSDItemBonusPointPlan for one line or for all lines, numbering them through
' GetMaxItemNo_AcCSDItemBonusPointPlan. It then always calls GetItemExemptPoint, which removes
' plans for exempt items. The remaining handlers toggle menu buttons, open dialogs and show a
' promotion detail grid built from a copy of the promotion rows.
Imports DevExpress.Data.Filtering.Helpers
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.Native
Imports System.Security.Cryptography.X509Certificates
Imports DevExpress.Utils
Imports SmartAccLibrary.SmartAccLibrary
Imports iPay88API
Imports DevExpress.Utils.Internal
Imports DevExpress.Office.DigitalSignatures
Imports TELNOTIX
Imports SmartIMSConnectionLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns "Y" to allow the sale and "N" to block it. It starts at "Y", so a non-GALSARO back
    ''' end, or an item whose alert flag is off, is always allowed.
    ''' </summary>
    Private Function CheckOnlineStockAlertLevelAllowSell(sStockID As String, sUom As String, dUomQty As Decimal, bIsChangeQty As Boolean) As String
        CheckOnlineStockAlertLevelAllowSell = "Y"
        Dim sIsEnableQuantityAlertLevelOnSell_Company As String = "N"
        Dim sIsEnableQuantityAlertLevelOnSell_Location As String = "N"
        Try
            If sBackEndIntegrationType = "GALSARO" Then
                ' The item's two alert flags come from the local stock row for this code and unit.
                ' If no row matches, both flags stay "N", so the check below exits with the
                ' initial "Y".
                Dim dtStk As DataTable = OpenSql("select * from AcStkAll where Code=" & stQuotedStr(sStockID) & "And Uom=" & stQuotedStr(sUom))
                If dtStk.Rows.Count > 0 Then
                    sIsEnableQuantityAlertLevelOnSell_Company = dtStk.Rows(0).Item("IsEnableQuantityAlertLevelOnSell_Company").ToString
                    sIsEnableQuantityAlertLevelOnSell_Location = dtStk.Rows(0).Item("IsEnableQuantityAlertLevelOnSell_Location").ToString
                End If

                ' The POS setting, compared case-insensitively, picks which flag applies:
                ' "LOCATION" uses the location flag, and any other value uses the company flag.
                If sQuantityAlertLevelOnSellMethodForPOS.ToUpper = "LOCATION" Then
                    If sIsEnableQuantityAlertLevelOnSell_Location <> "Y" Then
                        Exit Function
                    End If
                Else
                    If sIsEnableQuantityAlertLevelOnSell_Company <> "Y" Then
                        Exit Function
                    End If
                End If

                ' The socket must be initialised and logged in before any SmartCommand below runs.
                ' Both steps are repeated on every call.
                SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", sDownHost, sDownPort))
                SmartIMSConnectionLib.SmartIMSSocket.Instance().LoginWithEncryptPassword(sDownUserName, sDownPassword, sDownDBName)
                Dim spErrList As New SmartIMSConnectionLib.SmartAccErrMsgList

                ' CompanyID is looked up only while it is empty, using the default counter as the
                ' location ID. After a successful lookup the value is reused on later calls.
                If CompanyID = String.Empty Then
                    Dim scGetCompanyID As SmartIMSConnectionLib.SmartCommand
                    scGetCompanyID = New SmartIMSConnectionLib.SmartCommand("Select AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s")
                    scGetCompanyID.SetParameter("AcLocationID", sDefaultCounter)
                    Dim dtCompanyID As DataTable = scGetCompanyID.ExecuteDataTable(spErrList)
                    If dtCompanyID.Rows.Count > 0 Then
                        CompanyID = dtCompanyID.Rows(0).Item(0).ToString
                    End If
                End If

                Dim curr As DataRow
                If Me.FNBDataSet.AcCSD.Rows.Count > 0 Then
                    curr = CType(BSAccsD.Current, DataRowView).Row
                End If

                Dim drSelDetail() As DataRow
                ' When an existing line's quantity is being changed, that line (matched by ItemNo
                ' on the current binding row) is left out so its old quantity is not counted
                ' twice.
                If bIsChangeQty Then
                    drSelDetail = Me.FNBDataSet.AcCSD.Select("StockID=" & stQuotedStr(sStockID) & " and Uom=" & stQuotedStr(sUom) & " and ItemNo<>" & curr("ItemNo").ToString)
                Else
                    drSelDetail = Me.FNBDataSet.AcCSD.Select("StockID=" & stQuotedStr(sStockID) & " and Uom=" & stQuotedStr(sUom))
                End If

                Dim dTotalBaseQty As Decimal = 0
                If drSelDetail.Length > 0 Then
                    If bIsChangeQty Then
                        ' Example: the cart holds lines of this stock and unit with UomQty 2
                        ' (ItemNo 1) and 3 (ItemNo 2). If ItemNo 2 is changed to 5, the sum is 2
                        ' and 7 is sent. If a new line of 1 is added instead, the sum is 5 and 6
                        ' is sent.
                        dTotalBaseQty = Me.FNBDataSet.AcCSD.Compute("Sum(UomQty)", "StockID=" & stQuotedStr(sStockID) & " and Uom=" & stQuotedStr(sUom) & " and ItemNo<>" & curr("ItemNo").ToString)
                    Else
                        dTotalBaseQty = Me.FNBDataSet.AcCSD.Compute("Sum(UomQty)", "StockID=" & stQuotedStr(sStockID) & " and Uom=" & stQuotedStr(sUom))
                    End If
                End If

                ' stLocationWhere is declared but not read in this method.
                Dim stLocationWhere As String = String.Empty
                Dim dtStock As DataTable
                If sQuantityAlertLevelOnSellMethodForPOS.ToUpper = "LOCATION" Then
                    Dim scCheckOnlineStkAlertLvl As SmartIMSConnectionLib.SmartCommand
                    scCheckOnlineStkAlertLvl = New SmartIMSConnectionLib.SmartCommand("Exec dbo.pfPOSCheckStockAlertLevelByLocation @AcLocationID#s, @AcCompanyID#s, @AcStockID#s, @AcStkUomID#s, @Quantity#n")
                    scCheckOnlineStkAlertLvl.SetParameter("AcLocationID", sDefaultCounter)
                    scCheckOnlineStkAlertLvl.SetParameter("AcCompanyID", CompanyID)
                    scCheckOnlineStkAlertLvl.SetParameter("AcStockID", sStockID)
                    scCheckOnlineStkAlertLvl.SetParameter("AcStkUomID", sUom)
                    ' The quantity sent is the cart total for this stock and unit plus the
                    ' requested quantity, so the back end judges the whole sale and not just the
                    ' new line.
                    scCheckOnlineStkAlertLvl.SetParameter("Quantity", CDbl(dTotalBaseQty + dUomQty))
                    dtStock = scCheckOnlineStkAlertLvl.ExecuteDataTable(spErrList)
                Else
                    Dim scCheckOnlineStkAlertLvl As SmartIMSConnectionLib.SmartCommand
                    scCheckOnlineStkAlertLvl = New SmartIMSConnectionLib.SmartCommand("Exec dbo.pfPOSCheckStockAlertLevelByCompany @AcCompanyID#s, @AcStockID#s, @AcStkUomID#s, @Quantity#n")
                    scCheckOnlineStkAlertLvl.SetParameter("AcCompanyID", CompanyID)
                    scCheckOnlineStkAlertLvl.SetParameter("AcStockID", sStockID)
                    scCheckOnlineStkAlertLvl.SetParameter("AcStkUomID", sUom)
                    scCheckOnlineStkAlertLvl.SetParameter("Quantity", CDbl(dTotalBaseQty + dUomQty))

                    dtStock = scCheckOnlineStkAlertLvl.ExecuteDataTable(spErrList)
                End If

                ' The result comes from the CanSell column of the first returned row. If no row
                ' comes back, Rows(0) throws and the catch returns "N".
                CheckOnlineStockAlertLevelAllowSell = dtStock.Rows(0).Item("CanSell").ToString
                Exit Function
            End If

        Catch ex As Exception
            ' Any failure, including a connection or login error, blocks the sale and reports the
            ' error.
            CheckOnlineStockAlertLevelAllowSell = "N"
            CatchError(50004, "Online Stock Alert Level Error.", "Error Check Online Stock Alert Level." & vbCrLf & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' When the card setting asks for a member scan on each new transaction, the member button's
    ''' click handler is run directly. This happens only while that button is visible.
    ''' </summary>
    Public Sub checkINCard_IsEnableNewTranPromptScanINCardMember()
        If NewSmartInCard.IsEnableNewTranPromptScanINCardMember = "Y" Then
            If btnIncardCustomer.Visible Then
                btnIncardCustomer_Click(Nothing, Nothing)
            End If
        End If
    End Sub

    Sub GetItemBonusPoint(bIsCalculateAll As Boolean, Optional sStockID As String = "", Optional sUom As String = "")
        Dim dPointMultiplier As Decimal = 0
        Dim iMaxItemNo As Integer = 0
        Dim cur As DataRow = CType(BSAccsm.Current, DataRowView).Row
        ' The header's document date, not the clock, is passed to the bonus point procedure, so
        ' plans are matched to the sale's date.
        Dim dNow As Date = cur("DocumentDate")
        If Not bIsCalculateAll Then
            Dim drDetail As DataRow = CType(BSAccsD.Current, DataRowView).Row
            ' Plan rows already linked to the current detail line are deleted first, so
            ' recalculating the same line does not pile up duplicate plans.
            Dim dr1() As DataRow = Me.FNBDataSet.AcCSDItemBonusPointPlan.Select("ItemNoD=" & drDetail.Item("ItemNo"))

            For Each r As DataRow In dr1
                r.Delete()
            Next

            Dim dtDetail As DataTable = OpenSql("Exec dbo.pfGetItemBonusPoint " & stSqlDateTime(dNow) & "," & stQuotedStr(sStockID) & "," & stQuotedStr(sUom))
            drDetail.BeginEdit()
            If dtDetail.Rows.Count > 0 Then
                For Each r As DataRow In dtDetail.Rows
                    ' The maximum is read again on each pass, after the previous row was added, so
                    ' each new plan row gets the next ItemNo.
                    iMaxItemNo = Me.GetMaxItemNo_AcCSDItemBonusPointPlan
                    Dim rNewD As DataRow = Me.FNBDataSet.AcCSDItemBonusPointPlan.NewRow
                    rNewD.BeginEdit()
                    rNewD.Item("DocumentNo") = drDetail.Item("DocumentNo")
                    rNewD.Item("ItemNo") = iMaxItemNo + 1
                    rNewD.Item("ItemNoD") = drDetail.Item("ItemNo")
                    rNewD.Item("AcINCardBonusPointPlanMID") = r.Item("AcINCardBonusPointPlanMID")
                    rNewD.Item("ItemBonusPointMultiplier") = r.Item("BonusPointMultiplier")
                    rNewD.EndEdit()
                    Me.FNBDataSet.AcCSDItemBonusPointPlan.Rows.Add(rNewD)
                Next
                ' The line's multiplier is the sum of all its current plan rows. Compute skips the
                ' rows deleted above. Example: plans with multipliers 1.5 and 2 give 3.5.
                dPointMultiplier = Me.FNBDataSet.AcCSDItemBonusPointPlan.Compute("Sum(ItemBonusPointMultiplier)", " ItemNoD=" & drDetail.Item("ItemNo").ToString)
                drDetail.Item("ItemBonusPointMultiplier") = dPointMultiplier
            Else
                ' With no plan returned, the multiplier is set to 0 so a value left from a
                ' previous calculation does not stay on the line.
                drDetail.Item("ItemBonusPointMultiplier") = 0
            End If
            drDetail.EndEdit()
        Else
            ' In the full recalculation every plan row is removed at once, and then the rows are
            ' rebuilt line by line for each detail row not marked deleted.
            Me.FNBDataSet.AcCSDItemBonusPointPlan.Clear()
            For Each row As DataRow In Me.FNBDataSet.AcCSD.Rows
                If row.RowState <> DataRowState.Deleted Then
                    Dim dtDetail As DataTable = OpenSql("Exec dbo.pfGetItemBonusPoint " & stSqlDateTime(dNow) & "," & stQuotedStr(row("StockID")) & "," & stQuotedStr(row("Uom")))

                    row.BeginEdit()
                    If dtDetail.Rows.Count > 0 Then
                        For Each r As DataRow In dtDetail.Rows
                            iMaxItemNo = Me.GetMaxItemNo_AcCSDItemBonusPointPlan
                            Dim rNewD As DataRow = Me.FNBDataSet.AcCSDItemBonusPointPlan.NewRow
                            rNewD.BeginEdit()
                            rNewD.Item("DocumentNo") = row.Item("DocumentNo")
                            rNewD.Item("ItemNo") = iMaxItemNo + 1
                            rNewD.Item("ItemNoD") = row.Item("ItemNo")
                            rNewD.Item("AcINCardBonusPointPlanMID") = r.Item("AcINCardBonusPointPlanMID")
                            rNewD.Item("ItemBonusPointMultiplier") = r.Item("BonusPointMultiplier")
                            rNewD.EndEdit()
                            Me.FNBDataSet.AcCSDItemBonusPointPlan.Rows.Add(rNewD)
                        Next
                        dPointMultiplier = Me.FNBDataSet.AcCSDItemBonusPointPlan.Compute("Sum(ItemBonusPointMultiplier)", " ItemNoD=" & row.Item("ItemNo").ToString)
                        row.Item("ItemBonusPointMultiplier") = dPointMultiplier
                    Else
                        row.Item("ItemBonusPointMultiplier") = 0
                    End If
                    row.EndEdit()
                End If
            Next
        End If

        ' The exemption pass runs last because it may remove the plan rows just built for exempt
        ' items.
        GetItemExemptPoint(bIsCalculateAll, sStockID, sUom)
    End Sub

    Sub GetItemExemptPoint(bIsCalculateAll As Boolean, sStockID As String, sUom As String)
        ' The current detail and header rows are read even in the full recalculation; only the
        ' header's document date is used in that case.
        Dim drDetail As DataRow = CType(BSAccsD.Current, DataRowView).Row
        Dim cur As DataRow = CType(BSAccsm.Current, DataRowView).Row
        Dim dNow As Date = cur("DocumentDate")
        If Not bIsCalculateAll Then
            Dim dt As DataTable = OpenSql("Exec dbo.pfGetItemExemptPoint " & stSqlDateTime(dNow) & "," & stQuotedStr(sStockID) & "," & stQuotedStr(sUom))
            If dt.Rows.Count > 0 Then
                ' An exempt item loses all its plan rows, and the exemption ID from the first
                ' returned row is stored on the line. Lines with no exemption keep their plans and
                ' their existing exemption value.
                Dim dr1() As DataRow = Me.FNBDataSet.AcCSDItemBonusPointPlan.Select("ItemNoD=" & drDetail.Item("ItemNo"))

                For Each r As DataRow In dr1
                    r.Delete()
                Next

                drDetail.BeginEdit()
                drDetail.Item("AcINCardPointExemptID") = dt.Rows(0).Item("AcINCardPointExemptID").ToString
                drDetail.EndEdit()
            End If
        Else
            ' Lines marked deleted are skipped; their fields cannot be read through the current
            ' version.
            For Each row As DataRow In Me.FNBDataSet.AcCSD.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                Dim dt As DataTable = OpenSql("Exec dbo.pfGetItemExemptPoint " & stSqlDateTime(dNow) & "," & stQuotedStr(row("StockID")) & "," & stQuotedStr(row("Uom")))
                If dt.Rows.Count > 0 Then
                    Dim dr1() As DataRow = Me.FNBDataSet.AcCSDItemBonusPointPlan.Select("ItemNoD=" & row("ItemNo"))

                    For Each r As DataRow In dr1
                        r.Delete()
                    Next
                    row.BeginEdit()
                    row.Item("AcINCardPointExemptID") = dt.Rows(0).Item("AcINCardPointExemptID").ToString
                    row.EndEdit()
                End If
            Next
        End If
    End Sub

    Private Sub btnUploadSale_Click(sender As Object, e As EventArgs) Handles btnUploadSale.Click
        frmSmartXilnexUploadSale.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns the MaxItemNo value held on the table's first row, or 0 when the table has no rows.
    ''' The first plan row added therefore gets ItemNo 1.
    ''' </summary>
    Function GetMaxItemNo_AcCSDItemBonusPointPlan() As Integer
        Dim iMaxItemNo As Integer = 0
        If FNBDataSet.AcCSDItemBonusPointPlan.Rows.Count > 0 Then
            Dim drMax As Object = Me.FNBDataSet.AcCSDItemBonusPointPlan.Rows(0)
            iMaxItemNo = drMax.Item("MaxItemNo")
        End If
        GetMaxItemNo_AcCSDItemBonusPointPlan = iMaxItemNo
    End Function

    ''' <summary>
    ''' Tab 0 shows only the sale screen button and tab 1 shows only the fast menu button. Tabs 2
    ''' and 3 show both, and any other index leaves both buttons unchanged.
    ''' </summary>
    Sub MenuButtonRefresh()
        If TCSales.SelectedTabIndex = 0 Then
            btnFastMenu.Visible = False
            btnSaleScreen.Visible = True
        ElseIf TCSales.SelectedTabIndex = 1 Then
            btnFastMenu.Visible = True
            btnSaleScreen.Visible = False
        ElseIf TCSales.SelectedTabIndex = 2 Then
            btnFastMenu.Visible = True
            btnSaleScreen.Visible = True
        ElseIf TCSales.SelectedTabIndex = 3 Then
            btnFastMenu.Visible = True
            btnSaleScreen.Visible = True
        End If
    End Sub


    Private Sub lblPromotionType_Click(sender As Object, e As EventArgs) Handles lblPromotionType.Click
        Try

            If FNBDataSet.AcCSDPromotionType.Rows.Count > 0 Then
                Dim dtPromotionType As DataTable
                ' A copy is used so the extra columns and captions never touch the promotion table
                ' bound to the sale.
                dtPromotionType = FNBDataSet.AcCSDPromotionType.Copy
                dtPromotionType.Columns(2).Caption = "Bonus Buy Profile"
                dtPromotionType.Columns(3).Caption = "Bonus Buy Number"
                dtPromotionType.Columns(4).Caption = "Description"

                dtPromotionType.Columns.Add("AcStockID", GetType(String))
                dtPromotionType.Columns.Add("Notes", GetType(String))
                dtPromotionType.Columns.Add("PromoTitle", GetType(String))
                dtPromotionType.Columns.Add("IsRefund", GetType(String))

                For Each ROW As DataRow In dtPromotionType.Rows
                    If ROW.RowState <> DataRowState.Deleted Then
                        ROW.BeginEdit()
                        ' Each promotion row is joined to its sale line by ItemNo to pick up the
                        ' stock, notes and refund flag. Rows without a matching line keep these
                        ' columns empty.
                        Dim dr() As DataRow = FNBDataSet.AcCSD.Select("ItemNo='" & ROW("ItemNo").ToString & "'")

                        If dr.Length > 0 Then
                            ROW("AcStockID") = dr(0).Item("StockID").ToString
                            ROW("Notes") = dr(0).Item("Notes").ToString
                            ROW("IsRefund") = dr(0).Item("IsRefund").ToString
                        End If
                        ' Known setting codes get a readable title; any other code is shown as it
                        ' is.
                        If ROW.Item("AcPromotionSettingID").ToString = "Z001" Then
                            ROW.Item("PromoTitle") = "Best Buy"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z002" Then
                            ROW.Item("PromoTitle") = "Range Discount"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z003" Then
                            ROW.Item("PromoTitle") = "Volume Discount"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z004" Then
                            ROW.Item("PromoTitle") = "Quantity Discount"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z004Tier" Then
                            ROW.Item("PromoTitle") = "Quantity Discount (Tier)"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z005" Then
                            ROW.Item("PromoTitle") = "Mix and Match"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z006" Then
                            ROW.Item("PromoTitle") = "Free Article Promo"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z007" Then
                            ROW.Item("PromoTitle") = "Coupon"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z007Auto" Then
                            ROW.Item("PromoTitle") = "Coupon (Auto)"
                        ElseIf ROW.Item("AcPromotionSettingID").ToString = "Z008" Then
                            ROW.Item("PromoTitle") = "Purchase with Purchase"
                        Else
                            ROW.Item("PromoTitle") = ROW("AcPromotionSettingID").ToString
                        End If

                        ' The available promotion with a matching bonus buy number supplies a
                        ' description. It is written into PromotionSchID, replacing the schedule
                        ' ID for display. Quotes in the plan ID are doubled to keep the filter
                        ' expression valid.
                        Dim drPromoAva() As DataRow = dtPromotionAvailable.Select("BonusBuyNumber='" & ROW("PromotionPlanID").ToString.Replace("'", "''") & "'")

                        If drPromoAva.Length > 0 Then
                            ROW("PromotionSchID") = drPromoAva(0).Item("BonusBuyDescription").ToString
                        End If

                        ROW.EndEdit()
                    End If
                Next

                ' Reset empties the dataset of tables, so the sorted table added below is the only
                ' one and Tables(0) refers to it.
                dsPromotionType.Clear()
                dsPromotionType.Reset()

                ' Promotions on refunded lines are dropped from the display. Deleted rows are
                ' excluded from the default view, so ToTable leaves them out.
                Dim drRefund() As DataRow = dtPromotionType.Select("IsRefund='Y'")

                For Each r1 As DataRow In drRefund
                    If r1.RowState <> DataRowState.Deleted Then
                        r1.BeginEdit()
                        r1.Delete()
                        r1.EndEdit()
                    End If
                Next

                Using dv As New DataView(dtPromotionType)
                    ' Sorting by ItemNo shows promotions in the order of the sale lines.
                    dv.Sort = "ItemNo ASC"
                    Dim promoDetailTable As DataTable = dv.ToTable()
                    dsPromotionType.Tables.Add(promoDetailTable)

                    Using frmDetail As New frmPromotionDetail
                        frmDetail.lblkiosk.Text = "Promotion Detail"
                        frmDetail.grdKiosk.DataSource = dsPromotionType
                        frmDetail.grdKiosk.DataMember = dsPromotionType.Tables(0).TableName
                        frmDetail.ShowDialog()
                    End Using
                End Using
            End If
        Catch ex As Exception
            CatchError(59001, "Error Getting Promotion Detail", ex.Message)
        End Try
    End Sub

End Class
