' Handles the item lines of a member point redemption: it loads the stock that can be redeemed
' with the card's available points, fills a line from a barcode or a selection dialog, keeps
' serial-number rows tied to their line, and rewrites the totals on the master row.
' GetRedeemStockList fills dtRedeemStock, and both btnStockCode_ButtonClick and
' gvRedemption_ValidatingEditor copy a matching stock row into the current detail row. Both then
' call calMaster and, for serial-tracked stock, DoSerialNumber. Detail lines and
' AcMemberPointRedemptionDSerial rows are linked only by ItemNo, so any renumbering or stock
' change must move or drop the serial rows too. DeletedItemNo carries the removed line number from
' NavigatorButtonClick to Row_Deleted, and SQLConnString caches the connection string between
' calls.
Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports SmartIMSConnectionLib
Imports DevExpress.Utils
Imports Newtonsoft.Json

Partial Public Class frmIncardPointRedemption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the cached connection string, querying the server only while the cache is empty. It
    ''' logs in through the socket with the download host settings and reads the connection string
    ''' stored for the company that owns the default counter. Any exception is swallowed, so a
    ''' failed lookup returns the unchanged cache and the next call tries again.
    ''' </summary>
    Private Function GetSQLConnString() As String
        If SQLConnString = String.Empty Then
            Try
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                Call SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
                Dim sError As New SmartIMSConnectionLib.SmartAccErrMsgList
                ' The inner select maps the counter location to its company, and Order By EditDate
                ' Desc with Top 1 picks the most recently edited connection row for that company.
                Dim Cmd As New SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                Cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                Dim DT As DataTable = Cmd.ExecuteDataTable(sError)
                ' With no matching row the cache stays empty, so later calls repeat the server
                ' query.
                If DT.Rows.Count > 0 Then SQLConnString = DT.Rows(0).Item(0).ToString
            Catch ex As Exception

            End Try
        End If
        Return SQLConnString
    End Function

    Private Sub gvRedemption_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles gvRedemption.InitNewRow
        ' Every new grid line starts with a quantity of 1.
        gvRedemption.SetRowCellValue(e.RowHandle, "ItemQuantity", 1)
    End Sub
    Private Sub NavigatorButtonClick(sender As Object, e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GrdDetail.ButtonClick
        ' Appending lines is refused while no available points are shown, because calMaster and
        ' the stock query both convert that label to a number.
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append And lblAvailablePoint.Text = String.Empty Then
            e.Handled = True
        End If
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            ' Remembers the number of the line being removed so Row_Deleted can delete the serial
            ' rows that carry the same ItemNo.
            DeletedItemNo = gvRedemption.GetFocusedRowCellValue("ItemNo").ToString
        End If
    End Sub
    ''' <summary>
    ''' Copies the line totals into the current master row: TotalQty from SumItemQuantity,
    ''' TotalPoint from SumPointCalc, and BalancePoint as available points minus SumPointCalc, all
    ''' read from the current detail row. Example: available 500 and SumPointCalc 120 give
    ''' BalancePoint 380. With no detail rows the totals are 0 and the balance equals the available
    ''' points. Errors, such as a blank points label, are reported with code 99000.
    ''' </summary>
    Private Sub calMaster()
        Try
            ' Commits the value still held in the grid editor, so the sums read below include the
            ' edit in progress.
            gvRedemption.UpdateCurrentRow()
            Dim drm As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
            If FNBDataSet.AcMemberPointRedemptionD.Rows.Count = 0 Then
                drm.BeginEdit()
                drm.Item("TotalQty") = 0
                drm.Item("TotalPoint") = 0
                drm.Item("BalancePoint") = CDec(lblAvailablePoint.Text)
                drm.EndEdit()
            Else
                Dim drd As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
                ' A line with no stock or no point sum yet leaves the master row unchanged rather
                ' than writing blanks into it.
                If drd.Item("AcStockID").ToString = String.Empty Or drd.Item("SumPointCalc").ToString = String.Empty Then Exit Sub

                drm.BeginEdit()
                drm.Item("TotalQty") = drd.Item("SumItemQuantity")
                drm.Item("TotalPoint") = drd.Item("SumPointCalc")
                drm.Item("BalancePoint") = CDec(lblAvailablePoint.Text) - drd.Item("SumPointCalc")
                drm.EndEdit()
            End If
        Catch ex As Exception
            FuncLib.CatchError(99000, "Calculation-Error", ex.ToString)
        End Try
    End Sub

    Private Sub cboRecord_KeyPress(sender As Object, e As KeyPressEventArgs) Handles cboRecord.KeyPress
        ' Every keystroke is swallowed, so a record can only be chosen from the list, which the
        ' click handler opens.
        e.Handled = True
    End Sub
    Private Sub Row_Deleted()
        ' Accepting changes first commits the removed detail row, so DataRowCount below counts
        ' only the remaining lines.
        FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
        If DeletedItemNo <> String.Empty Then
            ' ItemNo is numeric, so the stored number is appended to the filter text without
            ' quotes.
            Dim drds() As DataRow = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & DeletedItemNo)
            For Each drd As DataRow In drds
                With drd
                    .BeginEdit()
                    .Delete()
                    .EndEdit()
                End With
            Next
            ' Cleared so a later call does not delete serial rows for a line that has already been
            ' handled.
            DeletedItemNo = String.Empty
        End If

        If gvRedemption.DataRowCount > 0 Then
            For row As Integer = 0 To gvRedemption.DataRowCount - 1
                ' Serial rows are moved only when the line's number actually changes. The lookup
                ' uses the old number, which must happen before the grid cell is overwritten.
                If gvRedemption.GetRowCellValue(row, "ItemNo").ToString <> CStr(row + 1) Then
                    Dim drds() As DataRow = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & gvRedemption.GetRowCellValue(row, "ItemNo").ToString)
                    For Each drd As DataRow In drds
                        With drd
                            .BeginEdit()
                            .Item("ItemNo") = row + 1
                            .EndEdit()
                        End With
                    Next
                End If

                ' Writes the sequential number on every row, whether or not it changed.
                gvRedemption.SetRowCellValue(row, "ItemNo", row + 1)
            Next
        End If

        calMaster()
    End Sub
    Private Sub gvRedemption_InvalidRowException(sender As Object, e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvRedemption.InvalidRowException
        ' Suppresses the grid's default invalid-row handling, so the column error set in
        ' ValidateRow is the only feedback.
        e.ExceptionMode = ExceptionMode.NoAction
    End Sub
    Private Sub gvRedemption_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles gvRedemption.ValidateRow
        ' Errors are cleared first so an error from an earlier row does not stay once this row has
        ' a barcode.
        gvRedemption.ClearColumnErrors()
        If gvRedemption.GetRowCellValue(e.RowHandle, "StockBarcode").ToString = String.Empty Then
            gvRedemption.SetColumnError(gvRedemption.Columns("StockBarcode"), "Barcode Required")
            e.Valid = False
        End If
    End Sub

#Region " Navigation "
    ''' <summary>
    ''' The four buttons move bsHistory to the first, previous, next or last record, with no bounds
    ''' checks of their own.
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        bsHistory.MoveFirst()

    End Sub

    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrevious.Click
        bsHistory.MovePrevious()

    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        bsHistory.MoveNext()

    End Sub

    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLast.Click
        bsHistory.MoveLast()

    End Sub
    Private Sub cboRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecord.Click
        ' Clicking opens the list; together with the swallowed key presses, the list is the only
        ' way to choose.
        cboRecord.DroppedDown = True
    End Sub

#End Region

#Region "Serial Number Enquiry"

    ''' <summary>
    ''' Opens the serial-number dialog for the current line. The dialog gets a view of the serial
    ''' rows already recorded for this document and ItemNo, plus the whole serial table so it can
    ''' add or remove rows. On OK, the line quantity is set from the dialog and totals are
    ''' recalculated, so a serial-tracked line's quantity comes from this dialog. IsReadOnly is
    ''' passed straight to the dialog.
    ''' </summary>
    Private Sub DoSerialNumber(Optional IsReadOnly As Boolean = False)
        Dim dvMaster As DataRowView = AcMemberPointRedemptionMBindingSource.Current
        Dim drMaster As DataRow = dvMaster.Row
        Dim dvDetail As DataRowView = AcMemberPointRedemptionDBindingSource.Current
        Dim drDetail As DataRow = dvDetail.Row

        Dim sDocNo As String = drMaster.Item("AcMemberPointRedemptionMDocNo").ToString
        Dim iItemNo As Integer = drDetail.Item("ItemNo")
        Dim sAcStockID As String = drDetail.Item("AcStockID").ToString
        Dim sAcStockUomID As String = drDetail.Item("AcStockUOMID").ToString
        Dim sAcStockUomDesc As String = drDetail.Item("ItemDescription").ToString

        ' Typed placeholders (#s for text, #n for a number) are rendered by GenerateScript into
        ' the filter expression text used as the view's RowFilter.
        Dim FilterCmd As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
        FilterCmd.SetParameter("DocumentNo", sDocNo, True)
        FilterCmd.SetParameter("ItemNo", iItemNo)

        Using dv As New DataView(FNBDataSet.AcMemberPointRedemptionDSerial)
            dv.RowFilter = FilterCmd.GenerateScript(FilterCmd.SQL)
            Using frm As New frmSerialNumberInput(sDocNo, iItemNo, sAcStockID, sAcStockUomID, sAcStockUomDesc, dv, FNBDataSet.AcMemberPointRedemptionDSerial, IsReadOnly)
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim iQty As Integer = 1
                    ' A dialog quantity of 0 is replaced by 1, so an accepted dialog never sets a
                    ' zero quantity.
                    If frm.ItemQuantity <> 0 Then iQty = frm.ItemQuantity

                    gvRedemption.SetFocusedRowCellValue("ItemQuantity", iQty)
                    gvRedemption.UpdateCurrentRow()
                    calMaster()
                End If
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Returns False and shows a message at the first serial-tracked line whose quantity differs
    ''' from the number of serial rows with its ItemNo. Example: quantity 3 with 2 serial rows
    ''' fails. The serial rows are matched by ItemNo alone, not by document number. With no
    ''' serial-tracked lines it returns True.
    ''' </summary>
    Private Function DoSerialNumberValidation() As Boolean
        Using dv As New DataView(FNBDataSet.AcMemberPointRedemptionD)
            dv.RowFilter = "StockIsSerialNumber='Y'"
            For Each drv As DataRowView In dv
                Dim drds() As DataRow = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & drv.Item("ItemNo"))
                If CDec(drv.Item("ItemQuantity")) <> drds.Length Then
                    FuncLib.ShowWaitDialog("Serial number quantity for " + drv.Item("AcStockID").ToString + " does not match with item quantity.", True, "")
                    Return False
                End If
            Next
        End Using

        Return True
    End Function

    Private Sub btnStockCode_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles btnStockCode.ButtonClick
        ' An empty stock list only shows the abort message and leaves the current line untouched.
        If dtRedeemStock.Rows.Count > 0 Then
            Using frm As New frmKioskDetail
                frm.lblkiosk.Text = "Select Redemption Stock"
                frm.grdKiosk.DataSource = dtRedeemStock
                frm.btnSave.Visible = True
                frm.gvKiosk.Columns("StockIsSerialNumber").Visible = False
                ' Base UOM, operator, rate, price and cost exist only in the non-GALSARO list.
                ' They are hidden here but still copied into the line below.
                If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                    frm.gvKiosk.Columns("baseuom").Visible = False
                    frm.gvKiosk.Columns("operator").Visible = False
                    frm.gvKiosk.Columns("conversion_rate").Visible = False
                    frm.gvKiosk.Columns("uomPrice").Visible = False
                    frm.gvKiosk.Columns("Cost").Visible = False
                End If
                ' After OK, the focused row of the selection grid is the chosen stock and is
                ' copied field by field into the current detail line.
                frm.ShowDialog()
                If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim drM As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
                    Dim drD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
                    drD.BeginEdit()
                    ' sGUID links the line to the master, and a new detail ID is issued on every
                    ' selection, including when an existing line's stock is replaced.
                    drD.Item("AcMemberPointRedemptionMID") = sGUID
                    drD.Item("AcMemberPointRedemptionDID") = Guid.NewGuid.ToString
                    drD.Item("ItemDescription") = frm.gvKiosk.GetFocusedRowCellValue("Description").ToString
                    drD.Item("StockBarcode") = frm.gvKiosk.GetFocusedRowCellValue("Barcode").ToString
                    drD.Item("Point") = frm.gvKiosk.GetFocusedRowCellValue("Point").ToString
                    drD.Item("AcStockID") = frm.gvKiosk.GetFocusedRowCellValue("Code").ToString
                    drD.Item("AcStockUOMID") = frm.gvKiosk.GetFocusedRowCellValue("Uom").ToString
                    drD.Item("StockIsSerialNumber") = frm.gvKiosk.GetFocusedRowCellValue("StockIsSerialNumber").ToString
                    drD.Item("CreateBy") = frmLogin.sCashier
                    drD.Item("CreateDate") = Now
                    drD.Item("EditBy") = frmLogin.sCashier
                    drD.Item("EditDate") = Now
                    drD.Item("Stamp") = 0

                    If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                        drD.Item("BaseUOM") = frm.gvKiosk.GetFocusedRowCellValue("baseuom").ToString
                        drD.Item("Operator") = frm.gvKiosk.GetFocusedRowCellValue("operator").ToString
                        drD.Item("Conversion_Rate") = frm.gvKiosk.GetFocusedRowCellValue("conversion_rate").ToString
                        drD.Item("Price") = frm.gvKiosk.GetFocusedRowCellValue("uomPrice").ToString
                        drD.Item("Cost") = frm.gvKiosk.GetFocusedRowCellValue("Cost").ToString
                    End If

                    If gvRedemption.IsNewItemRow(gvRedemption.FocusedRowHandle) = True Then
                        ' A line entered in the new-item row gets the next number after the
                        ' existing lines, for example 4 when three lines exist.
                        drD.Item("ItemNo") = gvRedemption.DataRowCount + 1
                    Else
                        ' For an existing line, the serial rows are dropped only when the newly
                        ' chosen stock code or UOM differs from the one recorded on its first
                        ' serial row. Choosing the same stock again keeps the serial numbers.
                        Dim drds() As DataRow = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & drD.Item("ItemNo"))
                        If drds.Length > 0 Then
                            Dim sCode As String = drds(0).Item("AcStockID").ToString
                            Dim sUom As String = drds(0).Item("AcStockUOMID").ToString
                            If drD.Item("AcStockID").ToString <> sCode Or drD.Item("AcStockUOMID").ToString <> sUom Then
                                For Each dr As DataRow In drds
                                    With dr
                                        .BeginEdit()
                                        .Delete()
                                        .EndEdit()
                                    End With
                                Next
                            End If
                        End If
                    End If

                    ' Order matters: the edit is ended and pushed through the grid before
                    ' AcceptChanges, and calMaster then reads the committed sums. A serial-tracked
                    ' line then opens the serial dialog, which sets its quantity.
                    drD.EndEdit()
                    gvRedemption.UpdateCurrentRow()
                    FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
                    calMaster()
                    If drD.Item("StockIsSerialNumber").ToString = "Y" Then DoSerialNumber()
                End If
            End Using
        Else
            FuncLib.ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
        End If
    End Sub

    Private Sub gvRedemption_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs)
        If gvRedemption.HasColumnErrors = False Then
            ' While no column has an error, clicking the quantity cell of a serial-tracked line
            ' opens the serial dialog instead of a plain quantity edit.
            If gvRedemption.FocusedColumn.FieldName = "ItemQuantity" And (gvRedemption.GetFocusedRowCellValue("StockIsSerialNumber")) = "Y" Then
                DoSerialNumber()
            End If
        End If
    End Sub

    Private Sub txtQty_Click(sender As Object, e As EventArgs) Handles txtQty.Click
        ' Guarded by Count so there is a current detail row before it is cast and read.
        If AcMemberPointRedemptionDBindingSource.Count > 0 Then
            Dim drD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            If drD.Item("StockIsSerialNumber").ToString = "Y" Then
                DoSerialNumber()
            End If
        End If
    End Sub

    Private Sub txtQty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQty.KeyPress
        If AcMemberPointRedemptionDBindingSource.Count > 0 Then
            Dim drD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            If drD.Item("StockIsSerialNumber").ToString = "Y" Then
                ' Codes 48 to 57 are the digits 0 to 9. On a serial-tracked line a digit is
                ' discarded and opens the serial dialog instead, so typing '5' does not change the
                ' quantity. Other keys, such as backspace, pass through.
                If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then
                    e.Handled = True
                    DoSerialNumber()
                End If
            End If
        End If
    End Sub
#End Region
    Private Sub gvRedemption_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles gvRedemption.ValidatingEditor
        ' Only barcode edits are checked; the field name is lowercased so the comparison ignores
        ' case.
        If gvRedemption.FocusedColumn.FieldName.ToString.ToLower = "stockbarcode" Then
            gvRedemption.ClearColumnErrors()

            ' An empty barcode skips the lookup here and is rejected later by ValidateRow.
            If e.Value.ToString <> String.Empty Then
                Dim Cmd As New SmartCommand("Barcode=@Barcode#s")
                Cmd.SetParameter("Barcode", e.Value.ToString)
                ' The barcode is passed as a typed string parameter and turned into the Select
                ' filter text, and only the first matching stock row is used.
                Dim drfs() As DataRow = dtRedeemStock.Select(Cmd.GenerateScript(Cmd.SQL))

                If drfs.Length = 0 Then
                    ' Rejecting the value keeps the editor open with the error text and marks the
                    ' barcode column.
                    e.Valid = False
                    e.ErrorText = "Invalid Redemption Stock"
                    gvRedemption.SetColumnError(colStockBarcode, "Invalid Redemption Stock")

                Else
                    ' The copy below matches the selection dialog's, except that values come from
                    ' the first matching stock row.
                    Dim drD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
                    drD.Item("AcMemberPointRedemptionMID") = sGUID
                    drD.Item("AcMemberPointRedemptionDID") = Guid.NewGuid.ToString
                    drD.Item("ItemDescription") = drfs(0).Item("Description").ToString
                    drD.Item("StockBarcode") = drfs(0).Item("Barcode").ToString
                    drD.Item("Point") = drfs(0).Item("Point").ToString
                    drD.Item("AcStockID") = drfs(0).Item("Code").ToString
                    drD.Item("AcStockUOMID") = drfs(0).Item("Uom").ToString
                    drD.Item("StockIsSerialNumber") = drfs(0).Item("StockIsSerialNumber").ToString
                    drD.Item("CreateBy") = frmLogin.sCashier
                    drD.Item("CreateDate") = Now
                    drD.Item("EditBy") = frmLogin.sCashier
                    drD.Item("EditDate") = Now
                    drD.Item("Stamp") = 0

                    If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                        drD.Item("BaseUOM") = drfs(0).Item("BaseUom").ToString
                        drD.Item("Operator") = drfs(0).Item("Operator").ToString
                        drD.Item("Conversion_Rate") = drfs(0).Item("conversion_Rate").ToString
                        drD.Item("Price") = drfs(0).Item("UomPrice").ToString
                        drD.Item("Cost") = drfs(0).Item("Cost").ToString
                    End If

                    If gvRedemption.IsNewItemRow(gvRedemption.FocusedRowHandle) = True Then
                        drD.Item("ItemNo") = gvRedemption.DataRowCount + 1
                    Else
                        Dim drds() As DataRow = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & drD.Item("ItemNo"))
                        If drds.Length > 0 Then
                            Dim sCode As String = drds(0).Item("AcStockID").ToString
                            Dim sUom As String = drds(0).Item("AcStockUOMID").ToString
                            If drD.Item("AcStockID").ToString <> sCode Or drD.Item("AcStockUOMID").ToString <> sUom Then
                                For Each dr As DataRow In drds
                                    With dr
                                        .BeginEdit()
                                        .Delete()
                                        .EndEdit()
                                    End With
                                Next
                            End If
                        End If
                    End If

                    ' Same commit order as the selection dialog: end edit, update the grid, accept
                    ' changes, recalculate, then open the serial dialog for serial-tracked stock.
                    drD.EndEdit()
                    gvRedemption.UpdateCurrentRow()
                    FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
                    calMaster()
                    If drD.Item("StockIsSerialNumber").ToString = "Y" Then DoSerialNumber()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads dtRedeemStock with the stock that costs no more than the available points, and only
    ''' when a card number has been entered. The integration type picks one of two server queries.
    ''' When the list is non-empty and no lines exist yet, a new grid row is started. Any error is
    ''' shown with the full exception text.
    ''' </summary>
    Private Sub GetRedeemStockList()
        Try
            If txtIncardNo.Text <> "" Then

                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                Call SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                    Dim sError As New SmartIMSConnectionLib.SmartAccErrMsgList
                    LookUpDataSet.RedeemStock.Clear()
                    ' Keeps active stock for the up counter's company whose Point does not exceed
                    ' the available points and whose date range covers now. Example: with 500
                    ' points, an item costing 500 is listed and one costing 501 is not.
                    Dim Cmd As New SmartCommand("Select a.StockBarcode As Barcode,c.StockDescription1 as Description,a.AcStockID as Code,a.AcStockUOMID as Uom,a.Point,c.StockIsSerialNumber From AcMemberRedemptionStock a Join AcLocation b On a.AcCompanyID=b.AcCompanyID Join AcStockCompany c On a.AcCompanyID=c.AcCompanyID And a.AcStockID=c.AcStockID And a.AcStockUOMID=c.AcStockUOMID Where a.Point<=@Point#n And a.Active='Y' And a.EffectiveFrom<=@Today#t And a.InvalidWhen>@Today#t And b.AcLocationID=@AcLocationID#s")
                    Cmd.SetParameter("Point", CDec(lblAvailablePoint.Text))
                    Cmd.SetParameter("Today", Now)
                    Cmd.SetParameter("AcLocationID", DefaultSetting.sUpCounter)

                    dtRedeemStock.Rows.Clear()
                    ' The query result replaces dtRedeemStock with a new table object, so clearing
                    ' the old rows first does not affect the result.
                    dtRedeemStock = Cmd.ExecuteDataTable(sError)
                    ' An empty result shows the abort message and leaves the lines unchanged.
                    If dtRedeemStock.Rows.Count = 0 Then
                        FuncLib.ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
                        Exit Sub
                    Else
                        If FNBDataSet.AcMemberPointRedemptionD.Count = 0 Then
                            gvRedemption.AddNewRow()
                        End If
                    End If
                Else
                    LookUpDataSet.RedeemStock.Clear()
                    ' Lists unit-of-measure rows with a non-zero RedeemPoints not above the
                    ' available points. StockIsSerialNumber is fixed at 'N' in this list, so these
                    ' items never open the serial dialog.
                    Dim Cmd As New SmartPOSCommand("Select a.Barcode,a.UomDescription as Description,a.StockID as Code,a.Uom,a.RedeemPoints as Point,a.baseuom,a.operator,a.conversion_rate,a.uomPrice,b.Cost,'N' As StockIsSerialNumber From AcStkUom a , AcStk b Where a.StockId= b.Code and a.UOm = b.UnitOfMeasure and IsNull(RedeemPoints,0) <> 0 and RedeemPoints < = @Point#n")
                    Cmd.SetParameter("Point", CDec(lblAvailablePoint.Text))

                    Dim xmlstring As String = Nothing
                    ' Runs the script against the connection string from GetSQLConnString and
                    ' returns the rows as XML.
                    xmlstring = SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXMLString(Cmd.GenerateScript(Cmd.SQL), GetSQLConnString)

                    dtRedeemStock.Rows.Clear()
                    Using sReader As New StringReader(xmlstring)
                        ' The XML rows are read into the existing table object, so the selection
                        ' dialog keeps showing dtRedeemStock.
                        dtRedeemStock.ReadXml(sReader)
                    End Using

                    If dtRedeemStock.Rows.Count = 0 Then
                        FuncLib.ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
                        Exit Sub
                    Else
                        If FNBDataSet.AcMemberPointRedemptionD.Count = 0 Then
                            gvRedemption.AddNewRow()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            FuncLib.ShowWaitDialog("Query-Error" + vbCrLf + ex.ToString, True, "")
        End Try
    End Sub

    Private Sub btnRegisterNow_Click(sender As Object, e As EventArgs) Handles btnRegisterNow.Click
        OnSave()
    End Sub

    Private Sub tc_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tc.SelectedPageChanged
        ' Saving is allowed only while the first tab page is selected.
        If tc.SelectedTabPageIndex = 0 Then
            btnRegisterNow.Enabled = True
        Else
            btnRegisterNow.Enabled = False
        End If
    End Sub
    Private Sub btnRedeemOTP_Click(sender As Object, e As EventArgs) Handles btnRedeemOTP.Click
        ' The flag is set before the shared OnSave call and is the only difference from the
        ' register button.
        IsOTPRedeem = True
        OnSave()
    End Sub

End Class
