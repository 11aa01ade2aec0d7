' Handles two jobs on the sales screen: printing sale lines to the "scanprint" printer, and
' steering and checking modifier-group entry for the line under the cursor in BSAccsD. Print
' methods copy AcCSD rows into a one-table DataSet and feed the body.mrt report. The shared
' counter iPrintCount decides which row is printed next. Modifier methods look up the main item
' row at the current PositionNo and query AcModifierItem or AcModifier through OpenSql. They leave
' their results in form-level state (sModNextModItem, iModQty, sIsFixModGrpQty) that
' GoNextModifier and the modifier buttons read afterwards.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Customization
Imports Newtonsoft.Json
Imports System.ComponentModel.Design
Imports Stimulsoft.Report.Export

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When True, ScanPrintBody prints the row under the BSAccsD cursor instead of picking a row
    ''' from the print count; ScanPrintRetrieveSales sets it only for the length of its loop.
    ''' </summary>
    Private bScanPrintCurrentRow As Boolean = False

    Sub ScanPrintBody()
        Try
            Dim dsReport As New DataSet
            Dim dr As DataRow
            Dim drCR As DataRow

            ' Exactly one unprinted line means the newest row is printed, otherwise the row before
            ' it. For example, with 5 rows and 4 printed, row index 4 is printed; with 5 rows and
            ' 3 printed, row index 3 is printed.
            ' When a whole order is reprinted, the current line of BSAccsD is printed instead.
            If bScanPrintCurrentRow Then
                dr = CType(BSAccsD.Current, DataRowView).Row
            ElseIf BSAccsD.Count - iPrintCount = 1 Then
                dr = FnBDataSet.AcCSD.Rows(FnBDataSet.AcCSD.Count - 1)
            Else
                dr = FnBDataSet.AcCSD.Rows(FnBDataSet.AcCSD.Count - 2)
            End If
            ' Builds a one-table, one-row DataSet named "CashSales" whose column names are what
            ' body.mrt binds to; Qty takes the line's UomQty and ItemDiscount takes its Discount.
            dsReport.Tables.Add("CashSales")
            dsReport.Tables("CashSales").Columns.Add("StockID")
            dsReport.Tables("CashSales").Columns.Add("ItemNo")
            dsReport.Tables("CashSales").Columns.Add("Qty")
            dsReport.Tables("CashSales").Columns.Add("Price")
            dsReport.Tables("CashSales").Columns.Add("ItemDiscount")
            dsReport.Tables("CashSales").Columns.Add("Notes")
            dsReport.Tables("CashSales").Columns.Add("Barcode")
            dsReport.Tables("CashSales").Columns.Add("Uom")
            dsReport.Tables("CashSales").Columns.Add("ItemAmount")
            dsReport.Tables("CashSales").Columns.Add("ItemTotal")
            dsReport.Tables("CashSales").Columns.Add("PositionNo")

            drCR = dsReport.Tables("CashSales").NewRow()
            drCR("StockID") = dr("StockID")
            drCR("ItemNo") = dr("ItemNo")
            drCR("Qty") = dr("UomQty")
            drCR("Price") = dr("Price")
            drCR("ItemDiscount") = dr("Discount")
            drCR("Notes") = dr("Notes")
            drCR("Barcode") = dr("Barcode")
            drCR("Uom") = dr("Uom")
            drCR("ItemAmount") = dr("ItemAmount")
            drCR("ItemTOtal") = dr("ItemTotal")
            drCR("PositionNo") = dr("PositionNo")
            dsReport.Tables("CashSales").Rows.Add(drCR)


            ' The template is reloaded on each call, so the report always carries only the single
            ' row registered here.
            Report.Load(Application.StartupPath & "\Report\body.mrt")
            Report.PrinterSettings.PrinterName = "scanprint"
            Report.RegData(dsReport)
            Report.Render(False)
            Report.Print(False)
            ' Counted only after a successful print, so the next call compares BSAccsD.Count
            ' against the lines printed so far; a failure leaves the count unchanged.
            iPrintCount += 1
        Catch ex As Exception
            ' On any failure the error is reported under code 59901 and any open wait dialog is
            ' closed so the screen is not left blocked.
            CatchError(59901, "Error Generating Report.", ex.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub
    ''' <summary>
    ''' Reprints an order: prints the header once, then the body lines one by one from the first
    ''' row, stepping the BSAccsD cursor.
    ''' </summary>
    Sub ScanPrintRetrieveSales()
        ScanPrintHeader(2)
        ' Marks the header as already printed for the body lines that follow.
        sIsPrintHeader = "N"
        Dim x As Integer
        If BSAccsD.Count > 0 Then
            BSAccsD.MoveFirst()
            bScanPrintCurrentRow = True
            ' The loop runs Count - 1 times, so it prints every row except the last; with 4 rows,
            ' rows 0 to 2 are printed. Each call also raises iPrintCount.
            For x = 0 To BSAccsD.Count - 2
                ScanPrintBody()
                BSAccsD.MoveNext()
            Next
            ' Cleared after the loop so ordinary scan prints go back to choosing a row from
            ' iPrintCount.
            bScanPrintCurrentRow = False
        End If
    End Sub
    ''' <summary>
    ''' Builds sSQLBody as a one-row SELECT of literals taken from the current BSAccsD row.
    ''' </summary>
    Sub GetScanBodyData()

        Dim dr As DataRow
        dr = CType(BSAccsD.Current, DataRowView).Row
        ' Text values are wrapped in single quotes with any inner quote doubled. Numbers are
        ' inserted unquoted and cast to Integer or Decimal(18,4), so an empty numeric field
        ' produces invalid SQL.
        sSQLBody = "Select '" & dr("StockID").ToString.Replace("'", "''") & "' As StockID, Cast(" & dr("ItemNo").ToString & " As Integer) As ItemNo,Cast(" & dr("UomQty").ToString & " As Decimal(18,4)) As Qty,Cast(" & dr("Price").ToString & " As Decimal(18,4)) As Price,Cast(" & dr("Discount").ToString & " As Decimal(18,4)) As ItemDiscount,'" & dr("Notes").ToString.Replace("'", "''") & "' As Notes,'" & dr("Barcode").ToString.Replace("'", "''") & "' As Barcode,'" & dr("Uom").ToString.Replace("'", "''") & "' As Uom,'" & dr("IsPWP").ToString.Replace("'", "''") & "' As IsPWP,'" & dr("MixID").ToString.Replace("'", "''") & "' As MixID,'" & dr("IsFreeOne").ToString.Replace("'", "''") & "' As IsFreeOne,'" & dr("FOC").ToString.Replace("'", "''") & "' As FOC,'" & dr("Type").ToString.Replace("'", "''") & "' As Type,Cast(" & dr("PositionNo").ToString & " As Integer) As PositionNo,Cast(" & dr("PromoPrice").ToString & " As Decimal(18,4)) As PromoPrice,Cast(" & dr("ItemAmount").ToString & " As Decimal(18,4)) As ItemAmount,Cast(" & dr("ItemTotal").ToString & " As Decimal(18,4)) As ItemTotal"

    End Sub

    ''' <summary>
    ''' Prints the header with mode 2, the same call ScanPrintRetrieveSales makes; it takes no
    ''' arguments, so it can serve as a thread entry point.
    ''' </summary>
    Private Sub ScanPrintHeaderThread()

        ScanPrintHeader(2)
    End Sub

    Private Sub btnTimeAttendance_Click(sender As Object, e As EventArgs) Handles btnTimeAttendance.Click
        ' The limits apply only when frmLogin.iRockey is 0: the screen is blocked once cash sales
        ' reach 100 documents or time-attendance records reach 200.
        If frmLogin.iRockey = 0 Then
            If stTranCount("AcCSM", "DocumentNo") >= 100 Or stTranCount("AcTimeAttend", "Code") >= 200 Then
                ShowWaitDialog("EVALUATION COPY - CASH SALES TRANSACTION MORE THAN 100 Or TIME ATTENDANCE TRANSACTION MORE THAN 200", True, "")
                Exit Sub
            End If
        End If
        frmTimeAttendance.ShowDialog()
        ' Locks the user screen after the attendance dialog closes, reusing the lock button's
        ' handler.
        btnUserLock_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Sets sModNextModItem, iModQty and sIsFixModGrpQty for the modifier group of the current
    ''' line's main item.
    ''' </summary>
    Private Sub GetModifierInfo(sModGrp As String)
        If BSAccsD.Count = 0 Then Exit Sub
        Dim dTable As DataTable
        Dim sSQL As String

        Dim drv As System.Data.DataRow = CType(BSAccsD.Current, System.Data.DataRowView).Row
        Dim lPosition As Integer
        lPosition = drv("PositionNo")

        Dim drScan As DataRow()
        ' The main item is the row at the same PositionNo with a non-empty RecNo; modifier rows at
        ' that position have an empty RecNo. The code assumes such a row exists, or drScan(0)
        ' fails.
        drScan = FnbDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & lPosition.ToString)
        Dim sScanBarcode As String
        sScanBarcode = drScan(0)("Barcode").ToString

        ' If the current row is itself the main item and is alone at its position, its own barcode
        ' is used; otherwise the barcode comes from the main item row found by the same select.
        If drv("RecNo").ToString <> "" And FnbDataSet.Tables("AcCSD").Select("PositionNo =" & lPosition.ToString).Length < 2 Then
            sSQL = "Select IsNull(ModifierGroupQty,0) As Qty, NextModifierGroup From AcModifierItem Where Barcode= " & stQuotedStr(drv("Barcode").ToString) & " And ModifierGroup =" & stQuotedStr(sStkModItem)
            sSQL = "Select IsNull(ModifierGroupQty,0) As Qty, NextModifierGroup From AcModifierItem Where Barcode= " & stQuotedStr(drv("Barcode").ToString) & " And ModifierGroup =" & stQuotedStr(lblModGroup.Text)
        Else
            Dim drCheckModBarcode As DataRow()
            drCheckModBarcode = FnbDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & lPosition.ToString)
            sSQL = "Select IsNull(ModifierGroupQty,0) As Qty, NextModifierGroup From AcModifierItem Where Barcode= " & stQuotedStr(drCheckModBarcode(0)("Barcode").ToString) & " And ModifierGroup =" & stQuotedStr(sModGrp)
            sSQL = "Select IsNull(ModifierGroupQty,0) As Qty, NextModifierGroup From AcModifierItem Where Barcode= " & stQuotedStr(drCheckModBarcode(0)("Barcode").ToString) & " And ModifierGroup =" & stQuotedStr(lblModGroup.Text)
        End If


        ' The query that runs filters by the group shown in lblModGroup.
        dTable = OpenSql(sSQL)
        If dTable.Rows.Count > 0 Then
            sModNextModItem = dTable.Rows(0)("NextModifierGRoup").ToString
            ' The required modifier count scales with the main item's quantity: a group quantity
            ' of 2 on a main item of UomQty 3 gives iModQty 6.
            iModQty = CInt(dTable.Rows(0)("Qty")) * CInt(drScan(0)("UomQty"))
            sStkModItem = ""
            ' A group quantity of 0 (also what IsNull gives for a missing value) means the number
            ' of modifiers is open, flagged "N"; a positive quantity fixes it, "Y". With no
            ' matching row the group is also treated as not fixed.
            If CInt(dTable.Rows(0)("Qty")) = 0 Then
                sIsFixModGrpQty = "N"
            Else
                sIsFixModGrpQty = "Y"
            End If
        Else
            sIsFixModGrpQty = "N"
        End If
        dTable.Dispose()

    End Sub
    ''' <summary>
    ''' Returns True while the group sModGrp still needs modifiers for the current line's main item,
    ''' and also leaves the remaining count in iModQty. With no lines it exits, returning False.
    ''' </summary>
    Private Function CheckModGroupQty(sModGrp As String) As Boolean
        If BSAccsD.Count = 0 Then Exit Function
        Dim bResult As Boolean = False

        Dim drv As System.Data.DataRow = CType(BSAccsD.Current, System.Data.DataRowView).Row
        Dim lPosition As Integer
        Dim y As Integer
        lPosition = drv("PositionNo")

        Dim drScan As DataRow()
        drScan = FnbDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & lPosition.ToString)
        Dim sScanBarcode As String
        sScanBarcode = drScan(0)("Barcode").ToString
        Dim dStkUomQty As Decimal
        dStkUomQty = CDec(drScan(0)("UomQty"))

        Dim sSQL As String
        sSQL = "Select IsNull(ModifierGroupQty,0) As Qty, NextModifierGroup From AcModifierItem Where Barcode= " & stQuotedStr(sScanBarcode.ToString) & " And ModifierGroup =" & stQuotedStr(sModGrp)
        Dim dTable As DataTable
        dTable = OpenSql(sSQL)

        Dim iModGrpQty As Integer
        iModGrpQty = 0
        If dTable.Rows.Count > 0 Then
            ' Required count = group quantity × main item UomQty, for example 2 × 3 = 6.
            iModGrpQty = CInt(dTable.Rows(0)("Qty")) * CInt(drScan(0)("UomQty"))
            Dim drCheck As DataRow()
            Dim iCheckQty As Integer = 0
            drCheck = FnbDataSet.Tables("AcCSD").Select("PositionNo =" & lPosition.ToString & " And ModifierGroup=" & stQuotedStr(sModGrp))
            If drCheck.Length > 0 Then
                iCheckQty = 0
                For y = 0 To drCheck.Length - 1
                    ' Modifier rows with a barcode count by their own UomQty; rows without one
                    ' count as 1, or as -1 when the main item quantity is negative (a refund).
                    If drCheck(y)("Barcode").ToString <> "" Then
                        iCheckQty += CInt(drCheck(y)("UomQty"))
                    Else
                        If dStkUomQty > 0 Then
                            iCheckQty += 1
                        Else
                            iCheckQty -= 1
                        End If
                    End If
                Next
                ' Example: required 6 and two barcoded rows of UomQty 1 already entered give
                ' iModQty 4, so the result is True; any non-zero remainder, including a negative
                ' one, gives True.
                iModQty = iModGrpQty - iCheckQty
                If iModQty <> 0 Then
                    bResult = True
                Else
                    bResult = False
                End If
            Else
                ' If nothing is yet entered for this group, more modifiers are needed.
                bResult = True
            End If
        Else
            ' A group not linked to this barcode needs nothing.
            bResult = False
        End If
        dTable.Dispose()

        Return bResult
    End Function
    ''' <summary>
    ''' Opens the group named in sModNextModItem by paging through the group buttons until one shows
    ''' that name.
    ''' </summary>
    Private Sub GoNextModifier()
        Dim x As Integer
        ' Starts the search from page 1 so every page is checked in order.
        If CInt(btnModGroupNUmber.Text) > 1 Then
            btnModGroupNUmber.Text = "1"
            SetModifierMenu()
        End If
        ' Searches at most 4 pages; on each page without a match it advances btnModGroupNUmber and
        ' rebuilds the buttons with SetModifierMenu.
        For x = 1 To 4 Step 1
            Select Case sModNextModItem
                Case btnModGrp1.Text
                    ' All nine buttons share btnModGrp1_Click, which tells them apart by the
                    ' sender passed here.
                    btnModGrp1_Click(btnModGrp1, Nothing)
                    Exit For
                Case btnModGrp2.Text
                    btnModGrp1_Click(btnModGrp2, Nothing)
                    Exit For
                Case btnModGrp3.Text
                    btnModGrp1_Click(btnModGrp3, Nothing)
                    Exit For
                Case btnModGrp4.Text
                    btnModGrp1_Click(btnModGrp4, Nothing)
                    Exit For
                Case btnModGrp5.Text
                    btnModGrp1_Click(btnModGrp5, Nothing)
                    Exit For
                Case btnModGrp6.Text
                    btnModGrp1_Click(btnModGrp6, Nothing)
                    Exit For
                Case btnModGrp7.Text
                    btnModGrp1_Click(btnModGrp7, Nothing)
                    Exit For
                Case btnModGrp8.Text
                    btnModGrp1_Click(btnModGrp8, Nothing)
                    Exit For
                Case btnModGrp9.Text
                    btnModGrp1_Click(btnModGrp9, Nothing)
                    Exit For
                Case Else
                    btnModGroupNUmber.Text = (CInt(btnModGroupNUmber.Text) + 1).ToString
                    SetModifierMenu()
            End Select

        Next

    End Sub
    ''' <summary>
    ''' True when AcModifier has a stock modifier (IsStk 'Y') with this barcode in the group shown
    ''' in lblModGroup.
    ''' </summary>
    Private Function checkModifierStockItem(sBarcode As String, sModifier As String) As Boolean
        Dim bResult As Boolean = False
        Dim dTable As DataTable
        Dim sSQL As String
        sSQL = "Select * From AcModifier Where IsStk='Y' And ModifierGroup=" & stQuotedStr(lblModGroup.Text) & " And Barcode=" & stQuotedStr(sBarcode)
        dTable = OpenSql(sSQL)
        If dTable.Rows.Count > 0 Then
            bResult = True
        End If
        dTable.Dispose()
        Return bResult
    End Function

    ''' <summary>
    ''' Returns the stock modifier's price for the given group and barcode, or 0 when no such row
    ''' exists.
    ''' </summary>
    Private Function ReturnModifierPrice(sModGroup As String, sBarcode As String) As Decimal
        Dim dTable As DataTable
        Dim sSQL As String
        sSQL = "Select Price From AcModifier Where IsStk='Y' And ModifierGroup=" & stQuotedStr(sModGroup) & " And Barcode=" & stQuotedStr(sBarcode)
        dTable = OpenSql(sSQL)
        If dTable.Rows.Count = 0 Then
            Return 0
        Else
            Return CDec(dTable.Rows(0)("Price"))
        End If
    End Function

    ''' <summary>
    ''' Walks every BSAccsD line from the first, moving the cursor as it goes, and looks up the
    ''' first modifier group and the non-zero modifier groups of each main item (non-empty RecNo).
    ''' It returns False during a refund or when there are no lines.
    ''' </summary>
    Private Function CheckModGroupAllItem() As Boolean
        If bRefund Then Exit Function
        Dim j As Integer, x As Integer
        Dim dtStkMod As DataTable
        Dim bResult As Boolean = False
        Dim drStkMod As DataRow

        If BSAccsD.Count = 0 Then Exit Function
        BSAccsD.MoveFirst()
        For j = 0 To BSAccsD.Count - 1
            Dim drv As System.Data.DataRow = CType(BSAccsD.Current, System.Data.DataRowView).Row
            If drv("RecNo").ToString <> "" Then
                Dim dtFirstModGrp As DataTable
                dtFirstModGrp = OpenSql("Select FirstModifierGroup as NextModifierGroup From AcStkAllFirstModGrp Where Barcode=" & stQuotedStr(drv("Barcode").ToString))
                If dtFirstModGrp.Rows.Count > 0 Then
                    If dtFirstModGrp.Rows(0)("NextModifierGroup").ToString <> "" Then
                        dtStkMod = OpenSql("Select ModifierGroup  From AcModifierItem Where Barcode=" & stQuotedStr(drv("Barcode").ToString) & " And ModifierGroupQty <> 0")
                        For x = 0 To dtStkMod.Rows.Count - 1
                            drStkMod = dtStkMod.Rows(x)
                        Next
                    End If
                End If

            End If
            ' The loop stops early only when bResult is True; otherwise the cursor is left past
            ' the last row.
            If bResult Then
                Exit For
            Else
                BSAccsD.MoveNext()
            End If
        Next

        Return bResult

    End Function
    ''' <summary>
    ''' Returns True, after showing a message, when the modifiers already entered for the current
    ''' main item exceed what quantity iQty allows for any of its groups.
    ''' </summary>
    Private Function CheckModItemExceedQty(iQty As Decimal) As Boolean
        Dim drv As DataRowView = CType(BSAccsD.Current, System.Data.DataRowView)
        ' If a modifier row (empty RecNo) already sits at the next position, the check is skipped
        ' and False is returned.
        Dim drCheck As DataRow() = FnbDataSet.AcCSD.Select("RecNo = '' And PositionNo = '" & CStr(CDec(drv("PositionNo").ToString) + 1) & "'")

        If drCheck.Length = 0 Then
            Dim lPosition As Decimal
            lPosition = CDec(drv("PositionNo"))

            Dim drScan As DataRow()
            drScan = FnbDataSet.Tables("AcCSD").Select("RecNo <> '' And PositionNo =" & lPosition.ToString)
            Dim sScanBarcode As String
            sScanBarcode = drScan(0)("Barcode").ToString


            ' Only groups with a non-zero ModifierGroupQty for the main item's barcode are
            ' checked.
            Dim dTable As DataTable = OpenSql("Select ModifierGroup, ModifierGroupQty  From AcModifierItem Where Barcode=" & stQuotedStr(sScanBarcode) & " And ModifierGroupQty <> 0")
            Dim drMod As DataRow
            Dim drCheckKeyIn As DataRow()
            Dim iCount As Decimal
            Dim x As Decimal
            Dim y As Decimal
            If iQty > 0 Then
                For x = 0 To dTable.Rows.Count - 1
                    drMod = dTable.Rows(x)

                    drCheckKeyIn = FnbDataSet.Tables("AcCSD").Select("ModifierGroup =" & stQuotedStr(drMod("ModifierGroup").ToString) & " And RecNo = '' And PositionNo =" & lPosition.ToString)
                    iCount = 0
                    For y = 0 To drCheckKeyIn.Length - 1
                        ' A modifier row with UomQty 0 still counts as one entry.
                        If CDec(drCheckKeyIn(y)("UomQty")) <> 0 Then
                            iCount += CDec(drCheckKeyIn(y)("UomQty"))
                        Else
                            iCount += 1
                        End If
                    Next
                    ' Example: with iQty 2 and a group quantity of 1, three entered modifiers give
                    ' 3 > 2, so the check fails.
                    If iCount > iQty * CDec(dTable.Rows(x)("ModifierGroupQty")) Then
                        ShowWaitDialog("Modifier Items More than Key In Qty.", True, "")
                        Return True
                    End If

                Next
            Else
                ' For a negative quantity (a refund) the same test runs against its absolute
                ' value, so -2 allows the same counts as 2.
                For x = 0 To dTable.Rows.Count - 1
                    drMod = dTable.Rows(x)

                    drCheckKeyIn = FnbDataSet.Tables("AcCSD").Select("ModifierGroup =" & stQuotedStr(drMod("ModifierGroup").ToString) & " And RecNo = '' And PositionNo =" & lPosition.ToString)
                    iCount = 0
                    For y = 0 To drCheckKeyIn.Length - 1
                        If CDec(drCheckKeyIn(y)("UomQty")) <> 0 Then
                            iCount += CDec(drCheckKeyIn(y)("UomQty"))
                        Else
                            iCount += 1
                        End If
                    Next
                    If iCount > (iQty * -1) * CDec(dTable.Rows(x)("ModifierGroupQty")) Then
                        ShowWaitDialog("Modifier Items More than Key In Qty.", True, "")
                        Return True
                    End If
                Next
            End If
            Return False
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Only type 1 does anything: it returns to price code 1, clears the four customer discounts,
    ''' then recalculates every line's prices before its discounts, so the discounts apply to the
    ''' new prices.
    ''' </summary>
    Sub MemberPurchaseLimit(iType As Integer)
        If iType = 1 Then
            iPriceCode = 1
            fCustomerDiscount1 = 0 : fCustomerDiscount2 = 0 : fCustomerDiscount3 = 0 : fCustomerDiscount4 = 0
            CalAllMultiLevelPrice()
            CalAllMultiLevelDiscount()
        End If
    End Sub
End Class
