' Discount dialog for the open sale. The cashier enters an amount or a percentage through the
' keypad, the keyboard or a preset button, chooses the current line or all lines, and may pick a
' reason. btnOK_Click checks the entry and writes the discount fields into the detail rows of
' frmMain.BSAccsD, calling frmMain.CalDetail after each row. Preset buttons are rebuilt from the
' AcDiscount table each time a scope radio button changes. Clicking one fills txtInput and runs
' the same OK path with FDiscountByInput set to False, so its code is stored on the row. cboType
' index 0 means an amount and index 1 a percentage throughout.
Imports System.IO
Imports DevExpress.XtraEditors

Public Class frmDiscount
    Inherits System.Windows.Forms.Form
    Public dRow As DataRow
    ''' <summary>
    ''' Growable array of the preset buttons. It starts with one empty slot. LoadDiscountTypeButton
    ''' enlarges it with ReDim Preserve to iDiscTypeBtnCount + 1 slots, so the last slot is always
    ''' Nothing.
    ''' </summary>
    Dim DiscTypeBtn(0) As DiscountTypeButton
    ''' <summary>
    ''' FSelectedDiscountType, FSelectedDiscountValue and FSelectedDiscountCode are set by
    ''' DiscTypeButtonClick. Of the three, btnOK_Click reads only the code, through
    ''' SelectedDiscountCode.
    ''' </summary>
    Private FSelectedDiscountType As String
    Private FSelectedDiscountValue As Decimal
    Private FSelectedDiscountCode As String
    ''' <summary>
    ''' Stays True, so AcDiscountCode is written empty, except while a preset button is applied.
    ''' </summary>
    Private FDiscountByInput As Boolean = True
    ''' <summary>
    ''' Count of preset buttons created, used to name each button and to find its slot (count - 1).
    ''' ClearDiscountButtons empties the slots but leaves this counter as it is, so later loads
    ''' carry on numbering from the previous count.
    ''' </summary>
    Dim iDiscTypeBtnCount As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The custom colours are applied only when the system theme setting is something other
        ' than "Default".
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Recolours the panels, the type combo and the checked state of the scope radio buttons. For
    ''' OK, Backspace and Clear it removes the background image, switches to the Default paint style
    ''' and turns on UseBackColor, so the DevExpress appearance colour is actually drawn.
    ''' </summary>
    Public Sub LoadCustomTheme()
        BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        cboType.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        Me.rbThisItem.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        Me.rbAllItem.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.Options.UseBackColor = True
        btnOK.BackgroundImage = Nothing
        btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnBackspace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackspace.Appearance.Options.UseBackColor = True
        btnBackspace.BackgroundImage = Nothing
        btnBackspace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        btnClear.Appearance().BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnClear.Appearance.Options.UseBackColor = True
        btnClear.BackgroundImage = Nothing
        btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
    End Sub

    Public Property SelectedDiscountType As String
        Get
            Return FSelectedDiscountType
        End Get
        Set(value As String)
            FSelectedDiscountType = value
        End Set
    End Property

    Public Property SelectedDiscountValue As Decimal
        Get
            Return FSelectedDiscountValue
        End Get
        Set(value As Decimal)
            FSelectedDiscountValue = value
        End Set
    End Property

    Public Property SelectedDiscountCode As String
        Get
            Return FSelectedDiscountCode
        End Get
        Set(value As String)
            FSelectedDiscountCode = value
        End Set
    End Property

    ''' <summary>
    ''' btnOK_Click reads the backing flag. It decides whether AcDiscountCode is written as empty or
    ''' as SelectedDiscountCode.
    ''' </summary>
    Public Property DiscountByInput As Boolean
        Get
            Return FDiscountByInput
        End Get
        Set(value As Boolean)
            FDiscountByInput = value
        End Set
    End Property

    ''' <summary>
    ''' Closes the dialog without touching any row.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Close()
    End Sub

    Private Sub frmDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the typed lookup dataset first. The reason combo is filled separately below from a
        ' direct query.
        Me.AcDiscountReasonTableAdapter.Fill(Me.LookUpDataSet.AcDiscountReason)

        txtInput.Text = ""
        ' Each time the form opens it starts with an empty entry, amount mode and no reason
        ' selected.
        cboType.SelectedIndex = 0
        cboReason.SelectedIndex = -1

        ' When the default-discount setting is "Y", the plDiscount panel is disabled.
        If DefaultSetting.sUseDefaultDiscount = "Y" Then
            plDiscount.Enabled = False
        End If


        '18Oct2015 - Discount Reason -------
        Dim dtHeader As DataTable
        Dim dRowItem As DataRow

        ' The reason list is cleared and reloaded in DisplaySeq order, so reopening the form never
        ' duplicates entries. If the table is empty, the combo stays empty.
        cboReason.Properties.Items.Clear()
        dtHeader = FuncLib.OpenSql("Select AcDiscountReasonDesc From AcDiscountReason order by DisplaySeq")

        If dtHeader.Rows.Count > 0 Then
            For Each dRowItem In dtHeader.Rows
                cboReason.Properties.Items.Add(dRowItem("AcDiscountReasonDesc").ToString)
            Next
        End If
        '------------------------------------
    End Sub

    ''' <summary>
    ''' Shared handler for the digit buttons and the dot button. It appends the caption to the
    ''' entry, so pressing "1", "2", ".", "5" builds "12.5". Every press also switches the type back
    ''' to amount.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click,
        btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        Dim b As DevExpress.XtraEditors.SimpleButton = DirectCast(sender, DevExpress.XtraEditors.SimpleButton)

        ' Asc 46 is '.', so a second decimal point is ignored and the entry keeps at most one.
        If txtInput.Text.Contains(".") And Asc(b.Text) = 46 Then Exit Sub

        txtInput.Text = txtInput.Text + b.Text
        cboType.SelectedIndex = 0
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackspace.Click
        ' Mid is 1-based. Taking Len - 1 characters drops the last one, so "12.5" becomes "12.".
        ' On an empty entry nothing happens.
        If Len(txtInput.Text) > 0 Then
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Switches the entry to percentage mode without changing the typed value.
        cboType.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Validates the entry, then applies it either to every detail line (rbAllItem) or only to the
    ''' current one. Every Exit Sub before MyBase.Dispose leaves the form open for correction. Only
    ''' a completed pass disposes it, which is how DiscTypeButtonClick can tell whether the discount
    ''' was applied.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim dDiscount0 As Decimal
        Dim updPromoType As New Promotion.UpdatePromotionType()

        ' A reason without a value sends focus back to the entry. With no value and no reason, OK
        ' simply closes the dialog.
        If txtInput.Text = "" And cboReason.Text <> "" Then
            txtInput.Focus()
            Exit Sub
        End If

        If txtInput.Text = "" Then
            Me.Close()
            Exit Sub
        End If

        If txtInput.Text = "" Then
            txtInput.Text = 0
        End If

        ' A value with a leading minus is rejected. The KeyPress filter already blocks '-', so
        ' this covers text that arrives another way.
        If txtInput.Text.StartsWith("-") Then
            FuncLib.ShowWaitDialog("Invalid Discount, Please key in again.", True, "")
            txtInput.Focus()
            Exit Sub
        End If

        ' The value must equal its own stRound to 2 places. For example, 12.5 passes, while 1.234
        ' differs from its 2-place rounding and is refused.
        If CType(txtInput.Text, Double) <> stRound(CType(txtInput.Text, Double), 2) Then
            FuncLib.ShowWaitDialog("Invalid Discount Amount. Only Allow Discount with 2 Decimal Place.", True, "")
            txtInput.Focus()
            Exit Sub
        End If

        'Discount Reason is MUST enter.
        If DefaultSetting.sIsForceDiscountReason = "Y" Then
            If cboReason.Text = "" Then
                FuncLib.ShowWaitDialog("Please Key in Discount Reason.", True, "")
                cboReason.Focus()
                Exit Sub
            End If
        End If

        ' A percentage is checked against the maximum discount once, before any row changes. An
        ' amount is checked per line further down, after it is converted to a percentage of that
        ' line.
        If cboType.SelectedIndex = 1 Then
            If FuncLib.ExceedMaxDiscount(CType(txtInput.Text, Decimal)) = True Then Exit Sub
        End If

        ' Header row of the sale. Its MAPPercent sets the minimum-margin floor used for each line
        ' below.
        Dim drMain As DataRow = CType(frmMain.BSAccsm.Current(), DataRowView).Row

        Try
            ' With no detail lines nothing is applied and the form stays open.
            If frmMain.BSAccsD.Count > 0 Then
                dRow = CType(frmMain.BSAccsD.Current(), DataRowView).Row
                Dim I As Integer

                ' The loop walks the binding source by its cursor: MoveFirst, then Count
                ' iterations reading Current. Every skip must call MoveNext before Continue For,
                ' otherwise the next pass would reprocess the same row.
                If rbAllItem.Checked = True Then
                    frmMain.BSAccsD.MoveFirst()
                    For I = 0 To frmMain.BSAccsD.Count - 1

                        dRow = CType(frmMain.BSAccsD.Current(), DataRowView).Row

                        dRow.BeginEdit()
                        If cboType.SelectedIndex = 0 Then
                            ' Zero-amount lines and lines marked NotAllowDiscount get no discount
                            ' value. They still fall through to the flag updates after this block.
                            If dRow("ItemAmount") <> 0 And dRow("NotAllowDiscount") <> "Y" Then

                                If dRow("sIsGstCom") = "Y" Then
                                    ' Converts the amount into a percentage of the line. For
                                    ' example, 5 off an ItemAmount of 50 gives 10.00. GST-com
                                    ' lines use round(UomQty × PriceInput, 2) as the base instead.
                                    dDiscount0 = stRound(CType(txtInput.Text / (Math.Round((dRow("UomQty") * dRow("PriceInput")), 2)) * 100, Decimal), 2)
                                Else
                                    dDiscount0 = stRound(CType(txtInput.Text / dRow("ItemAmount") * 100, Decimal), 2)
                                End If

                                'Validate User Discount below MAP Price ; Condition TRUE : Discount More than MAP Price
                                If FuncLib.ExceedMaxDiscount(CType(dDiscount0, Double)) = True Then Exit Sub


                                ' Line total after the amount is taken off: UomQty × PriceInput −
                                ' amount. It is compared with UomQty times the per-unit floor.
                                Dim PriceBeforeDisc0 As Decimal = CType(dRow("UomQty"), Double) * CType(dRow("PriceInput"), Double) - CType(txtInput.Text, Double)
                                Dim ItemPriceDefault0 As Decimal = dRow("ItemPriceDefault")
                                Dim COGS0 As Decimal = 0

                                ' Per-unit floor = PosCost / (1 − MAPPercent/100). For example,
                                ' PosCost 8 with MAPPercent 20 gives 8 / 0.8 = 10.00.
                                COGS0 = FuncLib.stRound(dRow("PosCost") / (1 - (drMain("MAPPercent") / 100)), 2)

                                ' Below the floor, the cashier must confirm and also hold access
                                ' right 10260. A No answer, or a missing right, skips only this
                                ' line.
                                If CType(PriceBeforeDisc0, Double) < (CType(dRow("UomQty"), Double) * CType(COGS0, Double)) Then
                                    If FuncLib.ShowConfirmDialog("Price below MAP Price." + Environment.NewLine + "Barcode :" + dRow("Barcode").ToString +
                                                        Environment.NewLine + " Apply Discount?") = Windows.Forms.DialogResult.Yes Then
                                        If Not FuncLib.CheckUserAccess("10260") Then
                                            frmMain.BSAccsD.MoveNext()
                                            Continue For
                                        End If
                                    Else
                                        frmMain.BSAccsD.MoveNext()
                                        Continue For
                                    End If
                                End If

                                'Test Promption is Lower Than Mininum Price
                                If CType(dRow("UomQty"), Double) * CType(dRow("MinimumPrice"), Double) > (CType(dRow("UomQty"), Double) * CType(dRow("PriceInput"), Double)) - CType(txtInput.Text, Double) Then
                                    ShowTrxDialog("Barcode :" + dRow("Barcode").ToString + Environment.NewLine + _
                                                 "Notes :" + dRow("Notes").ToString + Environment.NewLine + _
                                                 "Price Is Less Than Minimum Price.", True)
                                    'Check Access
                                    If FuncLib.CheckUserAccess("10069") = True Then
                                        ' A manual amount replaces every other discount on the
                                        ' line: card group, promo, PWP, mix-and-match and free
                                        ' quantity are all zeroed.
                                        dRow("DiscountUser") = CType(txtInput.Text, Double)
                                        dRow("CardGroupDiscount") = 0
                                        dRow("DiscountPromo") = 0
                                        dRow("DiscountPwp") = 0
                                        dRow("discountMixMatch") = 0
                                        dRow("FreeOneQty") = 0
                                        dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                                    End If
                                Else
                                    dRow("DiscountUser") = CType(txtInput.Text, Double)
                                    dRow("CardGroupDiscount") = 0
                                    dRow("DiscountPromo") = 0
                                    dRow("DiscountPwp") = 0
                                    dRow("discountMixMatch") = 0
                                    dRow("FreeOneQty") = 0
                                    dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                                End If

                            End If

                        Else

                            If dRow("ItemAmount") <> 0 And dRow("NotAllowDiscount") <> "Y" Then

                                ' New unit price for a percentage, based on the Price column:
                                ' PriceInput − round(Price × pct / 100, 2). For example, 20 at 10%
                                ' gives 20 − 2.00 = 18. It is compared per unit with the floor,
                                ' without UomQty.
                                Dim conNewPrice As Decimal = CType(dRow("PriceInput"), Double) - stRound(CType((dRow("Price") * CType(txtInput.Text, Double)) / 100, Decimal), 2)
                                Dim ItemPriceDefault0 As Decimal = dRow("ItemPriceDefault")
                                Dim COGS0 As Decimal = 0

                                'Validate User Discount below MAP Price ; Condition TRUE : Discount More than MAP Price

                                COGS0 = FuncLib.stRound(dRow("PosCost") / (1 - (drMain("MAPPercent") / 100)), 2)
                                If conNewPrice < COGS0 Then
                                    If FuncLib.ShowConfirmDialog("Price below MAP Price." + Environment.NewLine + "Barcode :" + dRow("Barcode").ToString +
                                                    Environment.NewLine + " Apply Discount?") = Windows.Forms.DialogResult.Yes Then
                                        If Not FuncLib.CheckUserAccess("10260") Then
                                            frmMain.BSAccsD.MoveNext()
                                            Continue For
                                        End If
                                    Else
                                        frmMain.BSAccsD.MoveNext()
                                        Continue For
                                    End If
                                End If

                                'Test Promption is Lower Than Mininum Price
                                If CType(dRow("MinimumPrice"), Double) > CType(dRow("PriceInput"), Double) - stRound(CType((dRow("Price") * CType(txtInput.Text, Double)) / 100, Decimal), 2) Then
                                    ShowTrxDialog("Barcode :" + dRow("Barcode").ToString + Environment.NewLine + _
                                                "Notes :" + dRow("Notes").ToString + Environment.NewLine + _
                                                "Price Is Less Than Minimum Price.", True)
                                    'Check Access
                                    If FuncLib.CheckUserAccess("10069") = True Then
                                        If dRow("sIsGSTCom") = "Y" Then
                                            ' Percentage discount on GST-com lines:
                                            ' round(round(UomQty, 4) × PriceWGST × pct / 100, 2).
                                            ' Other lines use round(ItemAmount × pct / 100, 2), so
                                            ' 45 at 10% gives 4.50.
                                            dRow("DiscountUser") = stRound(stRound(CType(dRow("UomQTY"), Double), 4) * (dRow("PriceWGST") * CType(txtInput.Text, Double) / 100), 2)
                                        Else
                                            dRow("DiscountUser") = stRound((dRow("ItemAmount") * CType(txtInput.Text, Double)) / 100, 2)
                                        End If

                                        dRow("CardGroupDiscount") = 0
                                        dRow("DiscountPromo") = 0
                                        dRow("DiscountPwp") = 0
                                        dRow("discountMixMatch") = 0
                                        dRow("FreeOneQty") = 0
                                        dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                                    End If
                                Else
                                    If dRow("sIsGSTCom") = "Y" Then
                                        dRow("DiscountUser") = stRound(stRound(CType(dRow("UomQTY"), Double), 4) * (dRow("PriceWGST") * CType(txtInput.Text, Double) / 100), 2)
                                    Else
                                        dRow("DiscountUser") = stRound((dRow("ItemAmount") * CType(txtInput.Text, Double)) / 100, 2)
                                    End If

                                    dRow("CardGroupDiscount") = 0
                                    dRow("DiscountPromo") = 0
                                    dRow("DiscountPwp") = 0
                                    dRow("discountMixMatch") = 0
                                    dRow("FreeOneQty") = 0
                                    dRow("ItemDiscValue") = CType(txtInput.Text, Double)

                                    'If Discount is Negative. Reset this to Positive
                                    If CType(dRow("DiscountUser"), Double) < 0 Then
                                        dRow("DiscountUser") = dRow("DiscountUser") * -1
                                    End If
                                End If
                            End If
                        End If

                        ' These flags are set for every line the loop reaches, including
                        ' zero-amount and NotAllowDiscount lines. IsDiscPrice marks amount ("Y")
                        ' versus percentage ("N").
                        If cboType.SelectedIndex = 0 Then
                            dRow("IsDiscPrice") = "Y"
                        Else
                            dRow("IsDiscPrice") = "N"
                        End If

                        ' A typed discount stores an empty code. A preset button stores its
                        ' AcDiscountCode.
                        If FDiscountByInput = True Then
                            dRow("AcDiscountCode") = String.Empty
                        Else
                            dRow("AcDiscountCode") = SelectedDiscountCode
                        End If

                        dRow("IsManualDiscount") = "Y"

                        ' Refund lines are also marked as a manual price change.
                        If dRow("IsRefund") = "Y" Then
                            dRow("IsManualChangePrice") = "Y"
                        End If

                        dRow.EndEdit()

                        ' Totals are recalculated after each line, not once at the end.
                        Call frmMain.CalDetail()

                        ' Unlike the single-line path, this loop writes no Reason, applies no
                        ' GST-inclusive adjustment and does not call UpdateAcCSDCheckTable.
                        frmMain.BSAccsD.MoveNext()

                    Next

                Else

                    If cboType.SelectedIndex = 0 Then
                        ' The single-line path checks only for a zero amount. NotAllowDiscount is
                        ' not checked here.
                        If dRow("ItemAmount") <> 0 Then

                            If dRow("sIsGstCom") = "Y" Then
                                dDiscount0 = stRound(CType(txtInput.Text / (Math.Round((dRow("UomQty") * dRow("PriceInput")), 2)) * 100, Decimal), 2)
                            Else
                                dDiscount0 = stRound(CType(txtInput.Text / dRow("ItemAmount") * 100, Decimal), 2)
                            End If

                            'Validate User Discount below MAP Price ; Condition TRUE : Discount More than MAP Price
                            If FuncLib.ExceedMaxDiscount(CType(dDiscount0, Double)) = True Then Exit Sub

                            Dim PriceBeforeDisc As Decimal = CType(dRow("UomQty"), Double) * CType(dRow("PriceInput"), Double) - CType(txtInput.Text, Double)
                            Dim ItemPriceDefault As Decimal = dRow("ItemPriceDefault")
                            Dim COGS As Decimal = 0

                            COGS = FuncLib.stRound(dRow("PosCost") / (1 - (drMain("MAPPercent") / 100)), 2)

                            If CType(PriceBeforeDisc, Double) < (CType(dRow("UomQty"), Double) * CType(COGS, Double)) Then
                                If FuncLib.ShowConfirmDialog("Price below MAP Price." + Environment.NewLine + "Barcode :" + dRow("Barcode").ToString +
                                                    Environment.NewLine + " Apply Discount?") = Windows.Forms.DialogResult.Yes Then
                                    ' On the single line, refusing the confirmation or lacking
                                    ' right 10260 abandons the whole OK and leaves the form open.
                                    If Not FuncLib.CheckUserAccess("10260") Then Exit Sub
                                Else
                                    Exit Sub
                                End If
                            End If

                            If CType(dRow("UomQty"), Double) * CType(dRow("MinimumPrice"), Double) > (CType(dRow("UomQty"), Double) * CType(dRow("PriceInput"), Double)) - CType(txtInput.Text, Double) Then
                                ShowTrxDialog("Barcode :" + dRow("Barcode").ToString + Environment.NewLine + _
                                             "Notes :" + dRow("Notes").ToString + Environment.NewLine + _
                                             "Price Is Less Than Minimum Price.", True)
                                'Check Access
                                If FuncLib.CheckUserAccess("10069") = True Then
                                    dRow("DiscountUser") = CType(txtInput.Text, Double)
                                    dRow("CardGroupDiscount") = 0
                                    dRow("DiscountPromo") = 0
                                    dRow("DiscountPwp") = 0
                                    dRow("discountMixMatch") = 0
                                    dRow("FreeOneQty") = 0
                                    dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                                End If
                            Else
                                dRow("DiscountUser") = CType(txtInput.Text, Double)
                                dRow("CardGroupDiscount") = 0
                                dRow("DiscountPromo") = 0
                                dRow("DiscountPwp") = 0
                                dRow("discountMixMatch") = 0
                                dRow("FreeOneQty") = 0
                                dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                            End If
                        End If
                        ' Set even when the line amount is zero and nothing else was written.
                        dRow("IsDiscPrice") = "Y"
                    Else

                        ' The single-line floor check uses PriceInput as the base, where the
                        ' all-lines loop uses Price. For example, PriceInput 20 at 15% gives 20 −
                        ' 3.00 = 17.
                        Dim conNewPrice As Decimal = CType(dRow("PriceInput"), Double) - stRound(CType((dRow("PriceInput") * CType(txtInput.Text, Double)) / 100, Decimal), 2)
                        Dim ItemPriceDefault As Decimal = dRow("ItemPriceDefault")
                        Dim COGS As Decimal = 0

                        COGS = FuncLib.stRound(dRow("PosCost") / (1 - (drMain("MAPPercent") / 100)), 2)

                        If conNewPrice < COGS Then
                            If FuncLib.ShowConfirmDialog("Price below MAP Price." + Environment.NewLine + "Barcode :" + dRow("Barcode").ToString +
                                                    Environment.NewLine + " Apply Discount?") = Windows.Forms.DialogResult.Yes Then
                                If Not FuncLib.CheckUserAccess("10260") Then Exit Sub
                            Else
                                Exit Sub
                            End If
                        End If

                        'Test Promption is Lower Than Mininum Price
                        If CType(dRow("MinimumPrice"), Double) > CType(dRow("PriceInput"), Double) - stRound(CType((dRow("PriceInput") * CType(txtInput.Text, Double)) / 100, Decimal), 2) Then
                            ShowTrxDialog("Barcode :" + dRow("Barcode").ToString + Environment.NewLine +
                                "Notes :" + dRow("Notes").ToString + Environment.NewLine +
                                "Price Is Less Than Minimum Price.", True)

                            'Check Access
                            If FuncLib.CheckUserAccess("10069") = True Then
                                If dRow("sIsGSTCom") = "Y" Then
                                    dRow("DiscountUser") = stRound(stRound(CType(dRow("UomQTY"), Double), 4) * (dRow("PriceWGST") * CType(txtInput.Text, Double) / 100), 2)
                                Else
                                    dRow("DiscountUser") = stRound((dRow("ItemAmount") * CType(txtInput.Text, Double)) / 100, 2)
                                End If


                                dRow("CardGroupDiscount") = 0
                                dRow("DiscountPromo") = 0
                                dRow("DiscountPwp") = 0
                                dRow("discountMixMatch") = 0
                                dRow("FreeOneQty") = 0
                                dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                            End If
                        Else

                            If dRow("sIsGSTCom") = "Y" Then
                                dRow("DiscountUser") = stRound(stRound(CType(dRow("UomQTY"), Double), 4) * (dRow("PriceWGST") * CType(txtInput.Text, Double) / 100), 2)
                            Else
                                dRow("DiscountUser") = stRound((dRow("ItemAmount") * CType(txtInput.Text, Double)) / 100, 2)
                            End If

                            dRow("CardGroupDiscount") = 0
                            dRow("DiscountPromo") = 0
                            dRow("DiscountPwp") = 0
                            dRow("discountMixMatch") = 0
                            dRow("FreeOneQty") = 0
                            dRow("ItemDiscValue") = CType(txtInput.Text, Double)
                        End If

                        ' Here the sign flip runs after both branches, so a negative discount is
                        ' always stored as positive.
                        If CType(dRow("DiscountUser"), Double) < 0 Then
                            dRow("DiscountUser") = dRow("DiscountUser") * -1
                        End If

                        dRow("IsDiscPrice") = "N"

                    End If

                    If FDiscountByInput = True Then
                        dRow("AcDiscountCode") = String.Empty
                    Else
                        dRow("AcDiscountCode") = SelectedDiscountCode
                    End If

                    ' The reason is stored only on this path.
                    dRow("Reason") = cboReason.Text

                    'GST Malaysia Adjustment (Discount)
                    If chkDiscountIncludeGST.Checked Then
                        dRow("DiscountUser") = FuncLib.stRound(CType(dRow("DiscountUser"), Double) /
                                                           (CType(dRow("fGSTRate"), Decimal) + 100) * 100, 2)
                    End If

                    dRow("IsManualDiscount") = "Y"

                    If dRow("IsRefund") = "Y" Then
                        dRow("IsManualChangePrice") = "Y"
                    End If

                    dRow.EndEdit()

                    Call frmMain.CalDetail()

                    ' With incomplete sales kept by setting, the detail lines are saved to the
                    ' check table after the change.
                    If DefaultSetting.sKeepIncompleteSales = "Y" Then
                        If frmMain.BSAccsD.Count > 0 Then
                            Call frmMain.UpdateAcCSDCheckTable()
                        End If
                    End If

                End If

                ' Disposing closes the dialog. DiscTypeButtonClick relies on IsDisposed afterwards
                ' to see that the discount went through.
                MyBase.Dispose()

            End If

        Catch ex As Exception
            ' Any exception while editing rows is reported with code 50021. The form stays open.
            FuncLib.CatchError(50021,
                      "Error Setting Discount.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Takes the value from the sender's Tag, forces percentage mode and runs the OK path at once.
    ''' The sender must be a standard Button.
    ''' </summary>
    Private Sub btn10_Click(sender As Object, e As EventArgs)
        Dim b = DirectCast(sender, Button)
        txtInput.Text = b.Tag.ToString
        cboType.SelectedIndex = 1
        btnOK_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Enter submits, and Up or Down switch between the Utility.DiscountType values for amount and
    ''' percent. Shift+5, which types '%' on a US layout, also selects percent.
    ''' </summary>
    Private Sub txtInput_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        ElseIf e.KeyCode = Keys.Up Then
            cboType.SelectedIndex = Utility.DiscountType.Amount
        ElseIf e.KeyCode = Keys.Down Then
            cboType.SelectedIndex = Utility.DiscountType.Percent
        ElseIf e.KeyCode = Keys.D5 Then
            If Control.ModifierKeys = Keys.Shift Then
                cboType.SelectedIndex = Utility.DiscountType.Percent
            End If
        End If
    End Sub

    Private Sub txtInput_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInput.Validating
        ' Replaces the entry with whatever FuncLib.CheckIsNumeric returns before focus leaves the
        ' box.
        txtInput.Text = FuncLib.CheckIsNumeric(txtInput.Text)
    End Sub

    Private Sub txtInput_TextChanged(sender As Object, e As EventArgs) Handles txtInput.TextChanged
        ' Pulls focus back to the entry after each keypad click changes the text, so Enter and the
        ' arrow keys keep working.
        txtInput.Focus()
    End Sub

    Private Sub frmDiscount_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus starts on the reason combo when reasons are forced, otherwise on the entry.
        If DefaultSetting.sIsForceDiscountReason = "Y" Then
            cboReason.Focus()
        Else
            txtInput.Focus()
        End If
        ' Reads the current line only to decide whether the GST-inclusive checkbox is offered.
        ' dRow is assigned again in btnOK_Click.
        If frmMain.BSAccsD.Count > 0 Then
            dRow = CType(frmMain.BSAccsD.Current(), DataRowView).Row
            If GstMalaysia.Instance().GSTEnableAndEffective Then
                If dRow("sIsGSTCom").ToString <> "Y" Then
                    chkDiscountIncludeGST.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one button per active AcDiscount row for the given scope. "BILL" excludes rows whose
    ''' DisplayType is ITEM, and "ITEM" excludes BILL rows, so shared rows appear in both. Only
    ''' these two values are passed in the shown code.
    ''' </summary>
    Private Sub LoadDiscountTypeButton(ByVal DiscountType As String)
        ' Despite its name, this sets buttons per row: 3 columns, then wrap. Each step moves x by
        ' Width + 10 and y by Height + 10.
        Dim MaxRowsPerColumn As Integer = 3
        Dim RowCounter As Integer = 0
        Dim ColumnCounter As Integer = 1
        Dim sql As String = ""

        Dim DtData As New DataTable

        If DiscountType = "BILL" Then
            sql = "Select AcDiscountCode, AcDiscountDesc, DiscountType, DiscountValue, DisplaySeq, DisplayButtonBgColor, Visible,DisplayButtonText, DisplayButtonImage " +
                  "From AcDiscount Where Active='Y' and DisplayType <> 'ITEM' " +
                  "Order By DisplaySeq, AcDiscountCode"
        ElseIf DiscountType = "ITEM" Then
            sql = "Select AcDiscountCode, AcDiscountDesc, DiscountType, DiscountValue, DisplaySeq, DisplayButtonBgColor, Visible,DisplayButtonText, DisplayButtonImage " +
                  "From AcDiscount Where Active='Y' and DisplayType <> 'BILL' " +
                  "Order By DisplaySeq, AcDiscountCode"
        End If
        DtData = FuncLib.OpenSql(sql)

        For Each dRow As DataRow In DtData.Rows
            iDiscTypeBtnCount = iDiscTypeBtnCount + 1
            ReDim Preserve DiscTypeBtn(iDiscTypeBtnCount)
            DiscTypeBtn(iDiscTypeBtnCount - 1) = New DiscountTypeButton
            With DiscTypeBtn(iDiscTypeBtnCount - 1)
                ' Each button carries its display text, type, value and code. DiscTypeButtonClick
                ' reads these when it is clicked.
                .Name = "DiscTypeBtn" + CType(iDiscTypeBtnCount, String)
                .Text = dRow.Item("DisplayButtonText")
                .DisplayText = dRow.Item("DisplayButtonText")
                .DiscountType = dRow.Item("DiscountType")
                .DiscountValue = CDbl(dRow.Item("DiscountValue"))
                .DiscountCode = dRow.Item("AcDiscountCode")
                .Height = 48
                .Width = 124

                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' A stored image (byte array) is decoded through a MemoryStream and replaces the
                ' caption. Otherwise DisplayButtonBgColor is read as an ARGB integer and drawn
                ' over the white box resource.
                If IsDBNull(dRow.Item("DisplayButtonImage")) = False Then
                    .DisplayImage = dRow.Item("DisplayButtonImage")
                    Dim btnImage As Image
                    Dim ms As New IO.MemoryStream(.DisplayImage)
                    btnImage = Image.FromStream(ms)
                    .Text = String.Empty

                    .Appearance.BackColor = Color.Transparent
                    .Appearance.Options.UseImage = True
                    .BackgroundImage = btnImage
                    .BackgroundImageLayout = ImageLayout.Stretch
                Else
                    .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
                    .Appearance.BackColor = Color.FromArgb(dRow.Item("DisplayButtonBgColor"))
                    .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                    .BackColor = Color.FromArgb(dRow.Item("DisplayButtonBgColor"))
                    .BackgroundImage = My.Resources.whitebox342x80_border
                    .BackgroundImageLayout = ImageLayout.Stretch

                    .PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
                End If

                ' Hidden rows still get a button and a grid position, so they leave gaps in the
                ' layout.
                .Visible = dRow.Item("Visible").Equals("Y")
                .Font = New Font("Arial", 14, FontStyle.Bold)
                .ForeColor = Color.Black

                ' x = (column − 1) × 134 + 5 and y = row × 58 + 10. For example, the 4th button is
                ' at column 1, row 1, which gives (5, 68).
                .Location = New Point((ColumnCounter - 1) * (.Width + 10) + If(ColumnCounter - 1 = 0, 5, 5),
                                      (RowCounter * (.Height + 10) + If(RowCounter = 0, 10, 10)))
            End With

            AddHandler DiscTypeBtn(iDiscTypeBtnCount - 1).Click, AddressOf DiscTypeButtonClick

            pnlDiscountType.Controls.AddRange(New Control() {DiscTypeBtn(iDiscTypeBtnCount - 1)})

            ' After the 3rd column the counter resets to 1 and the row advances.
            If ColumnCounter Mod MaxRowsPerColumn = 0 Then
                ColumnCounter = 1
                RowCounter = RowCounter + 1
            Else
                ColumnCounter = ColumnCounter + 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Applies a preset: it fills the entry with its value, marks the entry as non-typed and stores
    ''' the code. A type of "%" selects percentage mode and anything else selects amount, then the
    ''' normal OK path runs.
    ''' </summary>
    Private Sub DiscTypeButtonClick(sender As Object, e As EventArgs)
        Dim Ds = DirectCast(sender, DiscountTypeButton)

        txtInput.Text = CStr(Ds.DiscountValue)
        FDiscountByInput = False
        FSelectedDiscountCode = Ds.DiscountCode
        FSelectedDiscountType = Ds.DiscountType
        FSelectedDiscountValue = CDec(Ds.DiscountValue)
        If Ds.DiscountType.Equals("%") Then
            cboType.SelectedIndex = 1
        Else
            cboType.SelectedIndex = 0
        End If

        btnOK_Click(Nothing, Nothing)
        ' If OK left the form open, the flag is restored so a later typed entry does not carry
        ' this preset's code.
        If Not IsDisposed Then FDiscountByInput = True
    End Sub

    Private Sub txtInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInput.KeyPress
        ' Codes 48 to 57, backspace and a single '.' (46) pass. Everything else, including
        ' '-', is dropped.
        If txtInput.Text.Contains(".") And Asc(e.KeyChar) = 46 Then
            e.Handled = True
        ElseIf (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
            ' Keys.Back has the value 8, the backspace character code, so the comparison with Asc
            ' works.
            If Asc(e.KeyChar) <> Keys.Back Then ' allow BackSpace
                If Asc(e.KeyChar) <> 46 Then
                    e.Handled = True 'do not allow   
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closes the dialog without applying anything.
        MyBase.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Discount", False)
    End Sub

    ''' <summary>
    ''' Runs whenever this radio is checked or unchecked. Each run disposes the old preset buttons,
    ''' empties the panel and loads the ITEM presets. Errors are reported instead of raised.
    ''' </summary>
    Private Sub rbThisItem_CheckedChanged(sender As Object, e As EventArgs) Handles rbThisItem.CheckedChanged
        If rbThisItem.Checked = True Then
            rbThisItem.ForeColor = Color.FromName("White")
        Else
            rbThisItem.ForeColor = Color.FromArgb(144, 156, 182)
        End If
        Try
            ClearDiscountButtons(True)
            pnlDiscountType.Controls.Clear()
            LoadDiscountTypeButton("ITEM")
        Catch ex As Exception
            FuncLib.CatchError(0, "Error LoadDiscountTypeButton", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the single-line handler, but it loads the BILL presets.
    ''' </summary>
    Private Sub rbAllItem_CheckedChanged(sender As Object, e As EventArgs) Handles rbAllItem.CheckedChanged
        If rbAllItem.Checked = True Then
            rbAllItem.ForeColor = Color.FromName("White")
        Else
            rbAllItem.ForeColor = Color.FromArgb(144, 156, 182)
        End If
        Try
            ClearDiscountButtons(True)
            pnlDiscountType.Controls.Clear()
            LoadDiscountTypeButton("BILL")
        Catch ex As Exception
            FuncLib.CatchError(0, "Error LoadDiscountTypeButton", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing unless asked to dispose. It disposes each created button and sets every slot to
    ''' Nothing, but the array keeps its length.
    ''' </summary>
    Public Sub ClearDiscountButtons(Optional ByVal IsDisposeButton As Boolean = False)
        If IsDisposeButton = True Then
            If DiscTypeBtn.Length > 0 Then
                For Each b As DiscountTypeButton In DiscTypeBtn
                    If b IsNot Nothing Then b.Dispose()
                Next
                Array.Clear(DiscTypeBtn, 0, DiscTypeBtn.Length)
            End If
        End If
    End Sub

End Class
