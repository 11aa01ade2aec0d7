''' <summary>
''' Shows the customer's stamp cards, lets the cashier pick stock items to redeem against one card's
''' gift balance, and then rings them up as a sale. Card balances come from
''' frmIncardCustomer.dtStamp. LoadData filters the cards by search text and the hide-zero checkbox,
''' and LoadStampItemList draws them. Clicking a card sets GiftRedeemLimit and builds that card's
''' item buttons. Clicking an item checks the limit and adds a row to StampRedeemList. Redeem Now
''' asks for the password, adds each picked row to frmMain's sale as a fully discounted line, and
''' passes the grouped stamp counts to frmPayment.IncardRedeemStamp before settling with a zero
''' payment.
''' </summary>
Public Class frmIncardStampRedeem
    ''' <summary>
    ''' Public so that it can be read after ShowStampPassword(Me) returns; an empty value stops the
    ''' redemption before anything is added to the sale.
    ''' </summary>
    Public sInCardPassword As String
    Dim InCardPasswordForm As frmInCardPassword
    ''' <summary>
    ''' Holds the NewGiftBalance of the last clicked stamp card, and is the most total redeem value
    ''' that may be picked for that stamp.
    ''' </summary>
    Dim GiftRedeemLimit As Integer
    Dim StampTypeButton() As StampTypeButton
    ''' <summary>
    ''' Starts with two empty slots; LoadStampItemList grows it with ReDim Preserve, and
    ''' ClearStampList empties its entries but keeps its length.
    ''' </summary>
    Dim StampItemListButton() As XtraStampListItem = New XtraStampListItem(1) {}
    Dim FSelectedStock As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    ''' <summary>
    ''' Runs only for a theme other than "Default", so the designer colours stay in place otherwise.
    ''' </summary>
    Sub LoadCustomTheme()

        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        pnlStampList.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType2)
        pnlStampListItem.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType2)

        Panel4.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnRedeemNow.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    Public Property SelectedStock As String
        Get
            SelectedStock = FSelectedStock
        End Get
        Set(value As String)
            FSelectedStock = value
        End Set
    End Property

    Private Sub frmIncardStampRedeem_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
        End Select
    End Sub

    Private Sub frmIncardStampRedeemvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The checkbox is restored before LoadData because LoadData reads it to decide which cards
        ' to drop.
        If My.Settings.HideStampBalance = True Then
            chkzerobalance.Checked = True
        Else
            chkzerobalance.Checked = False
        End If

        LoadData()

    End Sub

    ''' <summary>
    ''' Refills AcINCardStamp from the database, then marks unwanted rows deleted. Freshly filled
    ''' rows are Unchanged, so Delete only flags them and the For Each over Rows can go on.
    ''' LoadStampItemList skips the flagged rows.
    ''' </summary>
    Private Sub LoadData()
        AcINCardStampTableAdapter.Fill(LookUpDataSet.AcINCardStamp)

        For Each DR As DataRow In LookUpDataSet.AcINCardStamp.Rows
            ' Rows.Find looks up dtStamp by its primary key; a stamp that the customer does not
            ' hold is dropped.
            Dim drCustStamp As DataRow = frmIncardCustomer.dtStamp.Rows.Find(DR.Item("AcInCardStampId"))
            If drCustStamp Is Nothing Then
                DR.Delete()
            Else
                Dim ShowProduct As Boolean
                ' A case-insensitive substring match on StampName after trimming; an empty search
                ' box keeps every card.
                ShowProduct = If(txtStampSearch.Text.ToLower.Trim <> "", DR.Item("StampName").ToString.ToLower.Contains(txtStampSearch.Text.ToLower.Trim), True)

                DR.BeginEdit()
                If ShowProduct = False Then
                    DR.Delete()
                Else
                    If chkzerobalance.Checked = True Then
                        ' A card is hidden only when both balances are zero. For example,
                        ' StampBalance 0 with NewGiftBalance 3 is still shown.
                        If drCustStamp("StampBalance") = 0 And drCustStamp("NewGiftBalance") = 0 Then
                            DR.Delete()
                        Else
                            ' The customer's balances are copied into the lookup row, so the cards
                            ' and the button enabling in LoadStampTypeButton use them.
                            DR.Item("StampBalance") = drCustStamp("StampBalance")
                            DR.Item("NewGiftBalance") = drCustStamp("NewGiftBalance")
                        End If
                    Else
                        DR.Item("StampBalance") = drCustStamp("StampBalance")
                        DR.Item("NewGiftBalance") = drCustStamp("NewGiftBalance")
                    End If
                End If
                DR.EndEdit()
            End If
        Next

        LoadStampItemList()

        ' Any items picked before a search or checkbox reload are discarded.
        LookUpDataSet.StampRedeemList.Clear()

    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Disposing a control removes it from its parent's Controls, so the loop runs from the last
    ''' index down to keep the indexes valid.
    ''' </summary>
    Private Sub LoadStampTypeButton(StampID As String)
        Static cx As Integer

        For i As Integer = pnlStampType.Controls.Count - 1 To 0 Step -1
            pnlStampType.Controls(i).Dispose()
        Next
        pnlStampType.Controls.Clear()

        If BSAcINCardStamp.Count = 0 Then
            Exit Sub
        End If

        Dim nWidth As Integer = 2
        Dim nHeight As Integer = 1
        Dim nCountW As Integer = 1

        Dim dr As DataRow = CType(BSAcINCardStamp.Current, DataRowView).Row

        'Get StampType List
        Dim dtAcINCardStampTypeClass As New DataTable
        ' Returns only active stock mapped to this stamp with a RedeemQuantity above zero, ordered
        ' by the mapping's Stamp column and then by description.
        Dim cmdStampType As New SmartPOSCommand("SELECT a.Barcode,a.Code,a.UOM,a.Description,b.AcINCardStampID,b.RedeemQuantity,c.StampName From AcStkAll a, AcINCardStampStockAs b, AcIncardStamp C where a.Code = b.AcStockID and a.Uom = b.AcStockUOMID and a.Active = 'Y' and b.RedeemQuantity > 0 and b.AcInCardStampId = c.AcInCardStampId and b.AcInCardStampId = @StampID#s order by b.Stamp,a.Description")
        cmdStampType.SetParameter("StampID", StampID, True)
        dtAcINCardStampTypeClass = cmdStampType.ExecuteDataTable()
        For Each drStampType As DataRow In dtAcINCardStampTypeClass.Rows
            cx += 1
            ReDim StampTypeButton(cx)

            StampTypeButton(cx - 1) = New StampTypeButton
            With StampTypeButton(cx - 1)
                .Name = "StampTypeButton" & cx
                .Text = drStampType.Item("Code").ToString & drStampType.Item("UOM").ToString & " - " & CStr(drStampType.Item("Description"))
                .StampRedeemValue = drStampType.Item("RedeemQuantity")
                .StampBarCode = drStampType.Item("Barcode")
                .StampID = drStampType.Item("AcINCardStampID")
                .StampStockDescription = drStampType.Item("Description")
                .StampStampDescription = drStampType.Item("StampName")

                .Height = 110
                .Width = 130
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                .Font = New Font("Arial", 11, FontStyle.Bold)

                ' Lays the buttons out two per row (nWidth = 2), 140 px apart across and 120 px
                ' apart down. For example, the third button gets nCountW 1 and nHeight 2, which
                ' places it at (0, 120).
                .Location = New Point((nCountW - 1) * (.Width + 10), (nHeight - 1) * (.Height + 10))

                .Appearance.BackColor = Color.FromArgb(246, 247, 251)
                .ForeColor = Color.Gray

                ' A button is enabled only when the stamp's NewGiftBalance covers its
                ' RedeemQuantity. For example, a balance of 3 against a redeem quantity of 5
                ' leaves it disabled and grey.
                If LookUpDataSet.AcINCardStamp.FindByAcINCardStampID(drStampType.Item("AcINCardStampID")).Item("NewGiftBalance") >= .StampRedeemValue Then
                    .Enabled = True
                    .Appearance.BackColor = Color.FromArgb(232, 238, 252)
                    .ForeColor = Color.FromArgb(41, 90, 192)
                Else
                    .Enabled = False
                End If
            End With
            AddHandler StampTypeButton(cx - 1).Click, AddressOf StampTypeButtonClick

            pnlStampType.Controls.AddRange(New Control() {StampTypeButton(cx - 1)})

            ' After every nWidth buttons, the column resets and the row advances.
            If nCountW Mod nWidth = 0 Then
                nCountW = 1
                nHeight += +1
            Else
                nCountW += +1
            End If
        Next
    End Sub

    Sub StampTypeButtonClick(sender As Object, e As EventArgs)
        Dim clickedButton As StampTypeButton = CType(sender, StampTypeButton)

        ' Passing GiftRedeemLimit - value + 1 allows a pick only when the value already picked
        ' plus this value stays within the balance. For example, with a balance of 5 and a value
        ' of 2 the limit is 4: a value of 2 already picked passes (2 + 2 ≤ 5), but 4 already
        ' picked is blocked.
        If CheckIsRedeemLimit(clickedButton.StampID, GiftRedeemLimit - clickedButton.StampRedeemValue + 1) = True Then
            Exit Sub
        End If

        ' Each confirmed pick adds its own row with Qty 1, so picking the same item twice gives
        ' two rows.
        If ShowConfirmDialog("Redeem item : " & clickedButton.StampStockDescription & "?") = Windows.Forms.DialogResult.Yes Then
            Dim dr As DataRow = LookUpDataSet.StampRedeemList.NewRow

            dr("Barcode") = clickedButton.StampBarCode
            dr("ItemDescription") = clickedButton.Text
            dr("StampID") = clickedButton.StampID.ToString
            dr("StampRedeemValue") = clickedButton.StampRedeemValue
            dr("Qty") = 1

            dr.EndEdit()

            Me.LookUpDataSet.StampRedeemList.Rows.Add(dr)
        End If

    End Sub

    ''' <summary>
    ''' Returns True and shows a message when the Qty times redeem value already picked for this
    ''' StampID reaches Limit.
    ''' For example, with Limit 2 and two rows of Qty 1 at redeem value 1, a third pick is blocked. Rows of other
    ''' stamps are not counted.
    ''' </summary>
    Public Function CheckIsRedeemLimit(ByVal StampID As String, ByVal Limit As Integer) As Boolean
        Dim nCount As Integer = 0
        For Each DR As DataRow In Me.LookUpDataSet.StampRedeemList.Rows
            If DR("StampID") = StampID Then
                nCount += CInt(DR.Item("Qty")) * CInt(DR.Item("StampRedeemValue"))
            End If
        Next
        If nCount >= Limit Then
            ShowWaitDialog("Redemption of Gift is reach at Limit!", True, "")
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub LoadStampItemList()
        Static cy As Integer

        If BSAcINCardStamp.Count = 0 Then
            Exit Sub
        End If

        ' Each card gets a 250 px slot plus a 10 px gap when the cards per row are worked out.
        Dim nWidth As Integer = 250

        Dim nTotalWidth As Integer = pnlStampListItem.Width

        ' Dividing with \ drops the remainder. For example, 528 \ 260 gives 2 cards per row. At
        ' least one card is placed per row, because a count of zero makes the Mod below throw.
        Dim nItemCountWidth As Integer = Math.Max(1, nTotalWidth \ (nWidth + 10))

        Dim nCountWidth As Integer = 1
        Dim nCountHeight As Integer = 1
        Dim DR As DataRow
        For Each DRV As LookUpDataSet.AcINCardStampRow In LookUpDataSet.AcINCardStamp
            DR = DRV
            If Not DR.RowState = DataRowState.Deleted Then
                cy += 1
                ' Because cy is Static, it keeps counting across reloads, so new cards go into
                ' slots after the ones emptied by ClearStampList.
                ReDim Preserve StampItemListButton(cy)

                StampItemListButton(cy - 1) = New XtraStampListItem

                With StampItemListButton(cy - 1)
                    .Name = "StampItemListButton" & cy
                    .StampID = DR.Item("AcINCardStampID")
                    .StampName = DR.Item("StampName")

                    .picStamp.EditValue = DR.Item("StampImage")

                    .StampDescription = DR.Item("StampToBeCollect")
                    .StampConversionRate = DR.Item("StampConversionRate")
                    .StampBalance = DR.Item("StampBalance")
                    .NewGiftBalance = DR.Item("NewGiftBalance")

                    ' Places the card by its column and row, stepping by the card's own size plus
                    ' 10 px.
                    .Location = New Point((nCountWidth - 1) * (.Width + 10), (nCountHeight - 1) * (.Height + 10))
                End With

                AddHandler StampItemListButton(cy - 1).Click, AddressOf StampItemListButtonClick
                pnlStampListItem.Controls.AddRange(New Control() {StampItemListButton(cy - 1)})

                If nCountWidth Mod nItemCountWidth = 0 Then
                    nCountWidth = 1
                    nCountHeight += +1
                Else
                    nCountWidth += +1
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disposes the current cards and sets their array entries to Nothing, then clears the panel.
    ''' The search and checkbox handlers call it before LoadData so that old cards do not stay
    ''' beside the new ones.
    ''' </summary>
    Sub ClearStampList()
        If StampItemListButton.Length > 0 Then
            For Each ctrl In StampItemListButton
                If Not ctrl Is Nothing Then ctrl.Dispose()
            Next
            Array.Clear(StampItemListButton, 0, StampItemListButton.Length)

        End If

        pnlStampListItem.Controls.Clear()
    End Sub

    Private Sub StampItemListButtonClick(sender As Object, e As EventArgs)
        Dim clickedButton As XtraStampListItem = CType(sender, XtraStampListItem)
        ' Set before the buttons are built, because StampTypeButtonClick reads it to check the
        ' limit.
        GiftRedeemLimit = clickedButton.NewGiftBalance
        LoadStampTypeButton(clickedButton.StampID)
    End Sub

    Private Sub BSAcINCardStamp_PositionChanged(sender As Object, e As EventArgs) Handles BSAcINCardStamp.PositionChanged

    End Sub

    Private Sub btnRedeemNow_Click(sender As Object, e As EventArgs) Handles btnRedeemNow.Click
        ' Stops when nothing has been picked, before the confirmation or password prompts appear.
        If Me.LookUpDataSet.StampRedeemList.Count = 0 Then
            ShowWaitDialog("Please select item(s) to redeem.", True, "")
            Exit Sub
        End If


        If ShowConfirmDialog("Confirm Redeem the item(s) Now?") = Windows.Forms.DialogResult.Yes Then

            'Start Get Password
            Dim sItemString As String
            Try
                ' frmMain.IsStampRedeem stays True only during the redemption; the Finally block,
                ' the catch and the lines after the block all set it back to False.
                frmMain.IsStampRedeem = True
                InCardPasswordForm = New frmInCardPassword()
                InCardPasswordForm.ShowStampPassword(Me)

                If sInCardPassword <> "" Then
                    ' The grouped table is read through its StampID and Count columns and is also
                    ' passed to IncardRedeemStamp.
                    Dim dt As DataTable = GroupBy("StampID", "QtyStampRedeemValue", Me.LookUpDataSet.StampRedeemList)
                    For Each DR As DataRow In dt.Rows
                        ' sItemString starts as Nothing, which VB compares equal to "", so commas
                        ' go only between entries.
                        If sItemString <> "" Then sItemString = sItemString & ","
                        ' Builds JSON-style text such as [{"ID":"<StampID>","Q":"<Count>"},...],
                        ' with Q written as a quoted string.
                        sItemString = sItemString + "{" + """ID""" + ":" + """" + DR("StampID") + """" + "," + """" + "Q" + """" + ":" + """" + DR("Count").ToString() + """" + "}"
                    Next
                    sItemString = "[" & sItemString & "]"

                    For Each DR As DataRow In Me.LookUpDataSet.StampRedeemList.Rows
                        frmMain.bIsLalamoveSetItem = True
                        frmMain.SetItem(DR.Item("BarCode"), DR.Item("Qty"))

                        ' After SetItem, the current rows of BSAccsD and BSAccsm are taken as the
                        ' added line and its sale header.
                        Dim drCSD As DataRow = CType(frmMain.BSAccsD.Current, DataRowView).Row
                        Dim drCSM As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

                        ' Setting the manual discount to the full ItemTotal makes the line free;
                        ' this comes before CalDetail and the tax updates so that the totals
                        ' include it.
                        drCSD.Item("DiscountUser") = drCSD("ItemTotal")
                        drCSD.Item("IsManualDiscount") = "Y"

                        frmMain.CalDetail()
                        ' Recalculates the line and header tax under SST when it is enabled and
                        ' effective, and under GST otherwise.
                        If SSTMalaysia.Instance.SSTEnableAndEffective Then
                            SSTMalaysia.UpdateGSTAcCSD(drCSD)
                            SSTMalaysia.UpdateGSTAcCSM(drCSM, frmMain.FNBDataSet.AcCSD)
                        Else
                            GstMalaysia.UpdateGSTAcCSD(drCSD)
                            GstMalaysia.UpdateGSTAcCSM(drCSM, frmMain.FNBDataSet.AcCSD)
                        End If


                        '----------------------------------------------------------------
                        'add data into table AcCSDPromotionType
                        Dim cmd As New SmartPOSCommand("SELECT BonusBuyNumber, BonusBuyDescription FROM AcCarPromoHeader WHERE BonusBuyProfile = 'Z006' AND IsStampPromotion='Y' AND AcINCardStampID=@StampID#s")
                        ' Only the first matching Z006 stamp promotion is used; with none, no
                        ' promotion record is written for the line.
                        cmd.SetParameter("StampID", DR.Item("StampID").ToString, True)
                        Dim dt_bonusbuy As DataTable = cmd.ExecuteDataTable()

                        If dt_bonusbuy.Rows.Count > 0 Then
                            Dim dr_AcCSDPromotionType As DataRow = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

                            dr_AcCSDPromotionType("AcCSDPromotionTypeID") = Guid.NewGuid.ToString
                            dr_AcCSDPromotionType("DocumentNo") = drCSM("DocumentNo").ToString
                            dr_AcCSDPromotionType("ItemNo") = drCSD("ItemNo").ToString
                            dr_AcCSDPromotionType("DiscountValue") = CDec(drCSD("DiscountUser"))
                            dr_AcCSDPromotionType("AcPromotionSettingID") = "Z006"
                            dr_AcCSDPromotionType("PromotionPlanID") = dt_bonusbuy.Rows(0)("BonusBuyNumber").ToString
                            dr_AcCSDPromotionType("PromotionSchID") = dt_bonusbuy.Rows(0)("BonusBuyDescription").ToString
                            ' PromotionBatchID stores the picked quantity, which
                            ' StampTypeButtonClick always sets to 1.
                            dr_AcCSDPromotionType("PromotionBatchID") = DR.Item("Qty").ToString

                            frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(dr_AcCSDPromotionType)
                        End If
                    Next

                    ' Hides this form and drops the customer form's TopMost so that the payment
                    ' form shows in front.
                    Me.Hide()
                    frmIncardCustomer.TopMost = False
                    frmPayment.Show()

                    ' When the stamp redemption call fails, the payment form is closed and the new
                    ' sale is undone.
                    If Not frmPayment.IncardRedeemStamp(sItemString, sInCardPassword, dt) Then
                        ShowWaitDialog("Error For Stamp Redemption, Process Abort!", True, "")
                        frmPayment.Close()
                        frmMain.UndoNewSales()
                    Else
                        Try
                            frmMain.IsStampRedeem = True
                            ' Settles the sale with the first payment type and a zero amount by
                            ' clicking Add. The Finally block then closes the payment form and
                            ' undoes the new sale whether or not this throws.
                            frmPayment.cboPaymentType.SelectedIndex = 0
                            frmPayment.lblPaymentType.Text = frmPayment.cboPaymentType.Text
                            frmPayment.txtPaymentAmount.Text = "0"
                            frmPayment.btnAdd.PerformClick()
                        Catch exPay As Exception
                            CatchError(60002, "Stamp Redemption Error.", exPay.Message)
                        Finally
                            frmMain.IsStampRedeem = False
                            frmPayment.Close()
                            frmMain.UndoNewSales()
                        End Try
                    End If
                    frmMain.IsStampRedeem = False

                    ' The customer form's Dispose is queued with BeginInvoke, so it runs after the
                    ' current event handling finishes.
                    Me.Close()
                    Me.Dispose()
                    frmIncardCustomer.Close()
                    frmIncardCustomer.BeginInvoke(New MethodInvoker(AddressOf frmIncardCustomer.Dispose))
                End If
            Catch ex As Exception
                frmMain.IsStampRedeem = False
                CatchError(60002, "Stamp Redemption Error.", ex.Message)
            End Try
            frmMain.IsStampRedeem = False
        End If
    End Sub

    ''' <summary>
    ''' Saves the checkbox so that the next opening restores it in the Load handler.
    ''' </summary>
    Private Sub frmIncardStampRedeem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If chkzerobalance.Checked = True Then
            My.Settings.HideStampBalance = True
        Else
            My.Settings.HideStampBalance = False
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the cards, which also clears the pick list.
    ''' </summary>
    Private Sub chkzerobalance_Click(sender As Object, e As EventArgs) Handles chkzerobalance.Click
        ClearStampList()
        LoadData()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.ButtonClick, btnDelete.Click
        ' Picked rows are in Added state, so Delete removes them from StampRedeemList outright and
        ' CheckIsRedeemLimit no longer counts them.
        Dim dr As DataRow = CType(StampRedeemListBindingSource.Current, DataRowView).Row
        If dr.RowState <> DataRowState.Deleted Then
            dr.BeginEdit()
            dr.Delete()
            dr.EndEdit()
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ClearStampList()
        LoadData()
    End Sub

    Private Sub txtStampSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtStampSearch.KeyDown
        ' Enter in the search box runs the same reload as the Search button.
        If e.KeyCode = Keys.Enter Then
            btnSearch_Click(sender, e)
        End If
    End Sub
End Class
