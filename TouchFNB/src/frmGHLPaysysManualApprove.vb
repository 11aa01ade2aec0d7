' Records a manually approved card sale when the payment is entered by hand. The form shows the
' amount and asks for the card's last four digits, an approval code, a trace number and a card
' type. OK checks these fields, copies the digits and approval code to frmPayment and builds an
' ECR_Sale_Response in SmartPaysysECRResponse. It also stores the card type code on the
' PaySysContainer instance. Cancel closes the form only after confirmation, which leaves
' IsManualApproveSuccess False.
Imports DevExpress.XtraEditors.Repository
Imports System.IO.Ports

Public Class frmGHLPaysysManualApprove
    ''' <summary>
    ''' Becomes True only after every OK validation passes, so callers can check it after the dialog
    ''' returns.
    ''' </summary>
    Property IsManualApproveSuccess As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        Me.BringToFront()
    End Sub
    Dim _transactionAmount As Decimal
    Dim _transactionOrderNumber As String 'this is our TransactionNo.(Inv.No.)
    ''' <summary>
    ''' Me.New runs InitializeComponent first, and the amount is shown later, in the Shown handler.
    ''' </summary>
    Public Sub New(transactionAmount As Decimal, TransactionOrderNumber As String)
        Call Me.New()

        _transactionAmount = transactionAmount
        _transactionOrderNumber = TransactionOrderNumber
    End Sub

    Public Property SmartPaysysECRResponse As ISmartPaysysECRResponse

    Private Sub frmGHLPaysysManualApprove_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The Decimal is turned into text by an implicit conversion.
        lblTransactionAmount.Text = _transactionAmount
        lblTransactionType.Text = "Card Sale"
        txtCardLast4Digit.Enabled = True
        txtApprovalCode.Enabled = True
        txtTraceNo.Enabled = True

        txtCardLast4Digit.Focus()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Payment Manual Approval", False)
    End Sub
    ''' <summary>
    ''' Equality with Keys.Control means only Ctrl+B opens the keyboard; Ctrl+Shift+B does not.
    ''' </summary>
    Private Sub frmGHLPaysysManualApprove_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub txtCardLast4Digit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCardLast4Digit.KeyPress
        ' Enter works like Tab and moves focus to the next control.
        If e.KeyChar = ChrW(Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub frmGHLPaysysManualApprove_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Trimmed values are written back so the boxes show what gets saved.
        txtCardLast4Digit.Text = Trim(txtCardLast4Digit.Text)
        txtApprovalCode.Text = Trim(txtApprovalCode.Text)
        txtTraceNo.Text = Trim(txtTraceNo.Text)

        Dim cardLastDigit As String = Trim(txtCardLast4Digit.Text)
        Dim ApprovalCode As String = Trim(txtApprovalCode.Text)
        Dim TraceNo As String = Trim(txtTraceNo.Text)

        ' Checks run in order: blank fields, then card type, then length; the first failure shows
        ' a message and stops.
        If String.IsNullOrWhiteSpace(cardLastDigit) OrElse
            String.IsNullOrWhiteSpace(ApprovalCode) OrElse
            String.IsNullOrWhiteSpace(TraceNo) Then
            ShowWaitDialog("Please fill up relevant info to proceed.", True, "")
            Exit Sub
        End If
        If cboCardType.SelectedIndex = -1 Then
            ShowWaitDialog("Please Select Card Type to proceed.", True, "")
            Exit Sub
        End If

        ' Checks only the character count after trimming.
        If cardLastDigit.Length <> 4 Then
            ShowWaitDialog("Last 4 Digit is incorrect. Must be four digit.", True, "")
            Exit Sub
        End If

        IsManualApproveSuccess = True
        ' The modal dialog closes with OK once this handler finishes, so the assignments below
        ' still run.
        Me.DialogResult = DialogResult.OK

        frmPayment.txtCardNo2.Text = cardLastDigit
        frmPayment.txtApprovalCode2.Text = ApprovalCode
        ' CardNo gets a "MANUAL_" prefix, so "1234" becomes "MANUAL_1234". Fields a terminal would
        ' normally return are left empty.
        SmartPaysysECRResponse = New ECR_Sale_Response With {
            .ResponseMsg = "SALES",
            .CardNo = "MANUAL_" & cardLastDigit,
            .ApprovalCode = ApprovalCode,
            .CardType = GetCardTypeByName(cboCardType.Text.Trim),
            .TransactionTrace = TraceNo,
            .RRN = "",
            .BatchNumber = "",
            .HostNo = "",
            .TC = "",
            .MAHTrxID = "",
            .AppTrxID = ""
        }
        ' Stores the same code that was put in CardType above.
        PaySysContainer.GetInstance.PaySysPaymentResult_CardType = GetCardTypeByName(cboCardType.Text.Trim)
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Any answer other than Yes leaves the form open.
        Dim Confirm As DialogResult = ShowConfirmDialog("Are you sure you like to cancel manual approve?", False)
        If Confirm = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Matches the combo text exactly and is case-sensitive. For example, "VISA" gives "04", but
    ''' "Visa" or an unlisted name gives "".
    ''' </summary>
    Function GetCardTypeByName(sCardtypeName As String) As String
        Select Case sCardtypeName
            Case "UPI"
                Return "01"
            Case "VISA"
                Return "04"
            Case "MASTER"
                Return "05"
            Case "DINERS"
                Return "06"
            Case "AMEX"
                Return "07"
            Case "DEBIT_BANKKARD"
                Return "08"
            Case "GENTING_CARD"
                Return "10"
            Case "JCB"
                Return "11"
            Case Else
                Return ""
        End Select
    End Function
End Class
