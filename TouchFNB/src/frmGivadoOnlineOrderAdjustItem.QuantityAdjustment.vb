' Lets a cashier mark quantities to take back from an online order's receipt lines and saves them
' as negative adjustment lines. The form loads the receipt's detail rows into AcCSD, and a
' quantity chosen from the preset buttons, the numpad or typing is written into the current row's
' RefundQty by SetQty. Saving copies each row marked with a positive RefundQty into a new line
' with a negative quantity and recalculated totals. It then flips the marks to negative so those
' rows count as already adjusted, writes AcCSD back, and recomputes the AcCSM header totals from
' the saved lines. Grid layout is stored and cleared in AcFormSetting under the key form name +
' "." + grid name.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Text
Imports TouchFNB.FNBDataSetTableAdapters

Partial Public Class frmGivadoOnlineOrderAdjustItem
    Inherits System.Windows.Forms.Form


    Private Sub frmGivadoOnlineOrderAdjustItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim AcFormSettingTableAdapter As New AcFormSettingTableAdapter
        Try
            ' The layout key must match the one used by the save and restore buttons, or a saved
            ' layout is never found again.
            AcFormSettingTableAdapter.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
            Call LoadGridSetting(gvDetail, FNBDataSet.AcFormSetting)
        Finally
            AcFormSettingTableAdapter.Dispose()
        End Try

        lblDocumentNo.Text = sReceiptNo
        lblOrderID.Text = sOnlineOrderID

        ' Loading rows after the labels means the grid opens already filled for sReceiptNo.
        LoadData()
    End Sub

    Private Sub frmGivadoOnlineOrderAdjustItem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtQty.Focus()
    End Sub

    Public Sub LoadData()
        AcCSDTableAdapter.Fill(FNBDataSet.AcCSD, sReceiptNo)
    End Sub
    ''' <summary>
    ''' Esc closes the form, Ctrl+B opens the on-screen keyboard, and F5 does the same as the
    ''' Quantity button; a B pressed with no modifier or with other modifiers does nothing here.
    ''' </summary>
    Private Sub frmGivadoOnlineOrderAdjustItem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose.PerformClick()
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then btnKeyboard.PerformClick()
            Case Keys.F5
                btnQuantity_Click(sender, e)
        End Select
    End Sub

#Region "Function Button"

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Online Order - Quantity Adjustment", False)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
#End Region

