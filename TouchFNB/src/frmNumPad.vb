' A numeric keypad dialog that builds an amount as text in txtInput from on-screen button clicks
' or typed keys, allowing at most one decimal point. A caller can set FInitialAmount before the
' form loads to prefill the field, and OK or Enter closes the form. The form can be dragged with
' the left mouse button, and its down, move and up handlers share a drag flag and the press
' offset.
Imports DevExpress.XtraEditors
Public Class frmNumPad

    Dim ctrCurr As Control
    Public FInitialAmount As Decimal = 0
    Private Sub frmNumPad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A zero amount means no starting value, so the field opens empty rather than showing 0.
        If FInitialAmount <> 0 Then
            txtInput.Text = FInitialAmount
        Else
            txtInput.Text = ""
        End If
        txtInput.Select()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn0.Click, btn1.Click, btn2.Click, btn3.Click, btn4.Click, btn5.Click, btn6.Click, btn7.Click, btn8.Click, btn9.Click, btnDot.Click
        Dim cbtn As SimpleButton = CType(sender, SimpleButton)
        ' Character code 46 is '.', so a second decimal point is ignored; digits and the point are
        ' always appended to the end, whatever the caret position.
        If txtInput.Text.Contains(".") = True And Asc(cbtn.Text) = 46 Then Exit Sub
        txtInput.Text = txtInput.Text + cbtn.Text
        txtInput.Focus()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtInput.Text = ""
        txtInput.Focus()
    End Sub

    Private Sub btnBackSpace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackSpace.Click
        If Len(txtInput.Text) > 0 Then
            ' Removes only the last character; for example "12.5" becomes "12.".
            txtInput.Text = Mid(txtInput.Text, 1, Len(txtInput.Text) - 1)
        End If
        txtInput.Focus()
    End Sub

    Private Sub txtInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtInput.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter goes through the OK button so both paths close the form the same way.
            btnOK.PerformClick()
        End If
    End Sub

    Private Sub txtInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtInput.KeyPress
        ' Typed input is limited to digits (codes 48 to 57), backspace and a single '.'; setting
        ' Handled swallows any other key.
        If txtInput.Text.Contains(".") = True And Asc(e.KeyChar) = 46 Then
            e.Handled = True
        ElseIf ((Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57)) And _
        (Asc(e.KeyChar) <> Keys.Back) And (Asc(e.KeyChar) <> 46) Then

            e.Handled = True
        End If
    End Sub

#Region "   FNB Theme"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()

        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.BackgroundImage = My.Resources.A5Greenbox112x180
    End Sub
#End Region

    Dim IsFormBeingDragged As Boolean = False
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer

    Private Sub frmKeyboard_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub

    Private Sub frmKeyboard_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point
            temp = Me.Location
            ' Shifts the form by how far the cursor moved from the press point; for example, a
            ' press at (10,10) followed by a move to (15,12) moves the form 5 right and 2 down.
            temp.X += (e.X - MouseDownX)
            temp.Y += (e.Y - MouseDownY)
            Me.Location = temp
            temp = Nothing
        End If
    End Sub

    Private Sub frmKeyboard_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseUp
        If e.Button = MouseButtons.Left Then
            ' Releasing the left button ends the drag, so later mouse moves leave the form in
            ' place.
            IsFormBeingDragged = False
        End If
    End Sub
End Class
