' Builds and outputs the point-redemption slip report and manages the redemption detail lines and
' their serial numbers. GenReport fills a "PointRedemption" table (from the back end when the
' integration type is "GALSARO", otherwise from local views) and a "SysCompanyProfile" table, then
' shows, designs or prints PointRedemption.mrt. Detail rows in FNBDataSet.AcMemberPointRedemptionD
' are tied to rows in AcMemberPointRedemptionDSerial only by ItemNo, so choosing a stock, deleting
' a line and renumbering all keep the serial rows in step. DeletedItemNo is set by the navigator
' Remove button and consumed by Row_Deleted, and SQLConnString is cached by GetSQLConnString.
' After any line change, calMaster copies totals into the current master row and derives
' BalancePoint from lblAvailablePoint.
Imports System.Data.SqlClient
Imports System.IO
Imports SmartIMSConnectionLib
Imports SmartIMSConnectionLib.SmartIMSSocket
Imports SmartIMSConnectionLib.SmartAccConstant
Imports SmartIMSConnectionLib.SmartConnectionLib
Imports SmartIMSConnectionLib.LogType
Imports SmartIMSConnectionLib.SocketCommand
Imports SmartIMSConnectionLib.SmartAPI
Imports SmartIMSConnectionLib.SmartCommand
Imports SmartIMSConnectionLib.SmartAccErrMsgList
Imports SmartIMSConnectionLib.SmartAccDataRow
Imports SmartIMSConnectionLib.SmartAccStringCollection
Imports System.Drawing.Printing
Imports System.Data
Imports Stimulsoft.Report
Imports DevExpress.XtraRichEdit
Imports System.Xml

