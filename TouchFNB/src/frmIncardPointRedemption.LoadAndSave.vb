Imports System.IO
Imports DevExpress.XtraEditors.Controls
Imports Newtonsoft.Json.Linq

Partial Public Class frmIncardPointRedemption
    Inherits System.Windows.Forms.Form

    ''' <summary>Opens a new redemption for the member on the bill, with the member's points.</summary>
    Private Sub frmIncardPointRedemption_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.AcSmTableAdapter.Fill(Me.LookUpDataSet.AcSm)
        cboRecord.SelectedIndex = 0
        bnHistory.BindingSource = bsHistory
        ' Row_Deleted runs after every detail row deletion, to drop that line's serials and
        ' renumber the lines that remain.
        AddHandler Me.FNBDataSet.AcMemberPointRedemptionD.RowDeleted, AddressOf Row_Deleted

        ' All three tables are cleared, so each opening starts a fresh document with no lines left
        ' from before.
        FNBDataSet.AcMemberPointRedemptionM.Clear()
        FNBDataSet.AcMemberPointRedemptionD.Clear()
        FNBDataSet.AcMemberPointRedemptionDSerial.Clear()
        ' sGUID becomes the master ID, and every detail line added later is stamped with it.
        sGUID = Guid.NewGuid.ToString()
        Dim dr As DataRow = Me.FNBDataSet.AcMemberPointRedemptionM.NewRow
        dr("AcMemberPointRedemptionMID") = sGUID
        ' The document number comes from GetLastDocNo for this terminal with the PNT prefix.
        dr("AcMemberPointRedemptionMDocNo") = GetLastDocNo(DefaultSetting.sTerminal, "PNT")
        dr("DocumentDate") = Today
        ' The customer is the card that frmIncardCustomer put on NewSmartInCard.
        dr("AcCustomerID") = frmMain.NewSmartInCard.CardNo
        dr("AcLocationID") = DefaultSetting.sUpCounter
        dr("AcSalesmanID") = DefaultSetting.sSalesPerson
        dr("Remark") = ""
        dr("Stamp") = 0
        Me.FNBDataSet.AcMemberPointRedemptionM.Rows.Add(dr)

        txtIncardNo.Text = frmMain.NewSmartInCard.CardNo
        lblName.Text = frmIncardCustomer.lblName.Text
        ' The balance comes from InCard. An empty reply leaves the points label empty, and then
        ' adding lines and saving are blocked.
        Dim sBalance As String = New SmartIncardManager().CheckBalance(txtIncardNo.Text, "", "2", 0)
        If sBalance <> "" Then
            Dim reply As JObject = JObject.Parse(sBalance)
            ' The balance is shown only when the status is BALANCE or COMPLETE.
            If reply("Status").ToString = "BALANCE" Or reply("Status").ToString = "COMPLETE" Then lblAvailablePoint.Text = reply("balance").ToString
        End If
        ' The stock list is loaded after the balance because it is filtered by the available
        ' points.
        GetRedeemStockList()
    End Sub

    Private Sub frmIncardPointRedemption_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose.PerformClick()
            Case Keys.F10
                ' F10 refreshes the history list.
                btnGenerate.PerformClick()
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Nothing is saved here; leftover lines are cleared the next time the form loads.
        Me.Dispose()
    End Sub

    ''' <summary>This terminal's redemptions, from today or the period that cboRecord picks.</summary>
    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        ' Index 0 means today, 1 the last 7 days, 2 the last 30 days, and any other index 10000
        ' days back.
        Dim ShowDate As Date = Today.AddDays(If(cboRecord.SelectedIndex = 0, 0, If(cboRecord.SelectedIndex = 1, -7, If(cboRecord.SelectedIndex = 2, -30, -10000))))
        ' History is filtered by the upload counter's location. TotalPoint shows PointTotalRedeem
        ' with its sign flipped.
        Dim cmd As New SmartPOSCommand("Select a.AcMemberPointRedemptionMDocNo As DocumentNo, a.DocumentDate, a.AcCustomerID As MemberCode, a.AcSalesmanID As Salesperson, a.Remark, a.PointBalanceAfterRedeem As BalancePoint, -(a.PointTotalRedeem) As TotalPoint, a.CreateBy, a.CreateDate From AcMemberPointRedemptionM a Where a.DocumentDate >= @ShowDate#d And a.AcLocationID = @AcLocationID#s")
        cmd.SetParameter("ShowDate", ShowDate)
        cmd.SetParameter("AcLocationID", DefaultSetting.sUpCounter, True)
        bsHistory.DataSource = OpenSql(cmd.GenerateScript(cmd.SQL))
        dgBrowse.DataSource = bsHistory
    End Sub

    Private Sub cboStockCode_CloseUp(sender As Object, e As CloseUpEventArgs) Handles cboStockCode.CloseUp
        Try
            ' An empty pick leaves the line as it was.
            If String.IsNullOrEmpty(e.Value.ToString) Then Exit Sub
            Dim dr As DataRow = CType(Me.AcMemberPointRedemptionDBindingSource.Current, DataRowView).Row
            ' The barcode is quoted into the filter. When no row matches, (0) throws and the catch
            ' reports a stock error.
            Dim drSelect As DataRow = dtRedeemStock.Select("Barcode = " & stQuotedStr(e.Value.ToString))(0)
            dr.BeginEdit()
            dr("AcMemberPointRedemptionMID") = sGUID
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
            ' The line number is one more than the count of committed rows.
            dr("ItemNo") = gvRedemption.DataRowCount + 1
            dr.EndEdit()
            ' The edit is committed before calMaster reads the detail values.
            gvRedemption.UpdateCurrentRow()
            calMaster()
        Catch ex As Exception
            ShowWaitDialog("Stock-Error" & vbNewLine & ex.ToString, True, "")
        End Try
    End Sub

    Private Sub gvRedemption_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvRedemption.CellValueChanged
        calMaster()
    End Sub

    ''' <summary>
    ''' Redeems the total points on InCard, with the member's PIN or, after btnRedeemOTP, an OTP,
    ''' then saves the redemption.
    ''' </summary>
    Private Sub OnSave()
        ' Validate commits the control being edited, so the checks below see its value.
        Validate()
        ' An empty points label or a grid column error ends the save without a message.
        If lblAvailablePoint.Text = String.Empty Or gvRedemption.HasColumnErrors Then Exit Sub
        ' Totals are recalculated from the current lines first. Example: 100 available and 120
        ' redeemed give a balance of -20, and the save aborts.
        calMaster()
        Dim drm As DataRow = CType(AcMemberPointRedemptionMBindingSource.Current, DataRowView).Row
        If drm("BalancePoint") < 0 Then
            ShowWaitDialog("Total Point Redeem more than Available Point. Save Process Abort.", True, "")
            Exit Sub
        End If
        If drm("TotalPoint") = 0 Then
            ShowWaitDialog("Total Point Redeem is 0. Save Process Abort.", True, "")
            Exit Sub
        End If

        ' The password is cleared, so a value from an earlier save is not reused; with neither OTP
        ' nor a card PIN it is sent empty.
        sInCardPassword = ""
        If IsOTPRedeem Then
            Dim frmVerify As New frmInCardVerifyMember("Redeem")
            frmVerify.ShowDialog()
        ElseIf frmMain.NewSmartInCard.CardPinEnable Then
            InCardPasswordForm = New frmInCardPassword
            InCardPasswordForm.ShowIncardVocherPassword(Me)
        End If
        ' The flag is reset right after the prompt, so the next save asks for the PIN again unless
        ' the OTP button is used.
        IsOTPRedeem = False

        ' The document number goes with the request, and the points are sent as a positive amount
        ' through Math.Abs.
        Dim sResult As String = New SmartIncardManager().RedeemPoint(frmMain.NewSmartInCard, drm("AcMemberPointRedemptionMDocNo").ToString, sInCardPassword, Math.Abs(CDec(drm("TotalPoint"))))
        ' An empty reply ends the save with nothing stored.
        If sResult = "" Then Exit Sub
        Dim reply As JObject = JObject.Parse(sResult)
        ' Any status other than COMPLETE is handed to frmIncardProcess to display, and nothing is
        ' saved locally.
        If reply("Status").ToString <> "COMPLETE" Then
            frmIncardProcess.Show()
            frmIncardProcess.lblfunction.Text = "Point Redemption"
            frmIncardProcess.ProcessJsonResult(sResult)
            Exit Sub
        End If

        drm("Remark") = txtRemark.Text
        AcMemberPointRedemptionMBindingSource.EndEdit()
        AcMemberPointRedemptionDBindingSource.EndEdit()
        ' The local save happens only after InCard confirms the redemption, and the master is
        ' written before its details.
        AcMemberPointRedemptionMTableAdapter.Update(FNBDataSet.AcMemberPointRedemptionM)
        AcMemberPointRedemptionDTableAdapter.Update(FNBDataSet.AcMemberPointRedemptionD)
        ' bRedeemSuccess is set only on this successful path.
        bRedeemSuccess = True
        ShowWaitDialog("Point Redeemed. Approval No: " & reply("ApprovalNo").ToString, True, "")
        Me.Dispose()
    End Sub
End Class
