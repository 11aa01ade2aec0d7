' Lets the cashier type a new price on a touch keypad for the detail row selected in frmMain.
' Keypad buttons and typed keys build the text in txtInput, and OK (or Enter) checks it, tests it
' against a MAP floor worked out from cost, and writes it into the row. The row is either given
' the new price or kept at its default price with the difference booked as a discount. It reads
' frmMain.BSAccsm for the header row and frmMain.BSAccsD for the detail row, then calls
' frmMain.CalDetail to recompute.
Imports DevExpress.XtraEditors.Controls

Public Class frmPrice
    Public dRow As DataRow

    Public Sub New()
        InitializeComponent()
        ' This parses as (sSysTheme = "Default") = False, so the custom theme applies to any theme
        ' other than "Default".
        If sSysTheme = "Default" = False Then
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        Me.BackColor = GetThemeColor(Coloring.TopMainPanel)
        PanelControl1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        plNumber.BackColor = GetThemeColor(Coloring.PanelType1)
        btnOK.BackgroundImage = My.Resources.A5Greenbox112x180
        btnBackSpace.BackgroundImage = My.Resources.graybox112x180
    End Sub


    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Me.Close()
    End Sub

    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btnDot.Click, btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn1.Click, btn0.Click
        Dim btn As DevExpress.XtraEditors.SimpleButton = CType(sender, DevExpress.XtraEditors.SimpleButton)
        ' Code 46 is the dot, so a second decimal point is ignored while digits are always
        ' appended.
        If txtInput.Text.Contains(".") And Asc(btn.Text) = 46 Then Exit Sub
        txtInput.Text = txtInput.Text + btn.Text
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Empty input closes the dialog and leaves the row unchanged.
        If txtInput.Text = "" Then
            Me.Dispose()
            Exit Sub
        End If

        Dim decPrice As Decimal
        Dim decMapPrice As Decimal
        ' The text must equal its own value rounded to two places, so input with more decimal
        ' places than that is rejected.
        If Not IsNumeric(txtInput.Text) OrElse txtInput.Text <> CDbl(stRound(txtInput.Text, 2)) Then
            ShowWaitDialog("Invalid Price. Only Allow Price with 2 Decimal Place.", True)
            txtInput.Focus()
            Exit Sub
        End If
        If CDec(txtInput.Text) > 1000000 Then
            ShowWaitDialog("Invalid Price. Only Allow Price Up to 1 Million.", True)
            txtInput.Focus()
            Exit Sub
        End If
        Dim mRow As DataRow
        mRow = frmMain.BSAccsm.Current.Row
        Try
            If frmMain.BSAccsD.Count > 0 Then
                dRow = frmMain.BSAccsD.Current.Row
                decPrice = CDec(txtInput.Text)
                Dim decItemPriceDefault As Decimal
                decItemPriceDefault = dRow("ItemPriceDefault")
                ' MAP price is cost grossed up by the MAP margin: PosCost 8 with MAPPercent 20
                ' gives 8 / 0.8 = 10.00.
                decMapPrice = stRound(dRow("PosCost") / (1 - mRow("MAPPercent") / 100), 2)
                ' A price under MAP needs both a Yes on the confirmation and a pass from
                ' CheckUserAccess("10260"); otherwise nothing is written.
                If decPrice < decMapPrice Then
                    If ShowConfirmDialog("Price below MAP Price. Do You want to Continue") = DialogResult.Yes Then
                        If CheckUserAccess("10260") = False Then Exit Sub
                    Else
                        Exit Sub
                    End If
                End If

                ' Edits stay pending until EndEdit below, and the Catch block calls CancelEdit to
                ' roll them back if any step fails.
                dRow.BeginEdit()
                dRow("IsManualChangePrice") = "Y"
                dRow("IsManualDiscount") = "Y"
                ' Default 10, entry 8, UomQty 3 stores PriceInput 10, ItemDiscValue 2 and
                ' DiscountUser 6; an entry of 12 stores PriceInput 12 with no discount.
                If decPrice > decItemPriceDefault Then
                    dRow("PriceInput") = decPrice
                    dRow("DiscountUser") = 0
                    dRow("IsDiscPrice") = "Y"
                    dRow("ItemDiscValue") = 0
                Else
                    dRow("PriceInput") = decItemPriceDefault
                    dRow("DiscountUser") = (decItemPriceDefault - decPrice) * CDec(dRow("UomQty"))
                    dRow("IsDiscPrice") = "Y"
                    dRow("ItemDiscValue") = decItemPriceDefault - decPrice
                End If


                ' With tax-inclusive pricing, the tax is taken out of Price: PriceInput 10.70 with
                ' TaxPerc 7 gives 10.00.
                If sItemIncludeTax = "Y" And CDec(dRow("TaxPerc")) <> 0 Then
                    dRow("Price") = stRound(CDec(dRow("PriceInput")) / ((100 + CDec(dRow("TaxPerc"))) / 100), 2)
                Else
                    dRow("Price") = dRow("PriceInput")
                End If

                If sKeepIncompleteSales = "Y" Then
                    If frmMain.BSAccsD.Count > 0 Then
                        frmMain.UpdateAcCSDCheckTable()
                    End If
                End If
                dRow.EndEdit()

                ' Totals are recalculated from the committed row before it is printed with a
                ' modify mark.
                frmMain.CalDetail()
                SmartCCTVPrint.Instance().PrintRowWithModifyMark(dRow)
                Me.Dispose()
            End If
        Catch ex As Exception
            If dRow IsNot Nothing Then dRow.CancelEdit()
            CatchError(50083, "Error Setting Price.", ex.Message)
        End Try
    End Sub

    Private Sub frmPrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtInput.Text = ""
        txtInput.Select()
    End Sub

    Private Sub txtInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInput.KeyPress
        ' Only digits, backspace and a single dot get through; every other key is swallowed.
        If txtInput.Text.Contains(".") And Asc(e.KeyChar) = 46 Then
            e.Handled = True
        ElseIf Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            If Asc(e.KeyChar) <> Keys.Back Then
                If Asc(e.KeyChar) <> 46 Then
                    e.Handled = True
                End If

            End If
        End If
    End Sub
    Private Sub txtInput_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInput.Validating
        txtInput.Text = CheckIsNumeric(txtInput.Text)
    End Sub

    Private Sub frmPrice_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        txtInput.Focus()
    End Sub

    Private Sub txtInput_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter runs the same checks and write as the OK button.
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtInput_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtInput.ButtonClick
        dRow = frmMain.BSAccsD.Current.Row
        Dim mRow As DataRow
        mRow = frmMain.BSAccsm.Current.Row

        ' Last selling prices are looked up for the customer, stock item and UOM, but never for
        ' CASH sales.
        If mRow("CardID") <> "CASH" Then
            LastSellingPriceTableAdapter.Fill(Me.LookUpDataSet.LastSellingPrice, mRow("CardID"), dRow("StockID"), dRow("Uom"))
            Application.DoEvents()
        End If


    End Sub

End Class
