' Prepares a loaded bill for refund, void or exchange and lets the user set refund quantities line
' by line. The constructor applies the theme and the KeyDown handler maps shortcuts onto the
' form's buttons. On first display, the Shown handler can drop shipping lines and lower the header
' totals, and it blanks RecNo on modifier lines. It also loads remark, serial, promotion-type and
' stamp-payment rows for the document, may switch to void for certain payment types, and adds
' refund quantities already recorded on the remote server. The quantity buttons put their caption
' into txtQty and call SetQty, which checks the grid's current row and writes RefundQty to
' BSAcCSD's current row.
Imports System.Text
Imports DevExpress.Utils.Design
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraPrinting.Native

Partial Public Class frmRefund
    Inherits System.Windows.Forms.Form

    Private dtRemark As New DataTable
    Private dtSerial As New DataTable
    ''' <summary>
    ''' Gets only dtSerial's columns, with no rows, through Clone in the Shown handler.
    ''' </summary>
    Private dtSerialMatch As New DataTable
    ''' <summary>
    ''' Holds the shared FNBDataSet table when the refund comes from DM, and otherwise a fresh query
    ''' result for this document.
    ''' </summary>
    Private dtAcCSDPromotionType As New DataTable
    ''' <summary>
    ''' When True, Shown deletes the shipping stock lines and subtracts their totals from the
    ''' header's Amount and NetAmount.
    ''' </summary>
    Public bIsRefundExcludeShippingItem As Boolean = False
    Public isINCardStampVoid As Boolean = False
    Public bIsExchange As Boolean = False
    ''' <summary>
    ''' Set True in Shown when the bill has a PAYSYS, RAZEREWALL or INCARD payment and the form is
    ''' not in exchange mode.
    ''' </summary>
    Public bIsForceRefund As Boolean = False
    Private sbCmd_DM As New StringBuilder

    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        TablePanel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        XtraTabPage1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        XtraTabPage2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel4.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl4.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType2)
        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

        rbRefund.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        rbVoid.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub

    ''' <summary>
    ''' The theme colours are applied only when sSysTheme is not "Default"; otherwise the designer
    ''' colours stay.
    ''' </summary>
    Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    ''' <summary>
    ''' Because ModifierKeys must equal Keys.Control exactly, Ctrl+Shift+Enter or Ctrl+Alt+B does
    ''' nothing, while Esc and F5 work with any modifiers.
    ''' </summary>
    Private Sub frmRefund_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If (Control.ModifierKeys = Keys.Control) Then
                    Call btnKeyboard_Click(sender, e)
                End If
            Case Keys.Enter
                If (Control.ModifierKeys = Keys.Control) Then
                    Call btnSave_Click(sender, e)
                End If
            Case Keys.Escape
                Call btnCancel_Click(sender, e)

            Case Keys.F5
                Call btnQuantity_Click(sender, e)

        End Select
    End Sub

    Private Sub frmRefund_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim decTotalTotal As Decimal = 0
        Dim decTotalTotalWGST As Decimal = 0

        If bIsRefundExcludeShippingItem = True Then
            ' Shipping lines are matched on both StockID and UOM, taken from the two global
            ' shipping settings.
            Dim rowShipping() As DataRow = FNBDataSet.AcCSD.Select("StockID='" & sSolvaDexShippingStockID & "' And UOM='" & sSolvaDexShippingUOM & "'")
            For Each row As DataRow In rowShipping
                ' The totals are summed over every matched line. For example, shipping lines of
                ' 5.00 and 3.00 give decTotalTotal 8.00, which is later taken off the header
                ' Amount.
                decTotalTotal = decTotalTotal + row("ItemTotal")
                decTotalTotalWGST = decTotalTotalWGST + row("ItemTotalWGST")
                If row.RowState <> DataRowState.Deleted Then
                    row.BeginEdit()
                    row.Delete()
                    row.EndEdit()
                End If
            Next
        End If

        ' The header row to adjust is taken from BSAcCSM.Current, while the labels below read
        ' AcCSM.Rows(0).
        Dim drView As DataRowView = BSAcCSM.Current
        Dim dr As DataRow = drView.Row

        If bIsRefundExcludeShippingItem = True Then
            dr.BeginEdit()
            dr("Amount") = dr("Amount") - decTotalTotal
            dr("NetAmount") = dr("NetAmount") - decTotalTotalWGST
            dr.EndEdit()
        End If

        If TouchFNB.frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp Then
            rbVoid.Enabled = False
        Else
            rbVoid.Enabled = True
        End If

        Dim i As Integer

        isINCardPointRedeemRefund = False

        ' The shown amount is NetAmount plus CentBalance. For example, NetAmount 10.03 with
        ' CentBalance -0.03 displays 10.00.
        lblAmount.Text = FormatNumber(CDec(FNBDataSet.AcCSM.Rows(0)("NetAmount")) + CDec(FNBDataSet.AcCSM.Rows(0)("CentBalance")))
        mPaid = CDec(FNBDataSet.AcCSM.Rows(0)("Cash")) + CDbl(FNBDataSet.AcCSM.Rows(0)("Card")) + CDbl(FNBDataSet.AcCSM.Rows(0)("Other"))
        mChange = FNBDataSet.AcCSM.Rows(0)("Change")
        lblPaid.Text = FormatNumber(mPaid)

        Dim drNew As DataRow
        ' This loop moves BSAcCSD's position row by row, so afterwards Current is left on the last
        ' line rather than the first.
        BSAcCSD.MoveFirst()
        For i = 0 To BSAcCSD.Count - 1
            drNew = CType(BSAcCSD.Current, DataRowView).Row
            ' Modifier lines get RecNo cleared; the quantity buttons also refuse these lines.
            If drNew("ModifierGroup").ToString <> "" Then
                drNew.BeginEdit()
                drNew("RecNo") = ""
                drNew.EndEdit()
            End If
            BSAcCSD.MoveNext()
        Next i

        rbRefund.Focus()

        ChangeGridColor()
        txtReason.Text = ""
        txtQty.Text = ""

        dgDetail.Select()

        txtQty.Focus()

        'Retrieve AcCSDStockRemark, AcCSDSerial
        Dim sMsg As String = String.Empty

        ' Each detail query is keyed on the header's DocumentNo and reports failure through sMsg,
        ' which is only checked after the mode and labels are set up.
        Dim dc As SmartPOSCommand = New SmartPOSCommand("Select * From AcCSDStockRemark Where DocumentNo=@DocumentNo#s")
        dc.SetParameter("DocumentNo", dr.Item("DocumentNo").ToString, True)
        Me.dtRemark = dc.ExecuteDataTable(sMsg)

        Dim dc1 As SmartPOSCommand = New SmartPOSCommand("Select * From AcCSDSerial Where DocumentNo=@DocumentNo#s")
        dc1.SetParameter("DocumentNo", dr.Item("DocumentNo").ToString, True)
        Me.dtSerial = dc1.ExecuteDataTable(sMsg)

        Me.dtSerialMatch = dtSerial.Clone

        If TouchFNB.frmMain.bRefundFromDM Then
            dtAcCSDPromotionType = FNBDataSet.AcCSDPromotionType
        Else
            Dim dc2 As SmartPOSCommand = New SmartPOSCommand("Select * From AcCSDPromotionType Where DocumentNo=@DocumentNo#s")
            dc2.SetParameter("DocumentNo", dr.Item("DocumentNo").ToString, True)
            dtAcCSDPromotionType = dc2.ExecuteDataTable(sMsg)
        End If

        Dim dc4 = New SmartPOSCommand("Select * From AcCSMPayment Where DocumentNo=@DocumentNo#s and AcPaymentCode=@PaymentCode#s")
        dc4.SetParameter("DocumentNo", dr.Item("DocumentNo").ToString, True)
        dc4.SetParameter("PaymentCode", "INCARDSTP", True)
        dtINCardPaymentStamp = dc4.ExecuteDataTable(sMsg)

        For Each dr1 As DataRow In FNBDataSet.AcCSD.Rows
            If dr1.RowState <> DataRowState.Deleted Then
                ' Looks up stamp settings that earn a positive quantity for this line's stock and
                ' UOM; deleted lines are skipped.
                Dim dc3 = New SmartPOSCommand("Select AcInCardStampId,AcStockId,AcStockUomId,EarnQuantity from AcInCardStampStockAs Where IsNull(EarnQuantity,0) > 0 and AcStockId = @AcStockID#s and AcStockUomID = @AcStockUOMID#s")
                dc3.SetParameter("AcStockID", dr1("StockId").ToString, True)
                dc3.SetParameter("AcStockUOMID", dr1("Uom").ToString, True)
                Dim dtStampPromotion = dc3.ExecuteDataTable()


                If dtStampPromotion.Rows.Count > 0 Then
                End If

            End If
        Next

        ' A stamp-redeem refund is flagged only outside the two prepaid top-up online-order modes,
        ' and only when the bill has an INCARDSTP payment.
        If Not TouchFNB.frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp And Not TouchFNB.frmMain.bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp Then
            If dtINCardPaymentStamp.Rows.Count > 0 Then
                isINCardStampRedeemRefund = True
            End If
        End If

        ' In these modes the form starts in void mode by running rbVoid_Click directly.
        If TouchFNB.frmMain.bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp Or TouchFNB.frmMain.bIsOnlineOrderDocument_RefundToDriver Or isINCardStampRedeemRefund Or TouchFNB.frmMain.bIsOnlineOrderDocument_RefundToUser Then
            rbVoid_Click(Nothing, Nothing)
        End If

        ' The label width and the bill number's Left move together so the number sits 9 pixels
        ' past the text: 321 and 330 for exchange, 273 and 282 for refund.
        If bIsExchange = True Then
            rbRefund.Enabled = False
            rbRefund.Visible = False
            rbVoid.Enabled = True
            rbVoid.Visible = True
            rbVoid.Checked = False
            lblBillText.Text = "Exchange for Bill - "
            lblBillText.Width = 321
            lblCSNo.Left = 330
            btnSave.Text = "&Exchange"
        Else
            rbRefund.Enabled = True
            rbRefund.Visible = True
            rbVoid.Enabled = True
            rbVoid.Visible = True
            lblBillText.Text = "Refund for Bill - "
            lblBillText.Width = 273
            lblCSNo.Left = 282
            btnSave.Text = "&Refund"
        End If

        ' sMsg is shared by the three SmartPOSCommand reads above, so an error in any of them
        ' closes the form. The method then exits, so the payment checks below do not
        ' run.
        If sMsg <> String.Empty Then
            FuncLib.ShowWaitDialog("Error retrieving item detail. Please try again.", True, "")
            Me.Close()
            Exit Sub
        End If

        ' The three payment-type checks below each look up lblCSNo.Text. On a match outside
        ' exchange mode, each one forces void, hides the refund option and clicks rbVoid, so a
        ' bill with two such types clicks rbVoid twice.
        If FuncLib.OpenSql("Select AcPaymentCode From Accsmpayment where documentNo = " & FuncLib.stQuotedStr(lblCSNo.Text) & " and PaymentType = 'PAYSYS'").Rows.Count > 0 And bIsExchange = False Then
            rbRefund.Checked = False
            rbVoid.Checked = True
            rbRefund.Visible = False
            bIsForceRefund = True
            rbVoid.PerformClick()
        End If

        If FuncLib.OpenSql("Select AcPaymentCode From Accsmpayment where documentNo = " & FuncLib.stQuotedStr(lblCSNo.Text) & " and PaymentType = 'RAZEREWALL'").Rows.Count > 0 And bIsExchange = False Then
            rbRefund.Checked = False
            rbVoid.Checked = True
            rbRefund.Visible = False
            bIsForceRefund = True
            rbVoid.PerformClick()
        End If

        If FuncLib.OpenSql("Select AcPaymentCode From Accsmpayment where documentNo = " & FuncLib.stQuotedStr(lblCSNo.Text) & " and PaymentType = 'INCARD'").Rows.Count > 0 And bIsExchange = False Then
            rbRefund.Checked = False
            rbVoid.Checked = True
            rbRefund.Visible = False
            bIsForceRefund = True
            rbVoid.PerformClick()
        End If




        ' Connects to the remote server with the global download settings and reads this
        ' document's lines whose RefundQty is not zero. An exception anywhere in this block is
        ' caught and the handler just ends.
        Try
            SmartIMSConnectionLib.SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", sDownHost, sDownPort))
            SmartIMSConnectionLib.SmartIMSSocket.Instance.LoginWithEncryptPassword(sDownUserName, sDownPassword, sDownDBName)


            Dim oSAEL1 As New SmartIMSConnectionLib.SmartAccErrMsgList
            Dim cmd1 As New SmartIMSConnectionLib.SmartCommand("select DocumentNo,ItemNo,RefundQty from AcCSD Where DocumentNo=" & FuncLib.stQuotedStr(lblCSNo.Text) & " and isnull(RefundQty,0)<>0")
            Dim dt1 As DataTable = cmd1.ExecuteDataTable(oSAEL1)
            If dt1.Rows.Count > 0 Then

                For Each dr1 As DataRow In dt1.Rows
                    For Each drAcCSD As DataRow In FNBDataSet.AcCSD.Rows
                        ' Lines are paired on ItemNo, and the server quantity is added to the
                        ' local one. For example, a local 0 and a server 2 give RefundQty 2.
                        If drAcCSD.RowState <> DataRowState.Deleted AndAlso dr1("ItemNo") = drAcCSD("ItemNo") Then
                            drAcCSD.BeginEdit()
                            drAcCSD("RefundQty") = drAcCSD("RefundQty") + dr1("RefundQty")
                            drAcCSD.EndEdit()
                        End If
                    Next
                Next


                ' ChangeGridColor runs again because RefundQty values have just changed.
                ChangeGridColor()

            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' All nine buttons share this handler, and the clicked button's caption becomes the refund
    ''' quantity.
    ''' </summary>
    Private Sub btnQty1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button10.Click, _
        btnQty4.Click, _
        btnQty3.Click, _
        btnQty2.Click, _
        btnQty1.Click, _
        Button20.Click, _
        Button15.Click, _
        Button13.Click, _
        Button11.Click
        Dim bt As Button = sender
        Dim dr As DataRow = CType(BSAcCSD.Current, DataRowView).Row
        ' Modifier lines are rejected before txtQty is touched.
        If dr.Item("ModifierGroup").ToString <> "" Then
            FuncLib.ShowWaitDialog("Cannot Refund For Modifier Stock.", True, "")
            Exit Sub
        End If
        txtQty.Text = bt.Text
        ' For serial-numbered stock, DoSerialNumber(False) runs before the quantity is checked and
        ' written.
        If dr.Item("StockIsSerialNumber").ToString = "Y" Then
            Call DoSerialNumber(False)
        End If

        If Not SetQty() Then Exit Sub

        ' Lines sharing the current PositionNo form a set. If there is more than one, each line's
        ' RefundQty is forced to its own full UomQty whatever button was pressed. For example,
        ' lines with quantities 1 and 2 get RefundQty 1 and 2 after pressing 1.
        Dim drArray() As DataRow = FNBDataSet.Tables("AcCSD").Select("PositionNo =" & dr.Item("PositionNo").ToString)
        If drArray.Length > 1 Then
            FuncLib.ShowWaitDialog("Refund Only Apply to Exact Qty.", True, "")

            dr.BeginEdit()
            dr("RefundQty") = CDec(dr("UomQty"))
            dr.EndEdit()

            Dim K As Integer

            For K = 0 To drArray.Length - 1
                drArray(K).BeginEdit()
                drArray(K)("RefundQty") = CDec(drArray(K)("UomQty"))
                drArray(K).EndEdit()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Writes txtQty into RefundQty of the current row and tells whether it did. txtQty must hold
    ''' a number, because CDec throws on empty or non-numeric text.
    ''' </summary>
    Private Function SetQty() As Boolean
        ' A current cell with an AliceBlue background, or a negative UomQty, is treated as already
        ' refunded.
        If dgDetail.CurrentCell.Style.BackColor = Color.AliceBlue Or CDec(dgDetail.CurrentRow.Cells("UomQty").Value) < 0 Then
            FuncLib.ShowWaitDialog("This Item Already Refunded", True, "")
            Return False
        End If

        ' The quantity is checked against the grid row's UomQty. For example, a purchase of 2
        ' accepts 1 or 2 but rejects 3.
        If CDec(dgDetail.CurrentRow.Cells("UomQty").Value) < CDec(txtQty.Text) Then
            FuncLib.ShowWaitDialog("Refund Quantity More Than Purchase Quantity", True, "")
            Return False
        End If


        Dim drView As DataRowView = BSAcCSD.Current
        Dim dr As DataRow = drView.Row
        dr.BeginEdit()


        ' The text replaces any earlier RefundQty rather than adding to it, unlike the server
        ' quantities added in Shown; the DataTable converts it to the column's type.
        dr("RefundQty") = txtQty.Text

        dr.EndEdit()


        Return True
    End Function

End Class
