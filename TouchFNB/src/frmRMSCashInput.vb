''' <summary>
''' Collects a cash amount through a keypad or the keyboard into txtInput and hands it to
''' frmSmartRMSList.txtCash. The digit buttons and KeyPress filtering both keep the text to digits
''' with at most one dot. Enter and btnOK share one check path: empty, non-numeric, more than two
''' decimals and over a million are rejected with a dialog, and focus returns to the box. Only a
''' passing value is written to the other form before this form is disposed.
''' </summary>
Public Class frmRMSCashInput
    Public dRow As DataRow

    Public Sub New()


        ' This call is required by the designer.
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()

        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        plNumber.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.BackgroundImage = My.Resources.A5Greenbox112x180
        btnBackSpace.BackgroundImage = My.Resources.graybox112x180
    End Sub

    Private Sub frmPrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtInput.Text = ""
        txtInput.Select()
    End Sub

    Private Sub txtInput_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInput.KeyPress
        ' Code 46 is the dot, 48 to 57 are digits and Keys.Back (8) is backspace, so any other
        ' key, or a second dot, is swallowed.
        If (txtInput.Text.Contains(".")) And (Asc(e.KeyChar) = 46) Then
            e.Handled = True
        Else
            If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                If Asc(e.KeyChar) <> Keys.Back Then
                    If Asc(e.KeyChar) <> 46 Then
                        e.Handled = True
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub txtInput_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtInput.Validating
        txtInput.Text = CheckIsNumeric(txtInput.Text)

    End Sub

    Private Sub frmPrice_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        txtInput.Select()
    End Sub

    Private Sub txtInput_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' Enter runs the same checks as the OK button; null arguments are fine because
            ' btnOK_Click never reads them.
            btnOK_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Me.Close()
    End Sub


    Private Sub btn0_Click(sender As Object, e As EventArgs) Handles btn1.Click, btn0.Click, btn2.Click, btn3.Click, btn4.Click, _
        btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click

        Dim btn As DevExpress.XtraEditors.SimpleButton

        btn = sender
        ' Asc reads the button caption's first character, so a second dot is ignored rather than
        ' appended.
        If (txtInput.Text.Contains(".")) And (Asc(btn.Text) = 46) Then Exit Sub
        txtInput.Text = txtInput.Text & btn.Text
    End Sub

    Private Sub btnBackSpace_Click(sender As Object, e As EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click
        If txtInput.Text = "" Then
            ShowWaitDialog("Please input Price to do Payment", True, "")
            txtInput.Focus()
            Exit Sub
        End If

        ' OrElse stops CDec from running on non-numeric text; a value that changes when passed
        ' through FuncLib.stRound with 2 is rejected.
        If Not IsNumeric(txtInput.Text) OrElse CDbl(txtInput.Text) <> CDbl(FuncLib.stRound(CDec(txtInput.Text), 2)) Then
            ShowWaitDialog("Invalid Price. Only Allow Price with 2 Decimal Place.", True, "")
            txtInput.Focus()
            Exit Sub
        End If

        ' The limit is strict, so exactly 1000000 is accepted.
        If CDec(txtInput.Text) > 1000000 Then
            ShowWaitDialog("Invalid Price. Only Allow Price Up to 1 Million.", True, "")
            txtInput.Focus()
            Exit Sub
        End If
        ' The "F" format uses the culture's default decimal digits, so 12.5 becomes 12.50 where
        ' that default is two.
        frmSmartRMSList.txtCash.Text = Convert.ToDecimal(txtInput.Text).ToString("F")
        MyBase.Dispose()

    End Sub

End Class