Partial Public Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a DataSet, registers it with PointRedemption.mrt from the Report folder under the
    ''' startup path, and renders it. PrintType 0 opens a preview, 1 opens the designer and 2 prints
    ''' without a dialog; any other value renders but outputs nothing. On case 2 the wait dialog
    ''' stays up until printing returns.
    ''' </summary>
    Private Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer)
        Dim report As StiReport = New StiReport()

        Using data = New DataSet()
            Try
                ' The socket session is opened and logged in before the branch, so both branches
                ' start from a logged-in session.
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                    Dim ErrorList As New SmartAccErrMsgList
                    ' Joins the master, detail, customer, salesman, location and stock-company
                    ' rows, plus subquery g, which sums ItemQuantity for this document into
                    ' TotalQty on every line. The sign of the redeemed totals is flipped.
                    ' SerialNumberList concatenates the item's serials, each prefixed by five
                    ' spaces; STUFF drops the first character and LTRIM the remaining leading
                    ' spaces. For example, A1 and B2 give "     A1     B2", which becomes "A1
                    ' B2".
                    Dim cmd As New SmartCommand("Select a.AcMemberPointRedemptionMID As DocumentNo,a.AcCustomerID As CardID,a.DocumentDate,a.AcSalesmanID As SalesPerson, a.DocumentRemark As Remark,-(a.PointTotalRedeem) As TotalPoint,g.TotalQty,a.PointBalanceAfterRedeem As BalancePoint, 'NA' As JobNo,a.AcLocationID As Counter,a.CreateBy,a.CreateDate,a.EditBy,a.EditDate,'NA' As Area,a.DocumentDate As TrxDate, 'P' As Type,'NOT APPLICABLE' As JobDescription,d.AcSalesmanName As SmName,e.AcLocationDesc As CounterDescription, c.AcCustomerName As customerName,c.MemberNo,c.BillingAddress1 As Address1,c.BillingAddress2 As Address2,c.BillingAddress3 As Address3, c.BillingAddress4 As Address4,c.BillingTel1 As Tel1,c.BillingTel2 As Tel2,c.BillingFax1 As Fax,c.MemberJoinDate As JoinDate, c.MemberExpireDate As ExpireDate,b.StockBarcode As Barcode,b.AcStockID As StockId,b.ItemQuantity As UomQty,b.Point, f.StockDescription1 As StockDescription,b.AcStockUOMID As Uom,f.StockPrice1 As Price,-(b.PointCalc) As ItemTotalPoint, ltrim((STUFF((SELECT CAST('     ' as NVARCHAR(MAX)) + x.StockSerialNumber FROM AcMemberPointRedemptionDSerial x WHERE x.AcMemberPointRedemptionMID = b.AcMemberPointRedemptionMID AND x.ItemNo = b.ItemNo ORDER BY x.StockSerialNumber FOR XML PATH ('')) , 1, 1, ''))) As SerialNumberList From AcMemberPointRedemptionM a Join AcMemberPointRedemptionD b On a.AcMemberPointRedemptionMID=b.AcMemberPointRedemptionMID Join AcCustomer c On a.AcCustomerID=c.AcCustomerID Join AcSalesman d On a.AcSalesmanID=d.AcSalesmanID Join AcLocation e On a.AcLocationID=e.AcLocationID Join AcStockCompany f On b.AcCompanyID=f.AcCompanyID And b.AcStockID=f.AcStockID And b.AcStockUOMID=f.AcStockUOMID Join (Select AcMemberPointRedemptionMID,Sum(ItemQuantity) As TotalQty From AcMemberPointRedemptionD Where AcMemberPointRedemptionMID=@AcMemberPointRdemptionMID#s Group By AcMemberPointRedemptionMID)g On a.AcMemberPointRedemptionMID=g.AcMemberPointRedemptionMID Where a.AcMemberPointRedemptionMID=@AcMemberPointRdemptionMID#s")
                    ' The parameter name must match the @AcMemberPointRdemptionMID placeholder
                    ' exactly as it is spelled in both places in the query.
                    cmd.SetParameter("AcMemberPointRdemptionMID", sDocNo)
                    Dim dt As DataTable = cmd.ExecuteDataTable(ErrorList)

                    ' Any query error ends the method before the report loads; leaving through
                    ' Exit Sub still disposes the DataSet through Using.
                    If ErrorList.Count > 0 Then
                        ShowWaitDialog("Query-Error" & vbCrLf & ErrorList.Text, True, "")
                        Exit Sub
                    End If

                    ' Report data is registered by table name, so these names are what the
                    ' layout's data sources bind to.
                    data.Tables.Add(dt)
                    data.Tables(0).TableName = "PointRedemption"

                    report.Load(Application.StartupPath & "\Report\" & "PointRedemption.mrt")

                    ' Company details come from the local database through
                    ' frmLogin.ConnectionString, and only the first profile row is read.
                    Dim daPosSysCompany As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
                    daPosSysCompany.Fill(data, "SysCompanyProfile")
                    daPosSysCompany.Dispose()

                    report.RegData(data)
                    report.Render(False)
                    ShowWaitDialog("Generating Report...Please Wait...", False, "")
                    Select Case PrintType
                        Case 0
                            CloseWaitDialog(Me)
                            report.Show()
                        Case 1
                            CloseWaitDialog(Me)
                            report.Design()
                        Case 2
                            report.Print(False)
                            CloseWaitDialog(Me)
                    End Select
                Else
                    ' Joins the master and detail report views on DocumentNo. An empty
                    ' SerialNumberList is selected so this table carries the same column name that
                    ' the GALSARO query provides.
                    Dim cmd As New SmartPOSCommand("select a.*,b.Barcode,b.StockId,b.UomQty,b.Point,b.StockDescription as StockDescription,b.Uom,b.Price,b.TotalPoint as ItemTotalPoint,'' As SerialNumberList from vwRpAcPointRedeemRpRbMaster a, vwRpAcPointRedeemRpRbDetail b where a.DocumentNo = b.Documentno and a.Documentno = @DocumentNo#s")
                    cmd.SetParameter("DocumentNo", sDocNo, True)

                    ' GenerateScript turns the parameterised SQL into text, which runs against the
                    ' connection string from GetSQLConnString. The result comes back as an XML
                    ' string and is read into a DataTable.
                    Dim xmlDt As String = SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXMLString(cmd.GenerateScript(cmd.SQL), GetSQLConnString())
                    Dim dt As New DataTable
                    Using reader As New StringReader(xmlDt)
                        dt.ReadXml(reader)
                    End Using

                    ' A copy is added so the registered table is independent of dt, which is
                    ' disposed after output.
                    data.Tables.Add(dt.Copy)
                    data.Tables(0).TableName = "PointRedemption"

                    report.Load(Application.StartupPath & "\Report\" & "PointRedemption.mrt")

                    Dim daPosSysCompany As New SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
                    daPosSysCompany.Fill(data, "SysCompanyProfile")
                    daPosSysCompany.Dispose()

                    report.RegData(data)
                    report.Render(False)
                    ShowWaitDialog("Generating Report...Please Wait...", False, "")

                    Select Case PrintType
                        Case 0
                            CloseWaitDialog(Me)
                            report.Show()
                        Case 1
                            CloseWaitDialog(Me)
                            report.Design()
                        Case 2
                            report.Print(False)
                            CloseWaitDialog(Me)
                    End Select

                    dt.Dispose()
                End If

            Catch ex As Exception
                ' Any exception in either branch is reported as error 50051, and the wait dialog
                ' is closed.
                CatchError(50051, "Error Generating Report", ex.Message)
                CloseWaitDialog(Me)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Maps keyboard shortcuts to the form's buttons.
    ''' </summary>
    Private Sub frmPointRedemption_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2 'New
                If btnNew.Visible Then btnNew_Click(sender, e)
            ' Ctrl+Enter saves when Save is enabled. Plain Enter in a TextBox or ComboBox moves
            ' focus to the next control, and that also happens after a Ctrl+Enter save. The type
            ' test compares exact type names, so derived editor types are not matched.
            Case Keys.Enter 'Save
                If btnSave.Enabled = True Then
                    If Control.ModifierKeys = Keys.Control Then
                        btnSave_Click(sender, e)
                    End If
                End If
                If Me.ActiveControl.GetType.ToString = GetType(TextBox).ToString Or Me.ActiveControl.GetType.ToString = GetType(ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If

            Case Keys.C 'Cancel, Close
                If Control.ModifierKeys = Keys.Control Then
                    btnCancel_Click(sender, e)
                End If
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.F6 'Print
                btnPrint_Click(sender, e)
            Case Keys.Escape
                btnClose_Click(sender, e)
            ' F10 always generates. Only Alt+F10 is also marked handled.
            Case Keys.F10 'Generate
                btnGenerate_Click(sender, e)
                If Control.ModifierKeys = Keys.Alt Then
                    e.Handled = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Returns the cached connection string, or loads it on first use. It uses the
    ''' LocalConnectionString of the most recently edited AcClientSocketSQL row for the company that
    ''' owns the default counter location. If no row is found or an exception is ignored, the value
    ''' stays empty, so the next call tries again.
    ''' </summary>
    Private Function GetSQLConnString() As String
        If SQLConnString = String.Empty Then
            Try
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost,
                                                 DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                Dim ErrorList As New SmartAccErrMsgList
                Dim cmd As New SmartCommand("Select Top 1 LocalConnectionString From AcClientSocketSQL Where AcCompanyID=(Select Top 1 AcCompanyID From AcLocation Where AcLocationID=@AcLocationID#s) Order By EditDate Desc")
                cmd.SetParameter("AcLocationID", DefaultSetting.sDefaultCounter)
                Dim dt As DataTable = cmd.ExecuteDataTable(ErrorList)
                If dt.Rows.Count > 0 Then
                    SQLConnString = dt.Rows(0).Item(0).ToString
                End If
            Catch ex As Exception

            End Try
        End If
        Return SQLConnString
    End Function

    ''' <summary>
    ''' Each new grid line starts with a quantity of 1.
    ''' </summary>
    Private Sub gvRedemption_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles gvRedemption.InitNewRow
        gvRedemption.SetRowCellValue(e.RowHandle, "ItemQuantity", 1)
    End Sub

    ''' <summary>
    ''' Append is blocked while lblAvailablePoint is empty. Remove records the focused line's ItemNo
    ''' so Row_Deleted can delete that line's serial rows.
    ''' </summary>
    Private Sub NavigatorButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GrdDetail.ButtonClick
        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Append Then
            If lblAvailablePoint.Text = String.Empty Then
                e.Handled = True
            End If
        End If

        If e.Button.ButtonType = DevExpress.XtraEditors.NavigatorButtonType.Remove Then
            DeletedItemNo = gvRedemption.GetFocusedRowCellValue("ItemNo").ToString
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the current master row. With no detail rows, the totals become 0 and BalancePoint
    ''' equals the available points. Otherwise it copies SumItemQuantity and SumPointCalc from the
    ''' current detail row. For example, 500 available and a SumPointCalc of 120 give a BalancePoint
    ''' of 380. A non-numeric lblAvailablePoint makes CDec throw, which is reported as error 99000.
    ''' </summary>
    Private Sub calMaster()
        Try
            ' Commits the grid's pending edit first, so the bound rows hold the latest quantity
            ' before totals are read.
            gvRedemption.UpdateCurrentRow()
            Dim rowM As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
            If Me.FNBDataSet.AcMemberPointRedemptionD.Rows.Count = 0 Then
                rowM.BeginEdit()
                rowM("TotalQty") = 0
                rowM("TotalPoint") = 0
                rowM("BalancePoint") = CDec(lblAvailablePoint.Text)
                rowM.EndEdit()
                Exit Sub
            End If
            Dim rowD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row

            ' The master is left unchanged while the current line has no stock chosen or
            ' SumPointCalc is still empty.
            If rowD("AcStockID").ToString = String.Empty Or rowD("SumPointCalc").ToString = String.Empty Then
                Exit Sub
            End If

            rowM.BeginEdit()
            rowM("TotalQty") = rowD("SumItemQuantity")
            rowM("TotalPoint") = rowD("SumPointCalc")
            rowM("BalancePoint") = CDec(lblAvailablePoint.Text) - rowD("SumPointCalc")
            rowM.EndEdit()
        Catch ex As Exception

            CatchError(99000, "Calculation-Error", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Swallows every key, so a record can only be picked from the drop-down list, which
    ''' cboRecord_Click opens.
    ''' </summary>
    Private Sub cboRecord_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboRecord.KeyPress
        e.Handled = True
    End Sub

    Private Sub Row_Deleted()
        Me.FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
        If Not DeletedItemNo = String.Empty Then
            ' The old line's serials are deleted before renumbering, so they cannot merge with
            ' serials moved into that number.
            For Each row As DataRow In Me.FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & DeletedItemNo)
                row.BeginEdit()
                row.Delete()
                row.EndEdit()
            Next
            DeletedItemNo = String.Empty
        End If
        If gvRedemption.DataRowCount > 0 Then
            For i As Integer = 0 To gvRedemption.DataRowCount - 1 Step +1
                If Not gvRedemption.GetRowCellValue(i, "ItemNo").ToString = (i + 1).ToString Then
                    For Each row As DataRow In Me.FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & gvRedemption.GetRowCellValue(i, "ItemNo").ToString)
                        row.BeginEdit()
                        row("ItemNo") = i + 1
                        row.EndEdit()
                    Next
                End If
                gvRedemption.SetRowCellValue(i, "ItemNo", i + 1)
            Next
        End If
        calMaster()
    End Sub

    Private Sub gvRedemption_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles gvRedemption.InvalidRowException
        ' Suppresses the grid's own error prompt. The column error set in ValidateRow is the only
        ' feedback, and the row stays invalid until it is corrected.
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    Private Sub gvRedemption_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles gvRedemption.ValidateRow
        ' A row is rejected while its StockBarcode is empty.
        gvRedemption.ClearColumnErrors()
        Dim sBarcode As String = gvRedemption.GetRowCellValue(e.RowHandle, "StockBarcode").ToString
        If sBarcode = String.Empty Then
            gvRedemption.SetColumnError(gvRedemption.Columns("StockBarcode"), "Barcode Required")
            e.Valid = False
        End If
    End Sub

    ''' <summary>
    ''' These buttons step through the records bound to bsHistory.
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        bsHistory.MoveFirst()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        bsHistory.MovePrevious()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        bsHistory.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        bsHistory.MoveLast()
    End Sub

    Private Sub cboRecord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRecord.Click
        cboRecord.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Opens the serial-number editor for the current line. It passes a view of the serial table
    ''' filtered to this document and ItemNo, plus the full table for the editor to change. On OK,
    ''' the line quantity becomes the editor's ItemQuantity, or 1 when that is 0. The row is then
    ''' committed and the master totals recalculated.
    ''' </summary>
    Private Sub DoSerialNumber(Optional ByVal IsReadOnly As Boolean = False)
        Dim row As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
        Dim rowD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row

        Dim DocumentNo As String = row("AcMemberPointRedemptionMDocNo").ToString
        Dim ItemNo As Integer = CType(rowD("ItemNo"), Integer)
        Dim ItemCode As String = rowD("AcStockID").ToString
        Dim ItemUOM As String = rowD("AcStockUOMID").ToString
        Dim ItemDescription As String = rowD("ItemDescription").ToString

        ' Here GenerateScript produces a DataView RowFilter expression rather than a full query.
        Dim cmd As New SmartPOSCommand("DocumentNo=@DocumentNo#s And ItemNo=@ItemNo#n")
        cmd.SetParameter("DocumentNo", DocumentNo, True)
        cmd.SetParameter("ItemNo", ItemNo)
        Using dv As New DataView(Me.FNBDataSet.AcMemberPointRedemptionDSerial)
            dv.RowFilter = cmd.GenerateScript(cmd.SQL)
            Using f As New frmSerialNumberInput(DocumentNo, ItemNo, ItemCode, ItemUOM, ItemDescription, _
                                                dv, Me.FNBDataSet.AcMemberPointRedemptionDSerial, IsReadOnly)
                If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim valueQty As Integer = 1
                    If Not f.ItemQuantity = 0 Then
                        valueQty = f.ItemQuantity
                    End If
                    gvRedemption.SetFocusedRowCellValue("ItemQuantity", valueQty)
                    gvRedemption.UpdateCurrentRow()
                    calMaster()
                End If
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns False at the first serial-numbered line whose ItemQuantity differs from its count of
    ''' serial rows, and shows a message naming the stock. For example, a quantity of 3 with 2
    ''' serials fails. Serial rows are counted by ItemNo alone.
    ''' </summary>
    Private Function DoSerialNumberValidation() As Boolean
        Using dv As New DataView(Me.FNBDataSet.AcMemberPointRedemptionD)
            dv.RowFilter = "StockIsSerialNumber='Y'"
            For Each drv As DataRowView In dv
                If CDec(drv("ItemQuantity")) <> Me.FNBDataSet.AcMemberPointRedemptionDSerial.Select("ItemNo=" & drv("ItemNo")).Length Then
                    ShowWaitDialog("Serial number quantity for " & drv("AcStockID").ToString & " does not match with item quantity.", True, "")
                    Return False
                End If
            Next
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Lets the user pick a redemption stock from dtRedeemStock and writes it into the current
    ''' detail line. When dtRedeemStock is empty, only a message is shown.
    ''' </summary>
    Private Sub btnStockCode_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStockCode.ButtonClick
        If dtRedeemStock.Rows.Count > 0 Then
            Using f As New frmKioskDetail
                f.lblkiosk.Text = "Select Redemption Stock"
                f.grdKiosk.DataSource = dtRedeemStock
                f.btnSave.Visible = True
                f.gvKiosk.Columns("StockIsSerialNumber").Visible = False
                ' The unit, conversion, price and cost columns are hidden unless the integration
                ' type is GALSARO. They are written to the line below only when it is not.
                If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                    f.gvKiosk.Columns("baseuom").Visible = False
                    f.gvKiosk.Columns("operator").Visible = False
                    f.gvKiosk.Columns("conversion_rate").Visible = False
                    f.gvKiosk.Columns("uomPrice").Visible = False
                    f.gvKiosk.Columns("Cost").Visible = False
                End If
                f.ShowDialog()
                If f.DialogResult = DialogResult.OK Then
                    Dim rowM As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
                    Dim rowD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
                    rowD.BeginEdit()
                    ' Every pick writes sGUID as the master ID and a fresh line ID, including
                    ' re-picks on an existing line.
                    rowD("AcMemberPointRedemptionMID") = sGUID
                    rowD("AcMemberPointRedemptionDID") = Guid.NewGuid.ToString
                    rowD("ItemDescription") = f.gvKiosk.GetFocusedRowCellValue("Description").ToString
                    rowD("StockBarcode") = f.gvKiosk.GetFocusedRowCellValue("Barcode").ToString
                    rowD("Point") = f.gvKiosk.GetFocusedRowCellValue("Point").ToString
                    rowD("AcStockID") = f.gvKiosk.GetFocusedRowCellValue("Code").ToString
                    rowD("AcStockUOMID") = f.gvKiosk.GetFocusedRowCellValue("Uom").ToString
                    rowD("StockIsSerialNumber") = f.gvKiosk.GetFocusedRowCellValue("StockIsSerialNumber").ToString
                    rowD("CreateBy") = frmLogin.sCashier
                    rowD("CreateDate") = Now
                    rowD("EditBy") = frmLogin.sCashier
                    rowD("EditDate") = Now
                    rowD("Stamp") = 0
                    If DefaultSetting.sBackEndIntegrationType <> "GALSARO" Then
                        rowD("BaseUOM") = f.gvKiosk.GetFocusedRowCellValue("baseuom").ToString
                        rowD("Operator") = f.gvKiosk.GetFocusedRowCellValue("operator").ToString
                        rowD("Conversion_Rate") = f.gvKiosk.GetFocusedRowCellValue("conversion_rate").ToString
                        rowD("Price") = f.gvKiosk.GetFocusedRowCellValue("uomPrice").ToString
                        rowD("Cost") = f.gvKiosk.GetFocusedRowCellValue("Cost").ToString
                    End If

                    'Remove Serial Number
                    If gvRedemption.IsNewItemRow(gvRedemption.FocusedRowHandle) Then
                        ' A new line takes the next ItemNo after the current data rows, for
                        ' example 4 when 3 lines exist.
                        rowD("ItemNo") = gvRedemption.DataRowCount + 1
                    Else
                        ' On an existing line, its serials are deleted only when the new stock or
                        ' UOM differs from the stock and UOM stored on its first serial row.
                        Dim ItemNo As String = "ItemNo=" & rowD("ItemNo")

                        Dim rowCount() As DataRow = Me.FNBDataSet.AcMemberPointRedemptionDSerial.Select(ItemNo)
                        If rowCount.Length > 0 Then
                            Dim OldItemCode As String = rowCount(0).Item("AcStockID").ToString
                            Dim OldItemUOM As String = rowCount(0).Item("AcStockUOMID").ToString
                            If rowD("AcStockID").ToString <> OldItemCode Or rowD("AcStockUOMID").ToString <> OldItemUOM Then
                                For Each row As DataRow In rowCount
                                    row.BeginEdit()
                                    row.Delete()
                                    row.EndEdit()
                                Next
                            End If
                        End If

                    End If

                    rowD.EndEdit()
                    gvRedemption.UpdateCurrentRow()
                    ' Marks all detail rows unchanged. The master is then recalculated, and
                    ' serial-numbered stock opens the serial editor straight away.
                    Me.FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
                    calMaster()
                    If rowD("StockIsSerialNumber").ToString = "Y" Then
                        DoSerialNumber()
                    End If
                End If
            End Using
        Else
            ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
        End If
    End Sub

    ''' <summary>
    ''' Clicking the quantity cell of a serial-numbered line opens the serial editor, but only while
    ''' the grid has no column errors.
    ''' </summary>
    Private Sub gvRedemption_RowCellClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles gvRedemption.RowCellClick
        If Not gvRedemption.HasColumnErrors Then
            If gvRedemption.FocusedColumn.FieldName = "ItemQuantity" And gvRedemption.GetFocusedRowCellValue("StockIsSerialNumber") = "Y" Then
                DoSerialNumber()
            End If
        End If
    End Sub

    ''' <summary>
    ''' For a serial-numbered current line, clicking the quantity box opens the serial editor.
    ''' </summary>
    Private Sub txtQty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQty.Click
        If AcMemberPointRedemptionDBindingSource.Count > 0 Then
            Dim rowD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            If rowD("StockIsSerialNumber").ToString = "Y" Then
                DoSerialNumber()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On a serial-numbered line, digit keys (character codes 48 to 57) are swallowed and open the
    ''' serial editor instead, so that quantity changes only through the serial list. Other keys
    ''' pass through.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        If AcMemberPointRedemptionDBindingSource.Count > 0 Then
            Dim rowD As DataRow = CType(AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            If rowD("StockIsSerialNumber").ToString = "Y" Then
                If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Then
                    e.Handled = True
                    DoSerialNumber()
                End If
            End If
        End If
    End Sub
End Class
