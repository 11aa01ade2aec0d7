' Saves a member point redemption to one of two back ends and lists past redemptions so they can
' be reprinted. btnSave_Click runs the checks on the bound header row and then picks the GalsaRo
' or SmartSQL save path from sBackEndIntegrationType. Both save paths read the current row of
' AcMemberPointRedemptionMBindingSource and the non-deleted rows of FNBDataSet. Each path renders
' its statements with GenerateScript into one StringBuilder wrapped in SET XACT_ABORT ON, BEGIN
' TRAN and COMMIT. After a successful save, both paths call UpdateLastDocNo and OnSaveCancel, then
' either GenReport or a confirmation message. btnGenerate_Click fills bsHistory from the same back
' end, and btnDesign_Click and btnPrint_Click pass the focused DocumentNo to GenReport.
Imports Newtonsoft.Json
Imports SmartIMSConnectionLib
Imports System.IO
Imports System.Text
Imports Newtonsoft.Json.Linq

Partial Public Class frmPointRedemption
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current redemption to the GalsaRo back office. It runs the existing-document
    ''' check, then serial validation, then one transaction for the header, detail and serial rows,
    ''' then posting and the serial balance updates.
    ''' </summary>
    Private Sub InsertRecordToGalsaRo()
        Try
            ' The socket is opened at host:port/bin and logged in with the sDown settings before
            ' any SmartCommand runs; every method here that reaches a server repeats this step
            ' first.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            ' The header row currently bound to the form; if Current is Nothing, the .Row access
            ' throws and control goes to the Catch.
            Dim drv As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
            Dim errmsglist As New SmartAccErrMsgList
            ' The existence check is keyed on the document number, because the insert below stores
            ' that same number as AcMemberPointRedemptionMID.
            Dim smc As SmartCommand = New SmartIMSConnectionLib.SmartCommand("Select 1 As rCount From AcMemberPointRedemptionM Where AcMemberPointRedemptionMID=@AcMemberPointRedemptionMID#s")
            smc.SetParameter("AcMemberPointRedemptionMID", drv("AcMemberPointRedemptionMDocNo").ToString)
            Dim dt As DataTable = smc.ExecuteDataTable(errmsglist)

            ' A query error exits here, so errmsglist is always empty when the later commands
            ' reuse it to collect their own errors.
            If errmsglist.Count > 0 Then
                ShowWaitDialog("Query-Error" + vbNewLine + "Please try again ." + vbNewLine + errmsglist.Text, True)
                Exit Sub
            ElseIf dt.Rows.Count > 0 Then
                ShowWaitDialog("The current document number already exists in server.", True)
                Exit Sub
            End If

            ' A False result stops the save before any SQL is built or sent.
            If Not DoSerialNumberValidation() Then
                Exit Sub
            End If

            ' Serial balance updates go into a separate builder so they stay outside the
            ' transaction and are sent only after posting.
            Dim strSqlSerial As New System.Text.StringBuilder
            Dim strSql As New System.Text.StringBuilder
            ' XACT_ABORT makes any runtime error roll back the whole batch, so the header, detail
            ' and serial inserts either all land or none do.
            strSql.AppendLine("SET NOCOUNT ON")
            strSql.AppendLine("SET XACT_ABORT ON")
            strSql.AppendLine("BEGIN TRAN")
            Dim smc_Master As New SmartCommand
            ' Each insert selects from AcLocation to pick up AcCompanyID, so the number of rows
            ' written follows the number of AcLocation rows that match sUpCounter.
            smc_Master.SQL = "Insert Into AcMemberPointRedemptionM (AcMemberPointRedemptionMID,AcMemberPointRedemptionMDocNo,DocumentDate,AcCustomerID, " &
                "AcLocationID,AcSalesmanID,DocumentRemark,CreateBy,CreateDate,EditBy,EditDate,Stamp, " &
                "RefDocumentNo,ExtraRemark1,ExtraRemark2,ExtraRemark3,ExtraRemark4,DocumentNote,AcCompanyID, " &
                "PointBalanceBeforeRedeem,PointTotalRedeem,PointBalanceAfterRedeem) " &
                "Select @AcMemberPointRedemptionMID#s,@AcMemberPointRedemptionMDocNo#s,@DocumentDate#d, " &
                "@AcCustomerID#s,@AcLocationID#s,@AcSalesmanID#s,@DocumentRemark#s,@CreateBy#s,@CreateDate#t, " &
                "@CreateBy#s,@CreateDate#t,0,'','','','','','',AcCompanyID,@PointBalanceBeforeRedeem#n, " &
                "@PointTotalRedeem#n,@PointBalanceAfterRedeem#n From AcLocation Where AcLocationID = @AcLocationID#s"

            ' The document number fills both the ID column and the DocNo column.
            smc_Master.SetParameter("AcMemberPointRedemptionMID", drv("AcMemberPointRedemptionMDocNo").ToString)
            smc_Master.SetParameter("AcMemberPointRedemptionMDocNo", drv("AcMemberPointRedemptionMDocNo").ToString)
            smc_Master.SetParameter("DocumentDate", drv("DocumentDate").ToString)
            smc_Master.SetParameter("AcCustomerID", drv("AcCustomerID").ToString)
            ' The location comes from sUpCounter, not from the row; the SmartSQL path uses the
            ' row's AcLocationID instead.
            smc_Master.SetParameter("AcLocationID", DefaultSetting.sUpCounter)
            smc_Master.SetParameter("AcSalesmanID", drv("AcSalesmanID").ToString)
            smc_Master.SetParameter("DocumentRemark", drv("Remark").ToString)
            smc_Master.SetParameter("CreateBy", frmLogin.sCashier)
            smc_Master.SetParameter("CreateDate", Now)
            ' The balance before redemption is parsed from the label text, and CDec throws on
            ' non-numeric text; btnSave_Click has already rejected an empty label.
            smc_Master.SetParameter("PointBalanceBeforeRedeem", Convert.ToDouble(CDec(lblAvailablePoint.Text)))
            ' The total is stored negated, so a TotalPoint of 300 is written as -300; the history
            ' query negates it back.
            smc_Master.SetParameter("PointTotalRedeem", Convert.ToDouble(-CDec(drv("TotalPoint"))))
            smc_Master.SetParameter("PointBalanceAfterRedeem", drv("BalancePoint").ToString)
            ' GenerateScript renders the statement with its parameter values as SQL text, and the
            ' same command object is reused with new SQL for each later statement.
            strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))

            ' Deleted rows are skipped because reading their fields would throw
            ' DeletedRowInaccessibleException.
            For Each dtD As DataRow In FNBDataSet.AcMemberPointRedemptionD.Rows
                If dtD.RowState = DataRowState.Deleted Then
                    Continue For
                End If
                ' Each detail row gets a new NEWID() key, and ItemNo is also written as
                ' ItemDisplaySeq.
                smc_Master.SQL = "Insert Into AcMemberPointRedemptionD (AcMemberPointRedemptionMID,AcMemberPointRedemptionDID,ItemNo,StockBarcode,ItemQuantity,Point, " &
                "ItemRemark1,CreateBy,CreateDate,EditBy,EditDate,Stamp,AcStockID,AcStockUOMID,ItemDisplaySeq, " &
                "AcCompanyID, ItemRemark2) " &
                "Select @AcMemberPointRedemptionMID#s,NEWID(),@ItemNo#s,@StockBarcode#s,@ItemQuantity#n,@Point#n, " &
                "@ItemRemark1#s,@CreateBy#s,@CreateDate#t,@CreateBy#s,@CreateDate#t,0,@AcStockID#s,@AcStockUOMID#s, " &
                "@ItemNo#s,AcCompanyID,'' As ItemRemark2 From AcLocation Where AcLocationID=@AcLocationID#s"

                smc_Master.SetParameter("AcMemberPointRedemptionMID", drv("AcMemberPointRedemptionMDocNo").ToString)
                smc_Master.SetParameter("ItemNo", dtD("ItemNo").ToString)
                smc_Master.SetParameter("StockBarcode", dtD("StockBarcode").ToString)
                smc_Master.SetParameter("ItemQuantity", dtD("ItemQuantity").ToString)
                smc_Master.SetParameter("Point", dtD("Point").ToString)
                smc_Master.SetParameter("ItemRemark1", dtD("ItemDescription").ToString)
                smc_Master.SetParameter("CreateBy", frmLogin.sCashier)
                smc_Master.SetParameter("CreateDate", Now)
                smc_Master.SetParameter("AcStockID", dtD("AcStockID").ToString)
                smc_Master.SetParameter("AcStockUOMID", dtD("AcStockUOMID").ToString)
                smc_Master.SetParameter("AcLocationID", DefaultSetting.sUpCounter)
                strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))
            Next
            ' Each non-deleted serial row adds one insert to the transaction and one balance
            ' update to strSqlSerial.
            For Each dsD As DataRow In FNBDataSet.AcMemberPointRedemptionDSerial.Rows
                If dsD.RowState = DataRowState.Deleted Then
                    Continue For
                End If
                smc_Master.SQL = "Insert Into AcMemberPointRedemptionDSerial(AcMemberPointRedemptionDSerialID,AcMemberPointRedemptionMID,ItemNo,ItemDisplaySeq,AcCompanyID,AcStockID, " &
                                                    "AcStockUOMID,StockSerialNumber,ItemQuantity,ItemRemark1,ItemRemark2,CreateBy,CreateDate,EditBy,EditDate, " &
                                                    "Stamp,MatchIsActive,MatchType,MatchDocumentNo,MatchItemNo) " &
                                                    "Select NEWID(),@AcMemberPointRedemptionMID#s,@ItemNo#s,@ItemDisplaySeq#s,AcCompanyID,@AcStockID#s, " &
                                                    "@AcStockUOMID#s,@StockSerialNumber#s,@ItemQuantity#s,@ItemRemark1#s,@ItemRemark2#s,@CreateBy#s,@CreateDate#t,@EditBy#s, " &
                                                    "@EditDate#t,@Stamp#s,'N' As MatchIsActive,'' As MatchType,'' As MatchDocumentNo,'0' As MatchItemNo " &
                                                    "From AcLocation Where AcLocationID=@AcLocationID#s"
                smc_Master.SetParameter("AcMemberPointRedemptionMID", drv("AcMemberPointRedemptionMDocNo").ToString)
                smc_Master.SetParameter("ItemNo", dsD("ItemNo").ToString)
                smc_Master.SetParameter("ItemDisplaySeq", dsD("ItemDisplaySeq").ToString)
                smc_Master.SetParameter("AcStockID", dsD("AcStockID").ToString)
                smc_Master.SetParameter("AcStockUOMID", dsD("AcStockUOMID").ToString)
                smc_Master.SetParameter("StockSerialNumber", dsD("StockSerialNumber").ToString)
                smc_Master.SetParameter("ItemQuantity", dsD("ItemQuantity").ToString)
                smc_Master.SetParameter("ItemRemark1", dsD("ItemRemark1").ToString)
                smc_Master.SetParameter("ItemRemark2", dsD("ItemRemark2").ToString)
                ' The audit fields are copied from the serial row itself, while detail rows use
                ' the cashier and Now.
                smc_Master.SetParameter("CreateBy", dsD("CreateBy").ToString)
                smc_Master.SetParameter("CreateDate", dsD("CreateDate").ToString)
                smc_Master.SetParameter("EditBy", dsD("EditBy").ToString)
                smc_Master.SetParameter("EditDate", dsD("EditDate").ToString)
                smc_Master.SetParameter("Stamp", dsD("Stamp").ToString)
                smc_Master.SetParameter("AcLocationID", DefaultSetting.sUpCounter)
                strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))

                ' The balance is changed by exactly one per serial row, whatever that row's
                ' ItemQuantity.
                Dim smc_CheckStock As New SmartCommand("Update AcStockSerialBalanceLocation Set QuantityOut=QuantityOut+1, BalanceQuantity=BalanceQuantity-1 " &
                                                  "Where AcStockID=@AcStockID#s And AcStockUOMID=@AcStockUOMID#s And StockSerialNumber=@StockSerialNumber#s")
                smc_CheckStock.SetParameter("AcStockID", dsD("AcStockID").ToString)
                smc_CheckStock.SetParameter("AcStockUOMID", dsD("AcStockUOMID").ToString)
                smc_CheckStock.SetParameter("StockSerialNumber", dsD("StockSerialNumber").ToString)
                strSqlSerial.AppendLine(smc_CheckStock.GenerateScript(smc_CheckStock.SQL))

            Next

            ' The whole batch goes to the server as one command, and any errors are collected into
            ' errmsglist.
            strSql.AppendLine("COMMIT")
            Dim smc_Exec As New SmartCommand(strSql.ToString)
            smc_Exec.ExecuteNonQueryCommand(errmsglist)

            ' The document number is captured before OnSaveCancel runs, so GenReport still
            ' receives it.
            Dim Document = drv("AcMemberPointRedemptionMDocNo").ToString
            If errmsglist.Count > 0 Then
                ShowWaitDialog("Query-Error" + vbNewLine + "Please try again ." + vbNewLine + errmsglist.Text, True)
            Else
                ' The last document number for the terminal is advanced only after the commit
                ' succeeds.
                UpdateLastDocNo(DefaultSetting.sTerminal, "PNT")
                strSql.Clear()
                ' Posting runs as its own batch after the commit. If posting fails, the inserted
                ' rows remain committed and the document number has already been advanced. The
                ' method then exits before the serial updates and before OnSaveCancel.
                smc_Master.SQL = "exec pfPostMemberPointRedemption @AcMemberPointRedemptionMID#s"
                smc_Master.SetParameter("AcMemberPointRedemptionMID", drv("AcMemberPointRedemptionMDocNo").ToString)
                strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))
                Dim smc_Exec1 As New SmartCommand(strSql.ToString)
                smc_Exec1.ExecuteNonQueryCommand(errmsglist)
                If errmsglist.Count > 0 Then
                    ShowWaitDialog("Query-Error" + vbNewLine + errmsglist.Text, True)
                    Exit Sub
                End If
                ' The serial balance updates run only after the header insert succeeded and
                ' posting succeeded, and go through a SmartPOSCommand. The string is empty when no
                ' serial rows are present.
                If strSqlSerial.ToString <> String.Empty Then
                    Dim smc_ExecSerial As New SmartPOSCommand(strSqlSerial.ToString)
                    smc_ExecSerial.ExecuteNonQueryCommand()
                End If

                ' A value of exactly "Y" for the print setting prints the saved document with mode
                ' 2; any other value only shows a message.
                OnSaveCancel()
                If DefaultSetting.sIsPrintPointRedemption = "Y" Then
                    GenReport(Document, 2)
                Else
                    ShowWaitDialog("Point Redemption Record Save", True)
                End If
            End If
        Catch ex As Exception
            ' Any exception lands here with code 99000, including a failed cast of Current or a
            ' CDec of the label text.
            CatchError(99000, "Query-Error", ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the AcPointRM header, the AcPointRD detail rows and the posting call as one
    ''' transaction, then sends it over GetSQLConnString. The result comes back as an error string.
    ''' This path has no existence check and does not handle serial numbers.
    ''' </summary>
    Private Sub InsertRecordToSmartSQL()
        Try
            Dim strSql As New System.Text.StringBuilder
            strSql.AppendLine("SET NOCOUNT ON")
            strSql.AppendLine("SET XACT_ABORT ON")
            strSql.AppendLine("BEGIN TRAN")

            Dim drv As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
            Dim smc_Master As New SmartPOSCommand
            smc_Master.SQL = "Insert into AcPointRM (DocumentNo,CardId,DocumentDate,SalesPerson,Remark,TotalPoint,TotalQty,BalancePoint,JobNo,Counter,CreateBy,CreateDate,EditBy,EditDate,Area)" & _
                      "Values(@DocumentNo#s,@CardID#s,@DocumentDate#d,@SalesPerson#s,@Remark#s,@TotalPoint#n,@TotalQty#n,@BalancePoint#n,@JobNo#s,@Counter#s,@CreateBy#s,@CreateDate#t,@EditBy#s,@EditDate#t,@Area#s)"
            smc_Master.SetParameter("DocumentNo", drv("AcMemberPointRedemptionMDocNo").ToString, True)
            smc_Master.SetParameter("CardId", drv("AcCustomerID").ToString, True)
            ' The date is passed as the row value's string form under the #d type.
            smc_Master.SetParameter("DocumentDate", drv("DocumentDate").ToString, True)
            smc_Master.SetParameter("SalesPerson", drv("AcSalesManID").ToString, True)
            smc_Master.SetParameter("Remark", drv("Remark").ToString, True)
            ' Unlike the GalsaRo header, this path stores TotalPoint as a positive value.
            smc_Master.SetParameter("TotalPoint", CDec(drv("TotalPoint")))
            smc_Master.SetParameter("TotalQty", CDec(drv("TotalQty")))
            smc_Master.SetParameter("BalancePoint", CDec(drv("BalancePoint")))
            smc_Master.SetParameter("JobNo", "NA", True)
            ' Counter is taken from the row's AcLocationID, while the SmartSQL history query
            ' filters Counter by sUpCounter, so a saved document appears in history only when the
            ' two agree.
            smc_Master.SetParameter("Counter", drv("AcLocationID").ToString, True)
            smc_Master.SetParameter("CreateBy", frmLogin.sCashier, True)
            smc_Master.SetParameter("CreateDate", Now)
            smc_Master.SetParameter("EditBy", frmLogin.sCashier, True)
            smc_Master.SetParameter("EditDate", Now)
            smc_Master.SetParameter("Area", "NA", True)
            strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))

            For Each dtD As DataRow In FNBDataSet.AcMemberPointRedemptionD.Rows
                If dtD.RowState = DataRowState.Deleted Then
                    Continue For
                End If
                ' ItemNo is typed numeric (#n) here, while the GalsaRo detail insert passes it as
                ' a string.
                smc_Master.SQL = "Insert into AcPointRD (DocumentNo,ItemNo,Barcode,StockID,UomQty,Point,Notes,CreateBy,CreateDate,EditBy,EditDate,UOM,BaseUom,JobNo,Operator,Conversion_Rate,Qty, " & _
                "Cost,Price)" & _
                 "Values(@DocumentNo#s,@ItemNo#n,@Barcode#s,@StockId#s,@UomQty#n,@Point#n,@Notes#s,@CreateBy#s,@CreateDate#t,@EditBy#s,@EditDate#t,@Uom#s,@BaseUom#s,@JobNo#s,@Operator#s,@Conversion_Rate#n,@Qty#n, " & _
                 "@Cost#n,@Price#n)"
                smc_Master.SetParameter("DocumentNo", drv("AcMemberPointRedemptionMDocNo").ToString, True)
                smc_Master.SetParameter("ItemNo", dtD("itemNo").ToString, True)
                smc_Master.SetParameter("Barcode", dtD("StockBarcode").ToString, True)
                smc_Master.SetParameter("StockID", dtD("AcStockID").ToString, True)
                ' UomQty and Qty both come from ItemQuantity. A CDec over a DBNull field, such as
                ' Cost or Price, throws and ends in the Catch before anything is sent.
                smc_Master.SetParameter("UomQty", CDec(dtD("ItemQuantity")))
                smc_Master.SetParameter("Point", CDec(dtD("Point")))
                smc_Master.SetParameter("Notes", dtD("ItemDescription").ToString, True)
                smc_Master.SetParameter("CreateBy", frmLogin.sCashier, True)
                smc_Master.SetParameter("CreateDate", Now)
                smc_Master.SetParameter("EditBy", frmLogin.sCashier, True)
                smc_Master.SetParameter("EditDate", Now)
                smc_Master.SetParameter("Uom", dtD("AcStockUOMID").ToString, True)
                smc_Master.SetParameter("BaseUom", dtD("BaseUom").ToString, True)
                smc_Master.SetParameter("JobNo", "NA", True)
                smc_Master.SetParameter("Operator", dtD("Operator").ToString, True)
                smc_Master.SetParameter("Conversion_Rate", CDec(dtD("Conversion_Rate")))
                smc_Master.SetParameter("Qty", CDec(dtD("ItemQuantity")))
                smc_Master.SetParameter("Cost", CDec(dtD("Cost")))
                smc_Master.SetParameter("Price", CDec(dtD("Price")))
                strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))
            Next

            ' Here posting is inside the same transaction as the inserts. In the GalsaRo path
            ' posting is sent as a separate command after COMMIT.
            smc_Master.SQL = "Exec pfPostPointRedemption @DocumentNO#s,@DocumentGroup#s,@CardID#s,@Counter#s"
            smc_Master.SetParameter("DocumentNo", drv("AcMemberPointRedemptionMDocNo").ToString, True)
            ' DocumentGroup is always passed as an empty string.
            smc_Master.SetParameter("DocumentGroup", "", True)
            smc_Master.SetParameter("CardId", drv("AcCustomerID").ToString, True)
            smc_Master.SetParameter("Counter", drv("AcLocationID").ToString, True)
            strSql.AppendLine(smc_Master.GenerateScript(smc_Master.SQL))

            strSql.AppendLine("COMMIT")
            ' Here the login happens only after the script is built, just before the batch is
            ' sent.
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
            Dim errmsg As String = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLClientCommand(strSql.ToString, GetSQLConnString)
            Dim Document = drv("AcMemberPointRedemptionMDocNo").ToString
            ' In VB, Nothing compares equal to String.Empty, so a Nothing return counts as success
            ' just like an empty string does.
            If Not errmsg = String.Empty Then
                ShowWaitDialog("Query-Error" + vbNewLine + errmsg, True)
            Else
                ' UpdateLastDocNo runs only after a single batch that already included posting has
                ' succeeded.
                UpdateLastDocNo(DefaultSetting.sTerminal, "PNT")
                OnSaveCancel()
                If DefaultSetting.sIsPrintPointRedemption = "Y" Then
                    GenReport(Document, 2)
                Else
                    ShowWaitDialog("Point Redemption Record Save", True)
                End If
            End If

        Catch ex As Exception
            CatchError(99000, "Query-Error", ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Every cell edit reruns calMaster, so the header totals follow the grid.
    ''' </summary>
    Private Sub gvRedemption_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvRedemption.CellValueChanged
        calMaster()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Validate pushes pending editor values into the bound source before the checks read them.
        Validate()
        ' An empty label blocks the save; cboMemberCode_CloseUp clears this label whenever a
        ' different member is picked.
        If lblAvailablePoint.Text = String.Empty Then
            ShowWaitDialog("Available Point is empty. Save Process Abort.", True)
            Exit Sub
        End If

        ' Column errors in the grid abort the save without showing a message.
        If gvRedemption.HasColumnErrors Then
            Exit Sub
        Else
            ' Totals are recomputed right before the checks, so the checks see the values the save
            ' will write.
            calMaster()
            Dim drv As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
            ' A negative balance, such as -1, aborts the save, while exactly 0 is allowed so a
            ' member can redeem every point.
            If drv("BalancePoint") < 0 Then
                ShowWaitDialog("Total Point Redeem more than Available Point. Save Process Abort.", True)
                Exit Sub
            End If

            ' Only a total of exactly zero is rejected here; a negative total passes this check.
            If drv("TotalPoint") = 0 Then
                ShowWaitDialog("Total Point Redeem is 0. Save Process Abort.", True)
                Exit Sub
            End If

            ' Only the exact value "GALSARO" selects the GalsaRo path. Any other value, including
            ' empty, goes to SmartSQL.
            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                InsertRecordToGalsaRo()
            Else
                InsertRecordToSmartSQL()
            End If
        End If

    End Sub

    ''' <summary>
    ''' When the picked member differs from the row's AcCustomerID, the name, available-point and
    ''' balance labels are cleared, so points shown for the old member cannot be saved with the new
    ''' one.
    ''' </summary>
    Private Sub cboMemberCode_CloseUp(sender As Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles cboMembercode.CloseUp
        Dim drv As DataRow
        drv = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
        If drv("AcCustomerID").ToString <> e.Value.ToString Then
            lblName.Text = ""
            lblAvailablePoint.Text = ""
            lblBalancePoint.Text = ""
        End If

        ' An empty selection leaves the labels as they are after the check above.
        If String.IsNullOrEmpty(e.Value.ToString()) Then
            Exit Sub
        End If

        ' Rows.Find searches on the Member table's primary key and returns Nothing when no row
        ' matches.
        Dim drvSearch As DataRow = LookUpDataSet.Member.Rows.Find(e.Value)
        lblName.Text = drvSearch("Name").ToString
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Try
            SmartIMSConnectionLib.SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

            If DefaultSetting.sBackEndIntegrationType = "GALSARO" Then
                Dim errmsglist As New SmartAccErrMsgList
                ' The inner join on per-document summed quantities leaves out documents that have
                ' no detail rows. The date and location filters repeat inside the subquery so that
                ' only the matching documents are summed. TotalPoint is negated back to a positive
                ' value, matching how the SmartSQL table stores it.
                Dim smc As New SmartCommand("Select a.AcMemberPointRedemptionMID As DocumentNo,a.AcCustomerID As MemberCode,a.AcSalesmanID As Salesperson,
                                        a.DocumentRemark As Remark,a.PointBalanceAfterRedeem As BalancePoint,-(a.PointTotalRedeem) As TotalPoint, b.TotalQty,a.CreateBy,a.CreateDate
                                        From AcMemberPointRedemptionM a
                                        Join (Select c.AcMemberPointRedemptionMID,Sum(c.ItemQuantity) As TotalQty From AcMemberPointRedemptionD c 
                                        Join AcMemberPointRedemptionM d On c.AcMemberPointRedemptionMID=d.AcMemberPointRedemptionMID 
                                        Where d.DocumentDate>=@ShowDate#d And d.AcLocationID=@AcLocationID#s
                                        Group By c.AcMemberPointRedemptionMID)b On a.AcMemberPointRedemptionMID=b.AcMemberPointRedemptionMID 
                                        Where a.DocumentDate>=@ShowDate#d And a.AcLocationID=@AcLocationID#s")
                Dim ShowDate As Date
                ' Index 0 shows today, 1 the last 7 days and 2 the last 30 days. Any other index,
                ' including -1 for no selection, reaches back 10000 days.
                If cboRecord.SelectedIndex = 0 Then
                    ShowDate = Today
                ElseIf cboRecord.SelectedIndex = 1 Then
                    ShowDate = Today.AddDays(-7)
                ElseIf cboRecord.SelectedIndex = 2 Then
                    ShowDate = Today.AddDays(-30)
                Else
                    ShowDate = Today.AddDays(-10000)
                End If

                smc.SetParameter("ShowDate", ShowDate)
                ' GalsaRo filters on AcLocationID and SmartSQL filters on Counter, both using
                ' sUpCounter.
                smc.SetParameter("AcLocationID", DefaultSetting.sUpCounter)
                Dim smcdt As DataTable = smc.ExecuteDataTable(errmsglist)
                ' The data source is cleared first so the grid drops the previous table before the
                ' new one is bound.
                bsHistory.DataSource = Nothing
                bsHistory.DataSource = smcdt

                dgBrowse.DataSource = bsHistory
                If errmsglist.Count > 0 Then
                    ShowWaitDialog("Query-Error" + vbNewLine + errmsglist.Text, True)
                    Exit Sub
                End If

            Else
                ' AcPointRM holds TotalQty in the header, so this query needs no join with the
                ' detail rows.
                Dim strSQL = "Select DocumentNo ,DocumentDate,CardId as MemberCode,Salesperson ,
                            Remark,BalancePoint,TotalPoint,TotalQty,CreateBy,CreateDate from AcPointRM 
                            Where DocumentDate>=@ShowDate#d and Counter=@Counter#s"

                Dim cmd As New SmartPOSCommand(strSQL)

                Dim ShowDate As Date
                If cboRecord.SelectedIndex = 0 Then
                    ShowDate = Today
                ElseIf cboRecord.SelectedIndex = 1 Then
                    ShowDate = Today.AddDays(-7)
                ElseIf cboRecord.SelectedIndex = 2 Then
                    ShowDate = Today.AddDays(-30)
                Else
                    ShowDate = Today.AddDays(-10000)
                End If

                cmd.SetParameter("ShowDate", ShowDate)
                cmd.SetParameter("Counter", DefaultSetting.sUpCounter, True)
                ' The query is sent as a rendered script, and the returned XML is loaded into a
                ' new DataTable; any exception from the call or the parsing is caught below.
                Dim strXML As String = SmartIMSConnectionLib.SmartConnectionLib.Instance.SmartDynamicSQL.CustomSQLGetXMLString(cmd.GenerateScript(cmd.SQL), GetSQLConnString)
                Dim sr As StringReader
                Dim dtLocationView = New DataTable
                sr = New StringReader(strXML)
                dtLocationView.ReadXml(sr)

                bsHistory.DataSource = Nothing
                bsHistory.DataSource = dtLocationView

                dgBrowse.DataSource = bsHistory
            End If

        Catch ex As Exception
            ' Here the full exception text is shown in the wait dialog instead of going through
            ' CatchError.
            ShowWaitDialog("Query-Error" + vbNewLine + ex.ToString, True)
        End Try

    End Sub

    ''' <summary>
    ''' Both history queries alias their key column as DocumentNo, so this handler reads the focused
    ''' row the same way for either back end; design uses mode 1.
    ''' </summary>
    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        If gvHistory.RowCount = 0 Then
            ShowWaitDialog("Please Generate the History Record to Print.", True)
            Exit Sub
        Else
            Try
                GenReport(gvHistory.GetFocusedRowCellValue("DocumentNo").ToString, 1)
            Catch ex As Exception
                CatchError(50030, "Error Generate Point Redemption Report", ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Print uses mode 0 on the focused history row, and like design it needs a generated history
    ''' list first.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If gvHistory.RowCount = 0 Then
            ShowWaitDialog("Please Generate the History Record to Print.", True)
            Exit Sub
        Else
            Try
                GenReport(gvHistory.GetFocusedRowCellValue("DocumentNo").ToString, 0)

            Catch ex As Exception
                CatchError(50030, "Error Generate Point Redemption Report", ex.Message)
            End Try
        End If
    End Sub
End Class
