''' <summary>
''' Captures the card's last four digits and an approval code for a manually approved sale, then
''' hands them to frmPayment. The caller sets TransactionCode and AmountTransaction before showing
''' the form, and the Shown handler uses both to fill the labels and set up the inputs. When OK is
''' clicked, only code "20" requires both fields to be non-blank before the values are copied and
''' the dialog returns OK.
''' </summary>
Public Class frmRevenueManualApproval

    Private FTransactionCode As String
    Private FAmountTransaction As Decimal = 0.0

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        If DefaultSetting.sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Property TransactionCode() As String
        Get
            Return FTransactionCode
        End Get
        Set(ByVal value As String)
            FTransactionCode = value
        End Set
    End Property

    Public Property AmountTransaction() As Decimal
        Get
            Return FAmountTransaction
        End Get
        Set(ByVal value As Decimal)
            FAmountTransaction = value
        End Set
    End Property

    Private Sub frmRevenueManualApproval_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        lblTransactionAmount.Text = FAmountTransaction

        ' Code "21" locks both inputs, blanks the card digits and fixes the approval code at
        ' "000000", so OK passes those values on unchanged.
        If FTransactionCode = "21" Then
            lblTransactionType.Text = "QR Code Sale"
            txtCardLast4Digit.Enabled = False
            txtApprovalCode.Enabled = False
            txtCardLast4Digit.Text = ""
            txtApprovalCode.Text = "000000"
        Else
            lblTransactionType.Text = "Card Sale"
            txtCardLast4Digit.Enabled = True
            txtApprovalCode.Enabled = True
        End If


        txtCardLast4Digit.Focus()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Payment Manual Approval", False)
    End Sub

    Private Sub frmRevenueManualApproval_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' The test is equality, so only Ctrl held alone triggers it; Ctrl+Shift+B does
                ' not.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub txtCardLast4Digit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCardLast4Digit.KeyPress
        If e.KeyChar = vbCr Then
            ' Enter acts like Tab here, moving focus on to the approval code field.
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmRevenueManualApproval_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If FTransactionCode = "20" Then
            If Trim(txtCardLast4Digit.Text) = String.Empty Or Trim(txtApprovalCode.Text) = String.Empty Then
                ' Both boxes are rewritten trimmed, so a whitespace-only entry shows as empty when
                ' the warning appears.
                txtCardLast4Digit.Text = Trim(txtCardLast4Digit.Text)
                txtApprovalCode.Text = Trim(txtApprovalCode.Text)
                ShowWaitDialog("Please fill up relevant info to proceed.", True, "")
                Exit Sub
            Else
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

        ' This runs after DialogResult is set; the form closes only once this handler returns, so
        ' frmPayment receives the values first.
        frmPayment.txtCardNo2.Text = txtCardLast4Digit.Text
        frmPayment.txtApprovalCode2.Text = txtApprovalCode.Text
        frmPayment.sRevenueCardType = ""
    End Sub
End Class
