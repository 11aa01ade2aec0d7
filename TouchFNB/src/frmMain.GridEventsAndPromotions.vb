' Part of the main point-of-sale form that reacts to user actions on the order grid, item buttons
' and lookup dialogs, rebuilds promotions for the open sale, configures CCTV receipt output and
' copies the sale into check tables. Grid clicks edit the current row of BSAccsD through modal
' dialogs, with Timer1 switched off while each dialog is open. Promotion handling works on
' FNBDataSet.AcCSDPromotionType: stale rows are deleted, FPOSPromotionManager recomputes them from
' the AcCSD lines, and CalAllDetail then recomputes the line totals. AddNewAcCSMCheckTable assigns
' sInDoc, and AddNewAcCSDCheckTable stamps that same number on the detail copy, so the master call
' must come first.
Imports System.Data.SqlClient
Imports System.Printing

Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Imports SmartIMSConnectionLib
Imports SmartAccLibrary
Imports DevExpress.XtraEditors

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when the queue reports any condition that stops it taking a job (error, paper
    ''' or toner problem, busy, unavailable, offline, out of memory or paper, jammed or paused), so
    ''' True means "do not print" rather than "ready". A queue that is merely busy also counts as
    ''' blocked.
    ''' </summary>
    Private Function checkPrintQueue(ByVal pQ As PrintQueue) As Boolean
        Try

            If pQ.IsInError Then
                Return True
            End If

            If pQ.HasPaperProblem Then
                Return True

            End If

            If Not pQ.HasToner Then
                Return True
            End If

            If pQ.IsBusy Then
                Return True
            End If

            If pQ.IsNotAvailable Then
                Return True
            End If
            If pQ.IsOffline Then
                Return True
            End If

            If pQ.IsOutOfMemory Then
                Return True

            End If
            If pQ.IsOutOfPaper Then
                Return True

            End If
            If pQ.IsPaperJammed Then
                Return True
            End If
            If pQ.IsPaused Then
                Return True
            End If

            ' Reached only when every status check above was false.
            Return False
        Catch ex As Exception
            ' After the error is logged the function ends without a Return, so Visual Basic hands
            ' back the default False.
            CatchError(60012, "Report Printing Error", ex.ToString())
        End Try
    End Function


    ''' <summary>
    ''' Builds the kitchen report command from the document number and print code, then hands it to
    ''' GenerateDivertReport along with the Kitchen.mrt template.
    ''' </summary>
    Public Sub DivertReport(ByVal dr As DataRow, ByVal printCode As String, ByVal printerName As String)

        ' The literal "Default" is turned into an empty printer argument. Any other name is passed
        ' through unchanged.
        If printerName = "Default" Then
            GenerateDivertReport("pfRpPosKitchen " & stQuotedStr(dr("DocumentNo").ToString) & "," &
                                 printCode, "Kitchen", "Kitchen.mrt", dr("DocumentNo").ToString, "")
        Else
            GenerateDivertReport("pfRpPosKitchen " & stQuotedStr(dr("DocumentNo").ToString) & "," &
                                 printCode, "Kitchen", "Kitchen.mrt", dr("DocumentNo").ToString, printerName)
        End If

    End Sub

    Private Sub btnBarcode_Click(sender As Object, e As EventArgs) Handles btnBarCode.Click
        ' Focus is moved to the fast barcode box before the number pad opens, so digits typed on
        ' the pad go into that box.
        txtFastBarcode.Focus()
        ShowNumPad()
    End Sub

    Private Sub btnStockLookUp_Click(sender As Object, e As EventArgs) Handles btnMainStockLookUp.Click
        ' Access right 10113 gates both stock lookup buttons.
        If Not CheckUserAccess("10113") Then Exit Sub

        Dim sBarcode As String
        ' The text already typed is passed on through CurrentSearchBarcode before the lookup
        ' dialog opens.
        CurrentSearchBarcode = txtFastBarcode.Text
        Using frm As New frmstockLookup
            frm.ShowDialog()
            sBarcode = frm.strReturnBarcode
        End Using

        ' An empty return value means the lookup was closed without a pick. A chosen barcode is
        ' added with a quantity of 1.
        If sBarcode <> String.Empty Then
            SetItem(sBarcode, 1)
            txtFastBarcode.Clear()
        End If
    End Sub

    Private Sub btnStockLookUp2_Click(sender As Object, e As EventArgs) Handles btnStockLookup.Click
        If Not CheckUserAccess("10113") Then Exit Sub

        Dim sBarcode As String
        ' Same flow as the main lookup button, but seeded from txtBarcode. Here the box is left as
        ' it is after the item is added.
        CurrentSearchBarcode = txtBarcode.Text
        Using frm As New frmstockLookup
            frm.ShowDialog()
            sBarcode = frm.strReturnBarcode
        End Using

        If sBarcode <> String.Empty Then SetItem(sBarcode, 1)
    End Sub

    Private Sub plGrid_Paint(sender As Object, e As PaintEventArgs) Handles plGrid.Paint

    End Sub

    Private Sub GridMainView_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles AdvBandedGridView1.RowCellClick
        ' Needs a current detail row, because every branch below reads or edits it.
        If BSAccsD.Count <= 0 Then Exit Sub

        Dim dr As DataRow
        dr = CType(BSAccsD.Current, DataRowView).Row

        If e.Column.Name = "colNotes" Then
            ' Loads the remark template linked to this line's stock code and UOM. Only the first
            ' returned row is used, for its template ID, description and stock descriptions.
            Dim sqlcmd As New SmartPOSCommand("Select t.*,stk.Description,stk.Description1 From AcStockRemarkTemplateM t Join AcStockRemarkTemplateAs a On " &
                                              "t.AcStockRemarkTemplateMID=a.AcStockRemarkTemplateMID Join AcStkAll stk On stk.Code=a.AcStockID And stk.Uom=a.AcStockUOMID " &
                                              "Where a.AcStockID=@AcStockID#s And a.AcStockUOMID=@AcStockUOMID#s")
            sqlcmd.SetParameter("AcStockID", dr("StockID").ToString, True)
            sqlcmd.SetParameter("AcStockUOMID", dr("UOM").ToString, True)
            Dim dt As DataTable = sqlcmd.ExecuteDataTable
            If dt.Rows.Count > 0 Then
                ' Timer1 stays off while the modal remark dialog is open and is switched back on
                ' after the Using block.
                Timer1.Enabled = False

                'Chg on 20211213 Get existing remark
                Dim Data As DataRow() = FNBDataSet.AcCSDStockRemark.Select("ItemNo='" & dr("ItemNo").ToString & "'")
                'Get existing remark
                Using frm As New frmStockRemarkTemplate(dt.Rows(0)("AcStockRemarkTemplateMID").ToString, dt.Rows(0)("AcStockRemarkTemplateMDesc").ToString, Data)
                    ShowDialogWithSplash(Me, frm)
                    ' The remark rows are selected again after the dialog closes. Then every
                    ' existing remark for this ItemNo is deleted and replaced by the dialog's
                    ' OutputTable, so a line never holds both old and new remarks. This happens
                    ' however the dialog was closed.
                    Data = FNBDataSet.AcCSDStockRemark.Select("ItemNo='" & dr("ItemNo").ToString & "'")
                    For Each row As DataRow In Data
                        row.BeginEdit()
                        row.Delete()
                        row.EndEdit()
                    Next

                    ' Each output row becomes one AcCSDStockRemark row, keyed by the line's
                    ' DocumentNo and ItemNo.
                    For Each drr As DataRow In frm.OutputTable.Rows
                        Dim drNewStockRemark As DataRow = FNBDataSet.AcCSDStockRemark.NewRow
                        drNewStockRemark("DocumentNo") = dr("DocumentNo").ToString
                        drNewStockRemark("ItemNo") = dr("ItemNo").ToString
                        drNewStockRemark("AcStockRemarkTemplateDID") = drr("AcStockRemarkTemplateDID").ToString
                        drNewStockRemark("AcStockRemarkTemplateMID") = drr("AcStockRemarkTemplateMID").ToString
                        drNewStockRemark("ParamValue") = drr("ParamValue").ToString
                        FNBDataSet.AcCSDStockRemark.Rows.Add(drNewStockRemark)
                    Next

                    dr.BeginEdit()
                    ' Notes becomes the stock description, a new line, then the dialog text.
                    ' Description1 is used only when sIsDescription1 is "Y" and Description1 is
                    ' not blank. For example, with Description1 "Nasi" and output "Less spicy",
                    ' Notes reads "Nasi" then "Less spicy".
                    If DefaultSetting.sIsDescription1 = "Y" Then
                        If dt.Rows(0)("Description1").ToString = "" Then
                            dr("Notes") = dt.Rows(0)("Description") & vbNewLine & frm.OutputString
                        Else
                            dr("Notes") = dt.Rows(0)("Description1") & vbNewLine & frm.OutputString
                        End If
                    Else
                        dr("Notes") = dt.Rows(0)("Description") & vbNewLine & frm.OutputString
                    End If
                    dr.EndEdit()
                End Using
                Timer1.Enabled = True
            End If
        End If

        If e.Column.Name = "colSmCode" Then
            ' The per-line salesperson prompt applies only when the transaction type setting is 1
            ' and the item prompt setting is "Y". Access right 10012 is checked next.
            If DefaultSetting.iSMTrxType = 1 And DefaultSetting.sSMItemPrompt = "Y" Then
                If Not CheckUserAccess("10012") Then Exit Sub
                ' The old code is kept so the change log can record what it was.
                Dim OldSM = dr("SmCode").ToString
                ''Show SalesPerson
                Timer1.Enabled = False
                Using frm As New frmSalesPersonLookup(True)
                    ShowDialogWithSplash(Me, frm)
                    If frm.ReturnSalesPersonCode <> String.Empty Then
                        dr.BeginEdit()
                        ' Only the clicked line is updated. A blank return leaves SmCode
                        ' untouched.
                        dr("SmCode") = frm.ReturnSalesPersonCode  ''change only the item selected
                        dr.EndEdit()
                    End If
                End Using
                ' The change is logged whether or not a new salesperson was picked.
                TrackTrxChange("DETAIL", "SALESPERSON", 0, 0, OldSM, "")
                Timer1.Enabled = True
            End If
        End If

        If e.Column.Name = "colUomQty" Then
            'Negative SN not allow to change quantity
            If dr("StockIsSerialNumber").ToString = "Y" Then
                Timer1.Enabled = False
                If CDec(dr("UomQty")) < 0 Then
                    ShowWaitDialog("Cannot Change Quantity for Negative Serial Number Item.", True, "")
                    DoSerialNumber(True)
                Else
                    DoSerialNumber(False)
                End If
                Timer1.Enabled = True
            End If
        End If
    End Sub

    Private Sub GridMainView_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles AdvBandedGridView1.RowCellStyle
        Dim View As GridView = CType(sender, GridView)
        If e.RowHandle >= 0 Then
            Dim value As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("RecNo"))
            If value = "" Then
            Else
            End If
        End If

        ' Grid lines are made transparent on every cell style event, so the grid draws without row
        ' or column separators.
        View.Appearance.HorzLine.BorderColor = Color.Transparent
        View.Appearance.VertLine.BorderColor = Color.Transparent
    End Sub

    Public Sub GetIcenterPromotion()
    End Sub

    Public Sub ReCalAllGetIcenterPromotion()
        ' Runs only when promotion rows exist. It moves BSAccsD one position per row from the
        ' first row, so each GetIcenterPromotion call sees a different current row, and it leaves
        ' the position on the last row.
        If Me.FNBDataSet.AcCSDPromotionType.Count > 0 Then
            BSAccsD.MoveFirst()

            Dim i As Integer
            For i = 0 To BSAccsD.Count - 1
                GetIcenterPromotion()
                BSAccsD.MoveNext()
            Next
        End If
    End Sub

    Private Sub btnMemberEnquiry_Click(sender As Object, e As EventArgs) Handles btnMemberEnquiry.Click
        If Not CheckUserAccess("10222") Then Exit Sub
        ' frmCustomerEnq2 is used through its default form instance and shown modally and
        ' maximised.
        frmCustomerEnq2.WindowState = FormWindowState.Maximized
        frmCustomerEnq2.ShowDialog()
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = DialogResult.Yes Then
            ' Saves the layout under the key formed from the form name plus ".GridMainView". The
            ' restore handler below deletes the row stored under the same key.
            SaveGridSetting(AdvBandedGridView1, Me.FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = DialogResult.Yes Then
            ' Deleting the saved row does not reload the default layout into the open view. That
            ' is why the user is asked to log out and log in again.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & ".GridMainView"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            AdvBandedGridView1.RefreshData()
        End If
    End Sub

    Private Sub CheckCCTVSetting()
        ' Reads the current system setting row. "N" switches the integration off; any other value,
        ' blank included, loads the fixed settings and then switches it on.
        Dim dr As DataRow = CType(BSSysSetting.Current, DataRowView).Row
        If dr("IsEnableCCTV").ToString = "N" Then
            SmartCCTVPrint.Instance().CCTVEnableIntegration = False
        Else
            InitCCTVSetting()
            SmartCCTVPrint.Instance().CCTVEnableIntegration = True
        End If
    End Sub
    Private Sub InitCCTVSetting()
        ' Fixed-width font and five column widths (5, 20, 6, 8 and 6 characters, 45 in total) for
        ' the CCTV receipt text.
        SmartCCTVPrint.Instance().CCTVPrinterFont = New Font("Courier New", 8)
        SmartCCTVPrint.Instance().CCTVPrintColumn1Width = 5
        SmartCCTVPrint.Instance().CCTVPrintColumn2Width = 20
        SmartCCTVPrint.Instance().CCTVPrintColumn3Width = 6
        SmartCCTVPrint.Instance().CCTVPrintColumn4Width = 8
        SmartCCTVPrint.Instance().CCTVPrintColumn5Width = 6

        ' Marker strings written to the CCTV output for transaction start and end, deleting one
        ' row, deleting all rows and modifying a row.
        SmartCCTVPrint.Instance().CCTVTransactionBeginMark = "**BOT**"
        SmartCCTVPrint.Instance().CCTVTransactionEndMark = "**EOT**"
        SmartCCTVPrint.Instance().CCTVTransactionDeleteRowMark = "**D**"
        SmartCCTVPrint.Instance().CCTVTransactionDeleteAllRowMark = "**DA**"
        SmartCCTVPrint.Instance().CCTVTransactionModifyRowMark = "**M**"
    End Sub

    Public Sub IcenterPromotion(ByVal CalcStockPromotion As Boolean, Optional ByVal CalcAllStockPromotion As Boolean = False)
        ' Nothing is done when the sale has no detail lines.
        If Me.FNBDataSet.AcCSD.Rows.Count <= 0 Then
            Exit Sub
        End If
        Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
        Dim drM As DataRow = CType(BSAccsm.Current, DataRowView).Row

        ' A full recalculation creates a new SmartPOSLib and a new promotion manager, built from
        ' the master's DocumentTime, the member flag and the card group. It then empties the
        ' promotion table completely.
        If CalcAllStockPromotion Then
            FSmartPOSLib = New SmartPOSLib()
            FPOSPromotionManager = New POSPromotionManager(Convert.ToDateTime(drM("DocumentTime")), sIsMember.Equals("Y"), sCardGroup)
            Me.FNBDataSet.AcCSDPromotionType.Clear()
        Else
            If CalcStockPromotion Then
                ' When recalculating the current line, a line whose promotion was changed by hand
                ' is left alone.
                If dr("IsManualChangedPromo").ToString = "Y" Then
                    Exit Sub
                End If
            End If
            Dim newRows() As DataRow
            ' Otherwise every promotion row except STOCK and MEMBER GROUP types is deleted. Rows
            ' that are already deleted are skipped, because touching them again would raise an
            ' error.
            newRows = Me.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID<>'STOCK' AND AcPromotionSettingID<>'MEMBER GROUP'")
            For Each Row As DataRow In newRows
                If Not Row.RowState = DataRowState.Deleted Then
                    Row.BeginEdit()
                    Row.Delete()
                    Row.EndEdit()
                End If
            Next
        End If
    End Sub

    Public Sub POSPromotion(ByVal CalcStockPromotion As Boolean, Optional ByVal CalAllStockPromotion As Boolean = False)

        ' Exits when promotion calculation is off or the sale has no lines. A refund sale only
        ' gets its line totals recalculated and never runs promotions.
        If IsCalculatePromotion = False Then Exit Sub

        If Me.FNBDataSet.AcCSD.Rows.Count = 0 Then Exit Sub

        If (bRefund) Then
            Call CalAllDetail()
            Exit Sub
        End If

        Dim dr As DataRow = CType(BSAccsD.Current, DataRowView).Row
        Dim drM As DataRow = CType(BSAccsm.Current, DataRowView).Row


        Call PromotionAvailable(CalAllStockPromotion)

        If CalAllStockPromotion Then
            ' A full recalculation builds a fresh manager dated by the business date label rather
            ' than the document time.
            FPOSPromotionManager = New POSPromotionManager(Convert.ToDateTime(lblBusinessDate.Text), sIsMember.Equals("Y"), sCardGroup)
            Dim newRows() As DataRow
            newRows = Me.FNBDataSet.AcCSDPromotionType.Select("")
            'Added 20191114
            For Each Row As DataRow In newRows
                If Not Row.RowState = DataRowState.Deleted Then
                    If Me.FNBDataSet.AcCSD.Select("ItemNo='" & Row("ItemNo").ToString & "' And IsRefund='Y'").Length > 0 Then Continue For 'v2.1.0.10                                         '20201117
                    If Row("AcPromotionSettingID").ToString <> "Z007" Then ' 20201117
                        Row.BeginEdit()
                        Row.Delete()
                        Row.EndEdit()
                    End If
                End If
            Next

            ' Stock promotions for all lines are rebuilt only after the old rows are removed.
            Call FPOSPromotionManager.POSPromoStockCalcAll(Me.FNBDataSet.AcCSD, Me.FNBDataSet.AcCSDPromotionType)
        Else

            Dim newRows() As DataRow
            ' On a partial run the existing manager is reused. Z001, Z002 and Z007 rows are kept,
            ' along with rows that belong to refunded lines, and all other rows are deleted.
            newRows = Me.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID<>'Z001' AND AcPromotionSettingID<>'Z002'")

            For Each Row As DataRow In newRows
                If Not Row.RowState = DataRowState.Deleted Then
                    If Me.FNBDataSet.AcCSD.Select("ItemNo='" & Row("ItemNo").ToString & "' And IsRefund='Y'").Length > 0 Then Continue For 'v2.1.0.10                                         '20201117
                    If Row("AcPromotionSettingID").ToString = "Z007" Then Continue For 'Added 20211004
                    Row.BeginEdit()
                    Row.Delete()
                    Row.EndEdit()
                End If
            Next
        End If
        '20190826 - Modify to allow discount item (stockid) to be delete by price promotion recalculate
        If CalcStockPromotion Then
            ' Stock promotion for the current line is recalculated after the clearing step, so the
            ' rows it adds are not deleted again.
            Call FPOSPromotionManager.POSPromoStockCalc(dr, Me.FNBDataSet.AcCSDPromotionType)
        End If

        ' For a staff purchase the promotions are cleared instead of calculated, and the later PWP
        ' and coupon passes are skipped.
        If drM("IsStaffPurchase") <> "Y" Then ''static staff purchase
            Call FPOSPromotionManager.DoCalculation(Me.FNBDataSet.AcCSD, Me.FNBDataSet.AcCSDPromotionType)
        Else
            Call FPOSPromotionManager.ClearPromotion(Me.FNBDataSet.AcCSD, Me.FNBDataSet.AcCSDPromotionType)
        End If

        ' Line totals are recalculated after the main promotion pass. They are recalculated again
        ' only when the PWP or coupon pass leaves rows of its type, Z008 or Z007Auto.
        Call CalAllDetail()

        ''PWP
        If drM("IsStaffPurchase") <> "Y" Then

            FPOSPromotionManager.POSPromoZ008PWPCalc()
            Dim newRows() As DataRow
            newRows = Me.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z008'")
            If newRows.Length > 0 Then
                CalAllDetail()
            End If

            FPOSPromotionManager.POSPromoZ007CouponCalc()
            Dim newRowsZ007 As DataRow()
            newRowsZ007 = Me.FNBDataSet.AcCSDPromotionType.Select("AcPromotionSettingID='Z007Auto'")
            If newRowsZ007.Length > 0 Then
                CalAllDetail()
            End If
        End If
    End Sub

    Private Sub btnIncardCustomer_Click(sender As Object, e As EventArgs) Handles btnIncardCustomer.Click
        If Not CheckUserAccess("10225") Then Exit Sub

        ' When the card name is not the default card and no in-card ID is set, the sale is treated
        ' as a mall member sale and this dialog is blocked.
        If Not (lblcardName.Text = DefaultSetting.sDefaultCardId) And lblInCardId.Text = "" Then
            ShowWaitDialog("This is a Mall Customer Transaction. Please Clear Mall Member No to Continue", True, "")
            Exit Sub
        End If
        ShowDialogWithSplash(Me, frmIncardCustomer)
    End Sub

    Private Sub btnInCard_Click(sender As Object, e As EventArgs) Handles btnInCard.Click
    End Sub

    Private Sub ClearButtonColor()
        ' Resets all 24 item buttons to black text on a white background.
        btnItem1.ForeColor = Color.Black
        btnItem1.Appearance.BackColor = Color.White
        btnItem2.ForeColor = Color.Black
        btnItem2.Appearance.BackColor = Color.White
        btnItem3.ForeColor = Color.Black
        btnItem3.Appearance.BackColor = Color.White
        btnItem4.ForeColor = Color.Black
        btnItem4.Appearance.BackColor = Color.White
        btnItem5.ForeColor = Color.Black
        btnItem5.Appearance.BackColor = Color.White
        btnItem6.ForeColor = Color.Black
        btnItem6.Appearance.BackColor = Color.White
        btnItem7.ForeColor = Color.Black
        btnItem7.Appearance.BackColor = Color.White
        btnItem8.ForeColor = Color.Black
        btnItem8.Appearance.BackColor = Color.White
        btnItem9.ForeColor = Color.Black
        btnItem9.Appearance.BackColor = Color.White
        btnItem10.ForeColor = Color.Black
        btnItem10.Appearance.BackColor = Color.White
        btnItem11.ForeColor = Color.Black
        btnItem11.Appearance.BackColor = Color.White
        btnItem12.ForeColor = Color.Black
        btnItem12.Appearance.BackColor = Color.White
        btnItem13.ForeColor = Color.Black
        btnItem13.Appearance.BackColor = Color.White
        btnItem14.ForeColor = Color.Black
        btnItem14.Appearance.BackColor = Color.White
        btnItem15.ForeColor = Color.Black
        btnItem15.Appearance.BackColor = Color.White
        btnItem16.ForeColor = Color.Black
        btnItem16.Appearance.BackColor = Color.White
        btnItem17.ForeColor = Color.Black
        btnItem17.Appearance.BackColor = Color.White
        btnItem18.ForeColor = Color.Black
        btnItem18.Appearance.BackColor = Color.White
        btnItem19.ForeColor = Color.Black
        btnItem19.Appearance.BackColor = Color.White
        btnItem20.ForeColor = Color.Black
        btnItem20.Appearance.BackColor = Color.White
        btnItem21.ForeColor = Color.Black
        btnItem21.Appearance.BackColor = Color.White
        btnItem22.ForeColor = Color.Black
        btnItem22.Appearance.BackColor = Color.White
        btnItem23.ForeColor = Color.Black
        btnItem23.Appearance.BackColor = Color.White
        btnItem24.ForeColor = Color.Black
        btnItem24.Appearance.BackColor = Color.White
    End Sub

    Private Sub TimerDisplayDateTIm_Tick(sender As Object, e As EventArgs) Handles TimerDisplayDateTIm.Tick
        lblDateTime.Text = DateTime.Now.ToString
    End Sub

    Private Sub btnItem1_MouseEnter(sender As Object, e As EventArgs) Handles btnItem1.MouseEnter, btnItem2.MouseEnter, btnItem3.MouseEnter, btnItem4.MouseEnter, btnItem5.MouseEnter, btnItem6.MouseEnter, btnItem7.MouseEnter, btnItem8.MouseEnter, btnItem9.MouseEnter, btnItem10.MouseEnter, btnItem11.MouseEnter, btnItem12.MouseEnter, btnItem13.MouseEnter, btnItem14.MouseEnter, btnItem15.MouseEnter, btnItem16.MouseEnter, btnItem17.MouseEnter, btnItem18.MouseEnter, btnItem19.MouseEnter, btnItem20.MouseEnter, btnItem21.MouseEnter, btnItem22.MouseEnter, btnItem23.MouseEnter, btnItem24.MouseEnter
        ' Timer1 stays off while the pointer is over any item button and is switched back on when
        ' the pointer leaves.
        Timer1.Enabled = False
    End Sub

    Private Sub btnItem1_MouseLeave(sender As Object, e As EventArgs) Handles btnItem1.MouseLeave, btnItem2.MouseLeave, btnItem3.MouseLeave, btnItem4.MouseLeave, btnItem5.MouseLeave, btnItem6.MouseLeave, btnItem7.MouseLeave, btnItem8.MouseLeave, btnItem9.MouseLeave, btnItem10.MouseLeave, btnItem11.MouseLeave, btnItem12.MouseLeave, btnItem13.MouseLeave, btnItem14.MouseLeave, btnItem15.MouseLeave, btnItem16.MouseLeave, btnItem17.MouseLeave, btnItem18.MouseLeave, btnItem19.MouseLeave, btnItem20.MouseLeave, btnItem21.MouseLeave, btnItem22.MouseLeave, btnItem23.MouseLeave, btnItem24.MouseLeave
        Timer1.Enabled = True
    End Sub

    Public Sub AddNewAcCSDCheckTable(sDocType As String, bUpdateDocNo As Boolean)
        Dim drD As DataRow
        Dim drNew As DataRow
        ' Copies the current detail line into AcCSDCheck under sInDoc. sInDoc is set by
        ' AddNewAcCSMCheckTable, so that method must run first for the copy to match its master.
        If BSAccsD.Count <= 0 Then Exit Sub
        drD = CType(BSAccsD.Current, DataRowView).Row

        drNew = FNBDataSet.AcCSDCheck.NewRow
        drNew.BeginEdit()
        drNew("DocumentNo") = sInDoc
        ' The line's ItemNo becomes RecNo, BaseUom is copied from the line's UOM, and Qty is set
        ' to 0 while UomQty is copied.
        drNew("RecNo") = drD("ItemNo")
        drNew("StockID") = drD("StockID")
        drNew("Barcode") = drD("Barcode")
        drNew("Notes") = drD("Notes")
        drNew("UOM") = drD("UOM")
        drNew("UomQty") = drD("UomQty")
        drNew("Qty") = 0
        drNew("Price") = drD("Price")
        drNew("Discount") = drD("Discount")
        drNew("BaseUom") = drD("Uom")
        drNew("ItemAmount") = drD("ItemAmount")
        drNew("ItemTotal") = drD("ItemTotal")
        drNew("CreateBy") = drD("CreateBy")
        drNew("CreateDate") = drD("CreateDate")
        drNew("PositionNo") = drD("PositionNo")
        FNBDataSet.AcCSDCheck.Rows.Add(drNew)
        '2.0.1.1 update complete status 
        Call SaveIncompleteRecord("ARCSC", False)

    End Sub

    Public Sub AddNewAcCSMCheckTable(sDocType As String, bUpdateDocNo As Boolean)
        ' Needs a current master row to copy from.
        If BSAccsm.Count <= 0 Then Exit Sub
        Dim drM As DataRow
        Dim drAcCSMCheck As DataRow

        drM = CType(BSAccsm.Current, DataRowView).Row

        drAcCSMCheck = FNBDataSet.AcCSMCheck.NewRow

        ' Checks whether a check master with the last ARCSC number is already stored in the
        ' database.
        Dim sql As String = "Select * from acCSMCheck Where DocumentNo = @DocNo"
        Dim da As New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
        da.SelectCommand.Parameters.AddWithValue("@DocNo", FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSC"))
        Dim ds As New DataTable
        da.Fill(ds)
        da.Dispose()
        drAcCSMCheck.BeginEdit()
        ' The counter for sDocType is advanced only when that number is already stored and
        ' bUpdateDocNo is True. Otherwise the last number is reused: if number N exists, N+1 is
        ' taken; if N is not yet saved, N is used again.
        If ds.Rows.Count <> 0 Then
            If bUpdateDocNo = True Then FuncLib.UpdateLastDocNo(DefaultSetting.sTerminal, sDocType)
        End If

        ' The number is read again after any update, so sInDoc holds the number this check will
        ' use.
        sInDoc = FuncLib.GetLastDocNo(DefaultSetting.sTerminal, "ARCSC")
        drAcCSMCheck("DocumentNo") = sInDoc
        drAcCSMCheck("RefDocNo") = drM("DocumentNo")
        drAcCSMCheck("DocumentDate") = drM("DocumentDate")
        drAcCSMCheck("CashierID") = drM("Cashier")
        drAcCSMCheck("SalesPerson") = drM("SalesPerson")
        drAcCSMCheck("CardID") = drM("CardID")
        drAcCSMCheck("Counter") = drM("Counter")
        drAcCSMCheck("Terminal") = drM("Terminal")
        drAcCSMCheck("CreateBy") = drM("CreateBy")
        drAcCSMCheck("CreateDate") = drM("CreateDate")

        ' New check masters start unsynced and not recovered.
        drAcCSMCheck("IsSync") = "N"
        drAcCSMCheck("IsRecovered") = "N"
        FNBDataSet.AcCSMCheck.Rows.Add(drAcCSMCheck)
    End Sub

End Class
