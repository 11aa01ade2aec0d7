' A bill-level discount dialog for the current bill. The cashier types an amount or percentage on
' the keypad, or taps a preset button loaded from the AcDiscount table. btnOK_Click checks the
' value against the detail rows in frmMain.BSAccsD and the master row in frmMain.BSAccsm. If the
' checks pass, it writes the discount amount and code into frmPayment and the reason onto the
' master row, then disposes the form. Preset clicks and btn10_Click set txtInput and cboType first
' and then call btnOK_Click directly, so those two controls must be set before that call.
Imports TouchFNB.Promotion

Public Class frmTotalDiscount

    ''' <summary>
    ''' Holds the preset buttons created in LoadDiscountTypeButton; the buttons stay on screen
    ''' through pnlDiscountType.Controls.
    ''' </summary>
    Private DiscTypeBtn() As DiscountTypeButton
    Private FSelectedDiscountType As String
    Private FSelectedDiscountValue As Decimal
    Private FSelectedDiscountCode As String

    ''' <summary>
    ''' True while the value comes from the keypad and False after a preset click; btnOK_Click uses
    ''' it to either clear frmPayment.DiscountCode or send SelectedDiscountCode.
    ''' </summary>
    Private FDiscountByInput As Boolean = True

    Public Property SelectedDiscountType() As String
        Get
            Return FSelectedDiscountType
        End Get
        Set(ByVal value As String)
            FSelectedDiscountType = value
        End Set
    End Property

    Public Property SelectedDiscountValue() As Decimal
        Get
            Return FSelectedDiscountValue
        End Get
        Set(ByVal value As Decimal)
            FSelectedDiscountValue = value
        End Set
    End Property

    Public Property SelectedDiscountCode() As String
        Get
            Return FSelectedDiscountCode
        End Get
        Set(ByVal value As String)
            FSelectedDiscountCode = value
        End Set
    End Property


    ''' <summary>
    ''' Discards the dialog without writing anything to frmPayment or the bill.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClear.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' cboType index 0 means an amount and index 1 means a percentage, matching the two branches in
    ''' btnOK_Click. When sUseDefaultDiscount is "Y", plDiscount is disabled.
    ''' </summary>
    Private Sub frmDiscount_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.AcDiscountReasonTableAdapter.Fill(Me.LookUpDataSet.AcDiscountReason)
        Me.cboType.SelectedIndex = 0
        Me.cboReason.SelectedIndex = -1
        If DefaultSetting.sUseDefaultDiscount = "Y" Then
            plDiscount.Enabled = False
        End If

        ' If building the preset buttons fails, the error is reported and loading goes on, so the
        ' keypad and reason list still work.
        Try
            pnlDiscountType.Controls.Clear()
            LoadDiscountTypeButton()
        Catch ex As Exception
            FuncLib.CatchError(0, "Error LoadDiscountTypeButton", ex.Message)
        End Try


        ' The list is cleared before it is refilled so entries are not repeated; reasons appear in
        ' DisplaySeq order.
        cboReason.Properties.Items.Clear()
        Dim dtCbo As DataTable = FuncLib.OpenSql("Select AcDiscountReasonDesc From AcDiscountReason order by DisplaySeq")
        If dtCbo.Rows.Count > 0 Then
            For Each dr As DataRow In dtCbo.Rows
                cboReason.Properties.Items.Add(dr("AcDiscountReasonDesc").ToString)
            Next
        End If

    End Sub


    ''' <summary>
    ''' Each digit or dot appends its caption and switches back to amount mode as manual input.
    ''' Because of this, the percent button must be pressed after the digits: pressing 1, 0 and then
    ''' percent gives 10%.
    ''' </summary>
    Private Sub btn0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn1.Click, btnDot.Click, btn0.Click
        Dim btn As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)

        Me.txtInput.Text &= btn.Text()
        cboType.SelectedIndex = 0
        FDiscountByInput = True
    End Sub

    ''' <summary>
    ''' Removes the last character and marks the value as manual input again.
    ''' </summary>
    Private Sub btnBackSpace_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBackSpace.Click
        If Len(Me.txtInput.Text) > 0 Then
            Me.txtInput.Text = Mid(Me.txtInput.Text, 1, Len(Me.txtInput.Text) - 1)
            FDiscountByInput = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Dim FbsPromotion As New UpdatePromotionType
        Dim AcCSDiscount As Decimal
        Dim AcCSPAmount As Decimal
        Dim DiscP As Decimal
        Dim ItemDisc As Decimal


        ' The required-reason check runs before any parsing, so an empty reason blocks even a
        ' valid amount.
        If DefaultSetting.sIsForceDiscountReason = "Y" Then
            If cboReason.Text = "" Then
                FuncLib.ShowWaitDialog("Please Key in Discount Reason.", True, "")
                cboReason.Focus()
                Exit Sub
            End If
        End If

        ' An empty entry becomes 0, so pressing OK with nothing typed applies a zero discount.
        If Me.txtInput.Text = "" Then
            Me.txtInput.Text = "0"
        End If

        If Not IsNumeric(Me.txtInput.Text) Then
            FuncLib.ShowWaitDialog("Invalid Discount Amount.", True, "")
            Me.txtInput.Focus()
            Exit Sub
        End If

        ' The value is compared with FuncLib.stRound of itself to 2 places; any difference rejects
        ' the input.
        If CDbl(Me.txtInput.Text) <> FuncLib.stRound(CDbl(Me.txtInput.Text), 2) Then
            FuncLib.ShowWaitDialog("Invalid Discount Amount. Only Allow Discount with 2 Decimal Place.", True, "")
            Me.txtInput.Focus()
            Exit Sub
        End If


        Dim i As Integer
        AcCSDiscount = 0
        AcCSPAmount = 0

        ' Walks every detail row through Current and MoveNext, adding up existing user discounts
        ' and item amounts. This leaves the binding source positioned at the last row.
        frmMain.BSAccsD.MoveFirst()

        Dim BDr As DataRow

        For i = 0 To frmMain.BSAccsD.Count - 1
            BDr = CType(frmMain.BSAccsD.Current, DataRowView).Row
            AcCSDiscount += BDr.Item("DiscountUser")
            AcCSPAmount += BDr.Item("ItemAmount")
            frmMain.BSAccsD.MoveNext()
        Next

        ' Stops on a zero total before the percentage divisions below.
        If AcCSPAmount = 0 Then
            FuncLib.ShowWaitDialog("No Amount to Discount.", True, "")
            Exit Sub
        End If

        Dim DrAccsM As DataRow
        DrAccsM = CType(frmMain.BSAccsm.Current, DataRowView).Row

        ' Amount mode: the new amount plus the existing user discounts is turned into a percentage
        ' of the item total. For example, existing 5 plus input 10 on a total of 150 gives 10.00,
        ' and ExceedMaxDiscount decides whether that is allowed.
        If Me.cboType.SelectedIndex = 0 Then 'discount $
            DiscP = FuncLib.stRound((((AcCSDiscount + CDec(Me.txtInput.Text)) / AcCSPAmount) * 100), 2)
            If FuncLib.ExceedMaxDiscount(CDbl(DiscP)) Then
                Exit Sub
            End If
            frmPayment.txtDiscount.Text = Me.txtInput.Text

            If FDiscountByInput Then
                frmPayment.DiscountCode = String.Empty
            Else
                frmPayment.DiscountCode = SelectedDiscountCode
            End If


            ' Both branches make this same call after setting the discount in frmPayment.
            FbsPromotion.DeletePromotionType(9999, "")

        Else 'discount %
            ' Percentage mode takes the master Amount as its base. When sBillDiscExclItemDisc is
            ' "Y", the ChkNotAllowDisc total is subtracted first: Amount 200, excluded 50 and 10%
            ' give 15.00.
            If DefaultSetting.sBillDiscExclItemDisc = "Y" Then
                ItemDisc = FuncLib.stRound((CDbl(DrAccsM("Amount")) - CDbl(ChkNotAllowDisc())) * CDbl(Me.txtInput.Text) / 100, 2) 'amount should - extra
            Else
                ItemDisc = FuncLib.stRound(CDbl(DrAccsM("Amount")) * CDbl(Me.txtInput.Text) / 100, 2)
            End If
            DiscP = FuncLib.stRound(((AcCSDiscount + ItemDisc) / AcCSPAmount) * 100, 2)
            If FuncLib.ExceedMaxDiscount(CDbl(DiscP)) Then
                Exit Sub
            End If

            ' frmPayment always receives a money amount, even when the input was a percentage.
            frmPayment.txtDiscount.Text = ItemDisc

            If FDiscountByInput Then
                frmPayment.DiscountCode = String.Empty
            Else
                frmPayment.DiscountCode = SelectedDiscountCode
            End If


            FbsPromotion.DeletePromotionType(9999, "")

        End If

        ' The reason is written only once every check has passed.
        DrAccsM.Item("Reason") = cboReason.Text
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Treats the button's Tag as a percentage and submits it at once through btnOK_Click.
    ''' </summary>
    Private Sub btn10_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim btn As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)

        Me.txtInput.Text = btn.Tag.ToString()
        Me.cboType.SelectedIndex = 1

        Me.btnOK_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Switches to percentage without touching the typed text.
    ''' </summary>
    Private Sub btnPercent_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPercent.Click
        cboType.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Lays the buttons out three per row. x = (ColCount-1)*134+5 and y = RowCount*58+10, with
    ''' RowCount starting at 1. So the first button sits at (5,68) and the fourth at (5,126).
    ''' </summary>
    Private Sub LoadDiscountTypeButton()
        Dim DiscNum As Integer = 3  'Number of Discount Button per Col
        Dim RowCount As Integer = 1
        Dim ColCount As Integer = 1
        ' Static, so the count and the generated button names keep growing if this runs again on
        ' the same form.
        Static posCount As Integer
        Dim dtDisc As New DataTable

        ' Only active discounts whose DisplayType is not ITEM are loaded, ordered by DisplaySeq
        ' and then code.
        dtDisc = FuncLib.OpenSql("Select AcDiscountCode, AcDiscountDesc, DiscountType, DiscountValue, DisplaySeq, DisplayButtonBgColor, Visible,DisplayButtonText From AcDiscount Where Active='Y' and DisplayType <> 'ITEM' Order By DisplaySeq, AcDiscountCode")
        For Each dr As DataRow In dtDisc.Rows
            posCount += 1

            ReDim DiscTypeBtn(posCount)

            DiscTypeBtn(posCount - 1) = New DiscountTypeButton
            With DiscTypeBtn(posCount - 1)
                .Name = "DiscTypeBtn" & posCount
                .Text = dr("DisplayButtonText")
                .DiscountType = dr("DiscountType")
                .DiscountValue = dr("DiscountValue")
                .DiscountCode = dr("AcDiscountCode")
                .Height = 48
                .Width = 124
                .Appearance.BackColor = Color.FromName("Transparent")
                .Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap

                .ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                ' A preset button is shown only when its Visible column is "Y".
                .Visible = dr("Visible").Equals("Y")

                .BackColor = Color.FromArgb(45, 90, 183)

                .BackgroundImage = My.Resources.whitebox342x80_border

                .BackgroundImageLayout = ImageLayout.Stretch
                .PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
                .Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
                .ForeColor = Color.FromArgb(46, 90, 177)

                .Location = New System.Drawing.Point((ColCount - 1) * (.Width + 10) + If((ColCount - 1) = 0, 5, 5), (RowCount) * (.Height + 10) + If(RowCount = 0, 10, 10))
            End With


            AddHandler DiscTypeBtn(posCount - 1).Click, AddressOf DiscTypeButtonClick

            pnlDiscountType.Controls.AddRange(New System.Windows.Forms.Control() {DiscTypeBtn(posCount - 1)})
            If ColCount Mod DiscNum = 0 Then
                ColCount = 1
                RowCount += 1
            Else
                ColCount += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the preset's value, code and type into the form. A "%" type selects percentage mode
    ''' and any other type selects amount mode, and the preset is then applied at once through
    ''' btnOK_Click.
    ''' </summary>
    Private Sub DiscTypeButtonClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim btn As DiscountTypeButton = CType(sender, DiscountTypeButton)

        Me.txtInput.Text = btn.DiscountValue
        FDiscountByInput = False
        FSelectedDiscountCode = btn.DiscountCode
        FSelectedDiscountType = btn.DiscountType
        FSelectedDiscountValue = btn.DiscountValue


        If btn.DiscountType.Equals("%") Then
            Me.cboType.SelectedIndex = 1
        Else
            Me.cboType.SelectedIndex = 0
        End If

        Me.btnOK_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Adds up ItemTotal for detail rows that already carry a Discount or are flagged
    ''' NotAllowDiscount. Any exception returns 0, which means nothing is excluded from the base.
    ''' </summary>
    Private Function ChkNotAllowDisc() As Decimal
        Try
            Dim AddAmt As Decimal = 0
            Dim dr() As DataRow = frmMain.FNBDataSet.Tables("AcCSD").Select("Discount<> 0 or NotAllowDiscount = 'Y' ")

            For Each dr_ As DataRow In dr
                AddAmt = AddAmt + CDec(dr_("ItemTotal"))
            Next
            Return AddAmt

        Catch ex As Exception
            Return 0
        End Try

    End Function
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' When a reason is required, focus starts on the reason box; otherwise it starts on the
    ''' amount.
    ''' </summary>
    Private Sub frmTotalDiscount_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If DefaultSetting.sIsForceDiscountReason = "Y" Then
            Me.cboReason.Focus()
        Else
            Me.txtInput.Focus()
        End If

    End Sub
End Class
