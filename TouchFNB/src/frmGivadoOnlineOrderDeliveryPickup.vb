''' <summary>
''' Collects a delivery order number from a driver, typed or entered through the touch keyboard, and
''' hands it back to the caller through DriverDeliveryOrderNo. Pressing Enter with non-blank text
''' stores the trimmed value and ends the dialog with OK. Blank input shows the info label and keeps
''' the dialog open. Escape closes the form, and Ctrl+B opens the keyboard.
''' </summary>
Public Class frmGivadoOnlineOrderDeliveryPickup

    Dim sDriverDeliveryOrderNo As String

    Public Property DriverDeliveryOrderNo() As String
        Get
            Return sDriverDeliveryOrderNo
        End Get
        Set(ByVal value As String)
            sDriverDeliveryOrderNo = value
        End Set
    End Property

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Driver QR Code", False)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        txtDeliveryOrderNo.Text = ""
        txtDeliveryOrderNo.Focus()
        lblInfoMessage.Visible = False
    End Sub

    Private Sub txtDeliveryOrderNo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDeliveryOrderNo.KeyDown
        If e.KeyCode = Keys.Enter Then
            If String.IsNullOrEmpty(txtDeliveryOrderNo.Text.Trim) Then
                ' Whitespace-only input is cleared, so stray spaces don't stay in the box before
                ' the next attempt.
                txtDeliveryOrderNo.Text = ""
                lblInfoMessage.Visible = True
                Exit Sub
            Else
                lblInfoMessage.Visible = False
                sDriverDeliveryOrderNo = txtDeliveryOrderNo.Text.Trim
                ' Setting DialogResult ends a modal ShowDialog, so callers should read
                ' DriverDeliveryOrderNo only after an OK result.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub

    Private Sub frmGivadoOnlineOrderDeliveryPickup_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose.PerformClick()
            Case Keys.B ' for touchkeyboard
                ' The equality test needs Ctrl alone, so Ctrl+Shift+B does not open the keyboard.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard.PerformClick()
                End If
        End Select
    End Sub


End Class