#Region "Quantity"
    Private Sub btnQuantity_Click(sender As Object, e As EventArgs) Handles btnQuantity.Click
        txtQty.Focus()
        ShowNumPad()
    End Sub

    ''' <summary>
    ''' The button's caption becomes the quantity and is applied straight away to the current grid
    ''' row, so a preset "2" sets RefundQty to 2 if SetQty's checks pass.
    ''' </summary>
    Private Sub btnQty1_Click(sender As Object, e As EventArgs) Handles btnQty1.Click, btnQty4.Click, btnQty3.Click, btnQty2.Click, Button13.Click, Button15.Click, Button20.Click, Button11.Click, Button10.Click
        With CType(sender, Button)
            txtQty.Text = .Text
            SetQty()

        End With
    End Sub


    Private Sub txtQty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtQty.KeyPress
        ' A second decimal point is rejected, so at most one "." can be typed.
        If txtQty.Text.Contains(".") And Asc(e.KeyChar) = 46 Then
            e.Handled = True
            Return
        End If

        ' Any key other than a digit (codes 48–57) is swallowed unless the checks below let it
        ' through.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            ' Backspace and the decimal point (46) stay allowed.
            If Asc(e.KeyChar) <> Keys.Back Then
                If Asc(e.KeyChar) <> 46 Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Clicking the RefundQty cell toggles the mark: a positive value is cleared to 0, otherwise
    ''' the quantity in txtQty is applied, and an empty box leaves the row unchanged.
    ''' </summary>
    Private Sub gvDetail_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvDetail.RowCellClick
        Dim dr As DataRow = CType(bsDetail.Current, DataRowView).Row
        If e.Column.FieldName = "RefundQty" Then
            If e.CellValue > 0 Then
                dr.BeginEdit()
                dr("RefundQty") = 0.0
                dr.EndEdit()
            Else
                If txtQty.Text <> String.Empty Then
                    SetQty()
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Validates and applies txtQty to the current row. Rows with negative UomQty are themselves
    ''' adjustment lines and are skipped silently. For example, with UomQty 3 an entry of 2 sets
    ''' RefundQty to 2, while 4 is refused.
    ''' </summary>
    Private Sub SetQty()
        Dim dr As DataRow = CType(bsDetail.Current, DataRowView).Row
        If CDec(dr("UomQty")) < 0 Then Exit Sub
        ' A negative RefundQty is the mark left by an earlier save, so the row cannot be adjusted
        ' twice.
        If CDec(dr("RefundQty")) < 0 Then
            ShowWaitDialog("This Item Already Adjusted Previously!", True, "")
            Exit Sub
        End If
        ' The shipping line is recognised only when both its StockID and its Uom match the
        ' shipping settings.
        If dr("StockID") = sSolvaDexShippingStockID And dr("Uom") = sSolvaDexShippingUOM Then
            ShowWaitDialog("Not Allowed to Adjust Shipping Fee Item!", True, "")
            Exit Sub
        End If
        If CDec(dr("UomQty")) < CDec(txtQty.Text) Then
            ShowWaitDialog("Quantity Adjustment More Than Quantity Order", True, "")
            Exit Sub
        End If
        dr.BeginEdit()
        dr("RefundQty") = txtQty.Text
        dr.EndEdit()
    End Sub
    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        bsDetail.MovePrevious()
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        bsDetail.MoveNext()
    End Sub

#Region "Save Restore Items Detail Grid View"

    Private Sub btnSaveDetailItemsLayout_Click(sender As Object, e As EventArgs) Handles btnSaveDetailItemsLayout.Click

        If ShowConfirmDialog("Are You Sure to Save Current Items Detail Grid Layout?") = DialogResult.Yes Then
            Dim AcFormSettingTableAdapter As New AcFormSettingTableAdapter
            Try
                AcFormSettingTableAdapter.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
            Finally
                AcFormSettingTableAdapter.Dispose()
            End Try

            Call SaveGridSetting(gvDetail, FNBDataSet.AcFormSetting, Me.Name & "." & gvDetail.Name)
        End If
    End Sub

    Private Sub btnRestoreItemsDetailDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreItemsDetailDefault.Click

        If ShowConfirmDialog("Are You Sure to Restore Items Detail Default Grid Layout?") = DialogResult.Yes Then
            ' Removing the stored layout row means the next load finds no saved setting; the
            ' current grid keeps its layout until the form is reopened.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & "." & gvDetail.Name))
            ShowWaitDialog("Please Re-Open the screen to Reflect the Default Grid Layout", True, "")
            gvDetail.RefreshData()
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Shows one message box per AcCSD row with its ItemNo, StockID, UomQty and RefundQty.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        For Each row As DataRow In Me.FNBDataSet.AcCSD
            Dim output As String = "ItemNo:" & row("ItemNo")
            output &= " StockID:" & row("StockID")
            output &= " UomQty:" & row("UomQty")
            output &= " RefundQty:" & row("RefundQty")
            MessageBox.Show(output)
        Next
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ShowConfirmDialog("Are You Sure to proceed Save Online Order Item Adjustment?") = DialogResult.Yes Then
            Call SaveAdjustmentItemData()
        End If
    End Sub
    ''' <summary>
    ''' Every step runs inside one Try, so any failure goes to CatchError and the form stays open.
    ''' Rows added and marks flipped in memory before the failure remain in the dataset.
    ''' </summary>
    Private Sub SaveAdjustmentItemData()
        Try
            Dim tDt As DataTable = Me.FNBDataSet.AcCSD
            ' The clone has AcCSD's columns but no rows; copying ItemArray into it gives separate
            ' rows that can be edited without touching the originals.
            Dim tDtItem As New DataTable
            tDtItem = tDt.Clone

            ' Counting the existing rows that have a RecNo lets the new lines continue the
            ' numbering after them.
            Dim liRecNo As Integer = 0
            For Each tDr As DataRow In Me.FNBDataSet.AcCSD
                If tDr.RowState <> DataRowState.Deleted Then
                    If tDr("RecNo").ToString <> "" Then
                        liRecNo = liRecNo + 1
                    End If

                End If

                ' Rows with a positive RefundQty are the ones marked in this session. Earlier
                ' adjustments hold negative values, so they are not picked again.
                ' Only the marked row itself is copied. Existing negative adjustment lines are left
                ' out.
                If tDr("RefundQty") > 0 AndAlso CInt(tDr("UomQty")) >= 0 Then
                    tDtItem.Rows.Add(tDr.ItemArray)
                End If
            Next

            Dim li As Integer = 0
            ' The next numbers are read from the first row's MaxItemNo, so at least one detail row
            ' must be loaded. With MaxItemNo 5 and two marked rows, the new lines get ItemNo 6 and
            ' 7 and PositionNo 6 and 7.
            Dim liMaxItemNo As Integer = CInt(tDt.Rows(0)("MaxItemNo"))
            Dim ldblNewPositionNo As Decimal = CDec(tDt.Rows(0)("MaxItemNo")) + 1
            For Each tDr As DataRow In tDtItem.Rows
                Dim dr As DataRow = FNBDataSet.AcCSD.NewRow
                dr.BeginEdit()

                tDr("ItemNo") = liMaxItemNo + 1
                ' The original quantity is kept before UOMQty is overwritten, because the discount
                ' share below is prorated against it.
                Dim ldblOrigQty As Decimal = CDec(tDr("UomQty"))
                ' li walks tDtItem in step with the loop, so Rows(li) is tDr itself. With UomQty 3
                ' and RefundQty 2, the new line gets UomQty -2 and RefundQty 0.
                tDr.Table.Rows(li)("UOMQty") = CDbl(tDr.Table.Rows(li)("RefundQty")) * -1
                tDr.Table.Rows(li)("RefundQty") = 0.0
                tDr("PositionNo") = ldblNewPositionNo
                ' In Visual Basic a string compared with Nothing is compared with "", so this
                ' renumbers only copies that carried a RecNo.
                If tDtItem.Rows(li)("RecNo").ToString <> Nothing Then
                    liRecNo = liRecNo + 1
                    tDr("RecNo") = liRecNo
                End If

                tDr("IsPrint") = "N"
                ' The quantity is rounded to 4 places and the price to 2 before the product is
                ' rounded to 2: -2 × 3.50 gives -7.00.
                tDr("ItemAmount") = stRound(stRound(New Decimal(CDbl(tDr("UomQty"))), 4) * stRound(New Decimal(CDbl(tDr("Price"))), 2), 2)
                ' For a part refund the discount is prorated. With an original quantity of 3, a
                ' discount of 0.60 and a refund of 2, the share is 0.60 × -2 / 3 = -0.40, so
                ' ItemTotal is -7.00 + 0.40 = -6.60.
                If CDec(tDr("UomQty")) < 0 Then
                    ' Subtracting the discount share for the refunded quantity (negative here) adds
                    ' it back. Refunding the whole quantity with a discount of 0.50, ItemTotal is
                    ' -7.00 + 0.50 = -6.50.
                    tDr("ItemTotal") = stRound(stRound(New Decimal(CDbl(tDr("UomQty"))), 4) * stRound(New Decimal(CDbl(tDr("Price"))), 2) - stRound(New Decimal(CDbl(tDr("Discount"))) * New Decimal(CDbl(tDr("UomQty"))) / ldblOrigQty, 2), 2)

                    ' The same proration is applied to the tax-inclusive price and discount.
                    tDr("ItemTotalWGST") = stRound(stRound(New Decimal(CDbl(tDr("UomQty"))), 4) * stRound(New Decimal(CDbl(tDr("PriceWGST"))), 2) - stRound(New Decimal(CDbl(tDr("DiscountWgst"))) * New Decimal(CDbl(tDr("UomQty"))) / ldblOrigQty, 2), 2)

                    ' The GST amount is the gap between the tax-inclusive and tax-exclusive
                    ' totals.
                    tDr("fGSTAmt") = tDr("ItemTotalWGST") - tDr("ItemTotal")
                End If


                tDr("CreateBy") = frmLogin.sCashier
                tDr("CreateDate") = Date.Now
                tDr("EditBy") = frmLogin.sCashier
                tDr("EditDate") = Date.Now

                ' The row from NewRow is replaced by the edited copy, whose values are appended to
                ' AcCSD as a new Added row, so the adapter inserts it.
                dr = tDr
                FNBDataSet.AcCSD.Rows.Add(dr.ItemArray)
                li = li + 1
                liMaxItemNo = liMaxItemNo + 1
                ldblNewPositionNo = ldblNewPositionNo + 1
                dr.EndEdit()
            Next

            ' This must run after the copy loop, which selects rows by a positive RefundQty.
            ' Negating the marks makes SetQty refuse those rows later and keeps later saves from
            ' copying them again; the new lines hold 0 and are untouched.
            For Each Row As DataRow In FNBDataSet.AcCSD
                If Row("RefundQty") > 0 Then
                    Row.BeginEdit()
                    Row("RefundQty") = Row("RefundQty") * -1
                    Row.EndEdit()
                End If
            Next

            ' A single Update inserts the new negative lines and writes the flipped marks on the
            ' original rows.
            AcCSDTableAdapter.Update(FNBDataSet.AcCSD)


            ' The header is recomputed from the database after the lines are saved, so the sums
            ' include the new negative lines. Lines with quantities 3 and -2 give a TotalQty of 1.
            Dim lcSQL As New StringBuilder
            lcSQL.AppendLine("Update AcCSM Set")
            lcSQL.AppendLine(" TotalQty=d.sumUomQty")
            lcSQL.AppendLine(",Amount=d.sumItemTotal")
            lcSQL.AppendLine(",NetAmount=d.sumItemTotalWGST")
            lcSQL.AppendLine("From")
            lcSQL.AppendLine("(select DocumentNo,sum(UomQty) as sumUomQty, sum(ItemTotal) as sumItemTotal,sum(ItemTotalWGST) as sumItemTotalWGST from AcCSD")
            lcSQL.AppendLine("  Where DocumentNo=@DocumentNo#s")
            lcSQL.AppendLine("  Group By DocumentNo) d")
            lcSQL.AppendLine("Where AcCSM.DocumentNo=d.DocumentNo")
            lcSQL.AppendLine("And AcCSM.DocumentNo=@DocumentNo#s")

            Dim sqlCmd As New SmartPOSCommand(lcSQL.ToString)
            sqlCmd.SetParameter("DocumentNo", sReceiptNo, True)
            sqlCmd.ExecuteNonQueryCommand()

            ' The form closes only after the header update succeeds.
            ShowWaitDialog("Save Item Adjustment Completed. ", True, "")
            Close()
        Catch ex As Exception
            CatchError("50035", "Error Save Online Order Item Adjustment", ex.Message)
        End Try

    End Sub


End Class
