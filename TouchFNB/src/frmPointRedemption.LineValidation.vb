' Validates a barcode typed into the redemption grid's stock barcode column against the redeemable
' stock table. On a match, it fills the current detail row from that stock record. When an
' existing row's stock or unit changes, serial-number rows sharing its item number are deleted.
' The row is then committed to the grid and dataset, calMaster runs, and serial-number entry opens
' for serialised stock. An unknown barcode marks the editor invalid and flags the column.
Imports SmartIMSConnectionLib
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    Private Sub gvRedemption_ValidatingEditor(sender As Object, e As BaseContainerValidateEditorEventArgs) Handles gvRedemption.ValidatingEditor
        ' Only edits in the stock barcode column are checked, and the field name is compared in
        ' lower case.
        If gvRedemption.FocusedColumn.FieldName.ToString.ToLower = "stockbarcode" Then
            ' Clearing first removes any error left over from an earlier invalid barcode.
            gvRedemption.ClearColumnErrors()
            ' An empty barcode is accepted without touching the row.
            If e.Value.ToString <> String.Empty Then
                Dim x As New SmartCommand("Barcode=@Barcode#s")
                x.SetParameter("Barcode", e.Value.ToString)
                ' The parameterised filter is rendered into a Select expression over
                ' dtRedeemStock, and only the first matching row is used below.
                Dim drDetail = dtRedeemStock.Select(x.GenerateScript(x.SQL))
                If drDetail.Length = 0 Then
                    e.Valid = False
                    e.ErrorText = "Invalid Redemption Stock"
                    gvRedemption.SetColumnError(colStockBarcode, "Invalid Redemption Stock")
                Else

                    ' The bound current row is overwritten directly from the first stock match,
                    ' and a fresh detail ID is generated on each successful validation.
                    Dim drv = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
                    drv("AcMemberPointRedemptionMID") = sGUID
                        drv("AcMemberPointRedemptionDID") = Guid.NewGuid.ToString
                        drv("ItemDescription") = drDetail(0)("Description").ToString
                        drv("StockBarcode") = drDetail(0)("Barcode").ToString
                        drv("Point") = drDetail(0)("Point").ToString
                        drv("AcStockID") = drDetail(0)("Code").ToString
                        drv("AcStockUOMID") = drDetail(0)("Uom").ToString
                        drv("StockIsSerialNumber") = drDetail(0)("StockIsSerialNumber").ToString
                        drv("CreateBy") = frmLogin.sCashier
                        drv("CreateDate") = Now
                        drv("EditBy") = frmLogin.sCashier
                        drv("EditDate") = Now
                        drv("Stamp") = 0
                        ' Unit conversion, price and cost are copied only when the back-end
                        ' integration is not GALSARO.
                        If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                            drv("BaseUOM") = drDetail(0).Item("BaseUom").ToString
                            drv("Operator") = drDetail(0).Item("Operator").ToString
                            drv("Conversion_Rate") = drDetail(0).Item("conversion_Rate").ToString
                            drv("Price") = drDetail(0).Item("UomPrice").ToString
                            drv("Cost") = drDetail(0).Item("Cost").ToString
                        End If
                    ' A new row takes the next item number, so three existing data rows give
                    ' ItemNo 4.
                    If gvRedemption.IsNewItemRow(gvRedemption.FocusedRowHandle) Then
                        drv("ItemNo") = gvRedemption.DataRowCount + 1
                    Else
                        ' Serial rows are linked to a detail row only by ItemNo, so an existing
                        ' row keeps its item number here.
                        Dim drSN = FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & drv("ItemNo"))
                        If drSN.Length > 0 Then
                            Dim sCode = drSN(0).Item("AcStockID").ToString
                            Dim sUomID As String = drSN(0).Item("AcStockUOMID").ToString
                            'Check is this item is change from current existing stock
                            If (drv!AcStockID.ToString <> sCode) Or (drv!AcStockUOMID.ToString <> sUomID) Then
                                For Each dr In drSN
                                    dr.BeginEdit()
                                    dr.Delete()
                                    dr.EndEdit()
                                Next
                            End If
                        End If
                    End If
                    ' Ending the edit and accepting changes on the detail table clears its row
                    ' states before calMaster runs.
                    drv.EndEdit()
                    gvRedemption.UpdateCurrentRow()
                        FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
                        calMaster()
                        If drv("StockIsSerialNumber").ToString = "Y" Then DoSerialNumber(False)
                    End If
            End If
        End If
    End Sub
    Private Sub btnSmartCardReader_Click(sender As Object, e As EventArgs)

    End Sub
    Private Sub btnGetPoint_Click_1(sender As Object, e As EventArgs)

    End Sub
End Class
