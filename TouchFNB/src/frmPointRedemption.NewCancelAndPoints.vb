' Runs the point-redemption form for one member. It loads the lookups, starts a new redemption
' document, cancels it, fetches the member's point balance and redeemable stock from the back-end
' server, and fills a detail line when a stock item is picked. Control passes from New, which adds
' a master row keyed by a fresh GUID held in sGUID, to Get Point, which sets lblAvailablePoint and
' refills dtRedeemStock, to the stock lookup's CloseUp, which copies the chosen stock row into the
' current detail row under that same sGUID. lblAvailablePoint is shared state: Get Point writes it
' and then reads it back as the point ceiling for the stock query. OnNewEdit and OnSaveCancel
' switch the buttons and navigation in opposite directions, and both clear the three redemption
' tables.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports SmartIMSConnectionLib
Partial Public Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the AcSm and Member lookup tables before the combos are used, attaches the detail
    ''' delete handler, and ends with OnShow so the form opens in browse mode with Save, Cancel and
    ''' the edit panel off.
    ''' </summary>
    Private Sub frmPointRedemption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcSmTableAdapter.Fill(Me.LookUpDataSet.AcSm)
        Me.MemberTableAdapter.Fill(Me.LookUpDataSet.Member)
        cboRecord.SelectedIndex = 0
        ' The stock lookup lists the redeemable stock that Get Point fills.
        cboStockCode.DataSource = dtRedeemStock
        bnHistory.BindingSource = bsHistory

        AddHandler Me.FNBDataSet.AcMemberPointRedemptionD.RowDeleted, AddressOf Row_Deleted

        OnShow()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Point Redemption", False)
    End Sub

    ''' <summary>
    ''' OnNewEdit must run first because it clears the master, detail and serial tables; adding the
    ''' master row before it would wipe that row.
    ''' </summary>
    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        OnNewEdit()
        Try
            ' sGUID is kept at form level because cboStockCode_CloseUp writes it into each detail
            ' row's master ID, which ties every line to this master.
            sGUID = Guid.NewGuid.ToString()

            Dim dr As DataRow = Me.FNBDataSet.AcMemberPointRedemptionM.NewRow
            dr("AcMemberPointRedemptionMID") = sGUID
            ' The document number comes from GetLastDocNo for the current terminal and the "PNT"
            ' code.
            dr("AcMemberPointRedemptionMDocNo") = GetLastDocNo(DefaultSetting.sTerminal, "PNT")
            dr("DocumentDate") = Today
            ' The customer is whatever text the member combo holds when New is pressed.
            dr("AcCustomerID") = cboMembercode.Text
            dr("AcLocationID") = DefaultSetting.sUpCounter
            dr("AcSalesmanID") = DefaultSetting.sSalesPerson
            dr("Remark") = ""
            dr("Stamp") = 0

            Me.FNBDataSet.AcMemberPointRedemptionM.Rows.Add(dr)
            cboMembercode.Focus()
        Catch ex As Exception
            ' After a failure the error is reported, but the tab reset and panel enable below
            ' still run, so the form stays in edit mode.
            CatchError(50027, "Error Add New Record", ex.Message)
        End Try
        tc.SelectedTabPageIndex = 0
        plview.Enabled = True
    End Sub
    ''' <summary>
    ''' Puts the form in edit mode. It hides the tab headers and disables record navigation, so the
    ''' user stays on the entry page until Save or Cancel.
    ''' </summary>
    Private Sub OnNewEdit()
        tc.ShowTabHeader = DefaultBoolean.False
        btnNew.Visible = False
        btnPrint.Visible = False
        btnSave.Visible = True
        btnCancel.Visible = True
        btnClose.Visible = False
        btnFirst.Enabled = False
        btnPrevious.Enabled = False
        btnLast.Enabled = False
        btnNext.Enabled = False
        plview.Enabled = True
        btnKeyboard.Enabled = True

        FNBDataSet.AcMemberPointRedemptionM.Clear()
        FNBDataSet.AcMemberPointRedemptionD.Clear()
        FNBDataSet.AcMemberPointRedemptionDSerial.Clear()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        OnSaveCancel()
    End Sub

    ''' <summary>
    ''' Calls CancelEdit on both binding sources before clearing the tables, so pending grid edits
    ''' are dropped rather than committed. Get Point also calls this when the member is not found,
    ''' which abandons the new document.
    ''' </summary>
    Private Sub OnSaveCancel()
        Me.AcMemberPointRedemptionMBindingSource.CancelEdit()
        Me.AcMemberPointRedemptionDBindingSource.CancelEdit()
        Me.FNBDataSet.AcMemberPointRedemptionM.Clear()
        Me.FNBDataSet.AcMemberPointRedemptionD.Clear()
        Me.FNBDataSet.AcMemberPointRedemptionDSerial.Clear()
        btnNew.Visible = True
        btnPrint.Visible = True
        btnClose.Visible = True
        plview.Enabled = False
        btnFirst.Enabled = True
        btnPrevious.Enabled = True
        btnLast.Enabled = True
        btnNext.Enabled = True
        tc.ShowTabHeader = DefaultBoolean.True
        lblName.Text = ""
        lblAvailablePoint.Text = ""
        OnShow()
    End Sub
    ''' <summary>
    ''' Only hides and disables controls. It is used on load and at the end of a cancel, and it
    ''' never re-enables anything.
    ''' </summary>
    Private Sub OnShow()
        btnSave.Visible = False
        btnCancel.Visible = False
        btnKeyboard.Enabled = False
        plview.Enabled = False
    End Sub

    ''' <summary>
    ''' Does nothing when the member code is empty. Otherwise it connects and logs in to the server
    ''' on every click, then branches on the integration type.
    ''' </summary>
    Private Sub btnGetPoint_Click(sender As Object, e As EventArgs) Handles btnGetPoint.Click
        Try
            If cboMembercode.Text <> "" Then
                SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
                SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

                If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                    Dim smartMsgList As New SmartIMSConnectionLib.SmartAccErrMsgList
                    Dim strScript As String = "Select MemberPointBalance From AcCustomer Where AcCustomerID=@AcCustomerID#s"
                    Dim sCMD As New SmartCommand(strScript)
                    sCMD.SetParameter("AcCustomerID", cboMembercode.Text)
                    Dim dt As DataTable = sCMD.ExecuteDataTable(smartMsgList)
                    ' With no customer row, the label is set to "0" and the document is cancelled
                    ' before any stock is queried.
                    If dt.Rows.Count = 0 Then
                        ShowWaitDialog("Member Record Not Found in Server,Redeem Process Abort.", True, "")
                        lblAvailablePoint.Text = "0"
                        OnSaveCancel()
                        Exit Sub
                    Else
                        Dim dcMemberPointBalance As Decimal = CDec(dt.Rows(0).Item("MemberPointBalance"))
                        Dim strsqlVersion As String = "IF EXISTS(SELECT SystemVersion FROM AcSystem WHERE SystemVersion + ' ' + SystemBuildNumber <= '2018.1 0001' ) " _
                                                      & "BEGIN " _
                                                      & "SELECT 'Y' AS rCount FROM AcMemberSetting WHERE IsEnabledCombinePointWithOtherGalsaRo = 'Y' " _
                                                      & "UNION ALL " _
                                                      & "SELECT TOP 1 'Y' AS rCount FROM AcPOSPurchaseHistorySource WHERE IsActive = 'Y' " _
                                                      & "END"

                        Dim sqlCMD As New SmartCommand(strsqlVersion)
                        Dim dtSystemVersion As DataTable = sqlCMD.ExecuteDataTable(smartMsgList)
                        ' More than one row is taken to mean both SELECTs answered. Only then is
                        ' the first row of pfGetMemberCombinePoint added to the balance, so 100
                        ' plus 25 shows "125.00".
                        If dtSystemVersion.Rows.Count > 1 Then
                            Dim sCMD2 As New SmartCommand("Exec pfGetMemberCombinePoint '('@AcCustomerID#s')'")
                            sCMD2.SetParameter("AcCustomerID", cboMembercode.Text)
                            Dim dtCombinePoint As DataTable = sCMD2.ExecuteDataTable(smartMsgList)
                            If dtCombinePoint.Rows.Count > 0 Then
                                dcMemberPointBalance += CDec(dtCombinePoint.Rows(0).Item("MemberPointBalance"))
                            End If
                        End If
                        lblAvailablePoint.Text = dcMemberPointBalance.ToString("N2")
                    End If
                    ' dtRedeemStock is emptied before the merge so stock from a previous member or
                    ' a higher balance does not stay in the lookup.
                    LookUpDataSet.RedeemStock.Clear()
                    strScript = "Select a.StockBarcode As Barcode,c.StockDescription1 as Description,a.AcStockID as Code,a.AcStockUOMID as Uom,a.Point,c.StockIsSerialNumber From AcMemberRedemptionStock a " _
                                    & "Join AcLocation b On a.AcCompanyID=b.AcCompanyID " _
                                    & "Join AcStockCompany c On a.AcCompanyID=c.AcCompanyID And a.AcStockID=c.AcStockID And a.AcStockUOMID=c.AcStockUOMID " _
                                    & "Where a.Point<=@Point#n And a.Active='Y' And a.EffectiveFrom<=@Today#t And a.InvalidWhen>@Today#t And b.AcLocationID=@AcLocationID#s"
                    sCMD = New SmartCommand(strScript)
                    ' The filter takes its value back from the label, so the label must hold a
                    ' number. On the GALSARO path it holds the N2 text, so 1234.5 is read back
                    ' from "1,234.50".
                    sCMD.SetParameter("Point", CDec(lblAvailablePoint.Text))
                    sCMD.SetParameter("Today", Now)
                    sCMD.SetParameter("AcLocationID", DefaultSetting.sUpCounter)
                    dtRedeemStock.Rows.Clear()
                    dtRedeemStock.Merge(sCMD.ExecuteDataTable(smartMsgList))
                    dt.Reset()
                    ' A blank grid row is added only when stock was found and no detail line
                    ' exists yet, so the first pick has a current row to fill and existing lines
                    ' are kept.
                    If dtRedeemStock.Rows.Count = 0 Then
                        ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
                    Else
                        If FNBDataSet.AcMemberPointRedemptionD.Count = 0 Then
                            gvRedemption.AddNewRow()
                        End If
                    End If
                Else
                    ' PointBal1 is aliased to MemberPointBalance so both paths read the same
                    ' column name. The generated script runs through CustomSQLGetXMLString, and
                    ' its XML result is read into a DataTable.
                    Dim SQLCMD As SmartPOSCommand = New SmartPOSCommand("Select PointBal1 as MemberPointBalance from Accard Where code = @Code#s")
                    SQLCMD.SetParameter("Code", cboMembercode.Text, True)
                    Dim strResult As String = SmartIMSConnectionLib.SmartConnectionLib.Instance().SmartDynamicSQL.CustomSQLGetXMLString(SQLCMD.GenerateScript(SQLCMD.SQL), GetSQLConnString())
                    Using ds As New DataTable
                        Using sr As New IO.StringReader(strResult)
                            ds.ReadXml(sr)
                            Application.DoEvents()
                            If ds.Rows.Count = 0 Then
                                ShowWaitDialog("Member Record Not Found in Server,Redeem Process Abort.", True, "")
                                lblAvailablePoint.Text = "0"
                                OnSaveCancel()
                                Exit Sub
                            End If
                            ' This path shows the balance as returned, without the N2 formatting
                            ' the GALSARO path applies.
                            lblAvailablePoint.Text = ds.Rows(0)("MemberPointBalance").ToString
                        End Using
                    End Using

                    LookUpDataSet.RedeemStock.Clear()
                    ' Only stock with a non-zero RedeemPoints at or below the balance is listed,
                    ' so with a balance of 50 an item worth 50 appears and one worth 60 does not.
                    ' The constant 'N' gives this path the same StockIsSerialNumber column as the
                    ' GALSARO query.
                    Dim sqlCmd2 As New SmartPOSCommand("Select a.Barcode,a.UomDescription as Description,a.StockID as Code,a.Uom,a.RedeemPoints as Point,a.baseuom,a.operator,a.conversion_rate,a.uomPrice,b.Cost,'N' As StockIsSerialNumber " _
                                                        & "From AcStkUom a , AcStk b Where a.StockId= b.Code and a.UOm = b.UnitOfMeasure and IsNull(RedeemPoints,0) <> 0 and RedeemPoints < = @Point#n")
                    sqlCmd2.SetParameter("Point", CDec(lblAvailablePoint.Text))
                    Dim strResult2 As String = SmartIMSConnectionLib.SmartConnectionLib.Instance().SmartDynamicSQL.CustomSQLGetXMLString(sqlCmd2.GenerateScript(sqlCmd2.SQL), GetSQLConnString())
                    dtRedeemStock.Rows.Clear()
                    Using sr As New IO.StringReader(strResult2)
                        ' The XML is read straight into dtRedeemStock, whose rows were cleared
                        ' just above.
                        dtRedeemStock.ReadXml(sr)
                        If dtRedeemStock.Rows.Count = 0 Then
                            ShowWaitDialog("Redempt Stock Record Not Found in Server,Redeem Process Abort.", True, "")
                        Else
                            If FNBDataSet.AcMemberPointRedemptionD.Count = 0 Then
                                gvRedemption.AddNewRow()
                            End If
                        End If
                    End Using
                End If
            End If
        Catch ex As Exception
            ' Any failure in either path shows the full exception text and leaves the current
            ' document as it is.
            ShowWaitDialog("Query-Error" & vbNewLine & ex.ToString, True, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the grid's current detail row from the picked stock item. An empty value exits without
    ''' touching the row.
    ''' </summary>
    Private Sub cboStockCode_CloseUp(sender As Object, e As CloseUpEventArgs) Handles cboStockCode.CloseUp
        Try
            If String.IsNullOrEmpty(e.Value.ToString) Then Exit Sub

            Dim dr As DataRow = CType(Me.AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            ' The barcode is quoted through stQuotedStr so it fits DataTable.Select's filter
            ' syntax, and the first matching stock row is used.
            Dim drSelect As DataRow = dtRedeemStock.Select("Barcode = " & stQuotedStr(e.Value.ToString)).FirstOrDefault() 'find the selected value 
            dr.BeginEdit()
            dr("AcMemberPointRedemptionMID") = sGUID
            ' Each pick generates a new detail ID, so choosing again on the same row replaces that
            ' row's ID as well as its stock fields.
            dr("AcMemberPointRedemptionDID") = Guid.NewGuid.ToString()
            dr("ItemDescription") = drSelect("Description")
            dr("StockBarcode") = drSelect("Barcode")
            dr("Point") = drSelect("Point")
            dr("AcStockID") = drSelect("Code")
            dr("AcStockUOMID") = drSelect("UOM")
            dr("CreateBy") = frmLogin.sCashier
            dr("CreateDate") = Now
            dr("EditBy") = frmLogin.sCashier
            dr("EditDate") = Now
            dr("Stamp") = 0
            ' BaseUom, Operator, conversion rate, UomPrice and Cost come only from the non-GALSARO
            ' stock query, so they are copied only on that path.
            If Not DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                dr("BaseUOM") = drSelect("BaseUom")
                dr("Operator") = drSelect("Operator")
                dr("Conversion_Rate") = drSelect("conversion_Rate")
                dr("Price") = drSelect("UomPrice")
                dr("Cost") = drSelect("Cost")
            End If
            ' A new line's number is one past the grid's data row count, so with two rows counted
            ' this line gets 3.
            If dr.RowState = DataRowState.Detached OrElse IsDBNull(dr("ItemNo")) Then
                dr("ItemNo") = gvRedemption.DataRowCount + 1
            End If
            dr.EndEdit()

            gvRedemption.UpdateCurrentRow()
            ' AcceptChanges marks every detail row as unchanged once the grid has pushed its
            ' values. calMaster runs last, after the table holds the new line.
            Me.FNBDataSet.AcMemberPointRedemptionD.AcceptChanges()
            calMaster()
        Catch ex As Exception
            ShowWaitDialog("Stock-Error" & vbNewLine & ex.ToString, True, "")
        End Try
    End Sub
End Class
