''' <summary>
''' Bank charge of a card payment on the payment screen: a percentage of the amount to pay or a
''' fixed amount. OK writes it to the payment screen, where the card line carries it.
''' </summary>
Public Class frmBankCharges
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' How Charges is read: "%" takes that percentage of the payment amount, and "RM" uses the
    ''' entered figure as the charge itself.
    ''' </summary>
    Friend WithEvents cboType As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Left = 110, .Top = 12, .Width = 150}
    Friend WithEvents cboChargeType As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Left = 110, .Top = 44, .Width = 150}
    Friend WithEvents txtInput As New TextBox With {.Left = 110, .Top = 76, .Width = 150}
    Friend WithEvents btnOK As New Button With {.Text = "OK", .Left = 110, .Top = 110, .Width = 70, .DialogResult = DialogResult.OK}
    Friend WithEvents btnCancel As New Button With {.Text = "Cancel", .Left = 190, .Top = 110, .Width = 70, .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Bank Charges"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(280, 150)
        cboType.Items.AddRange(New Object() {"%", "RM"})
        cboChargeType.Items.AddRange(New Object() {"Card"})
        ' Both lists start on their first entry, so the percentage mode is the default and
        ' cboType.Text is never empty.
        cboType.SelectedIndex = 0
        cboChargeType.SelectedIndex = 0
        ' Esc closes the dialog without writing anything to the payment screen.
        CancelButton = btnCancel
        Controls.AddRange(New Control() {New Label With {.Text = "Type", .Left = 12, .Top = 15}, cboType,
                                         New Label With {.Text = "Charge Type", .Left = 12, .Top = 47}, cboChargeType,
                                         New Label With {.Text = "Charges", .Left = 12, .Top = 79}, txtInput, btnOK, btnCancel})
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim input As Decimal = 0
        Dim amount As Decimal = 0
        ' A failed parse leaves the value at 0, so blank or non-numeric text gives a zero charge
        ' instead of an error.
        Decimal.TryParse(txtInput.Text, input)
        Decimal.TryParse(frmPayment.txtPaymentAmount.Text, amount)
        ' With "%", an amount of 200 and an input of 1.5 gives 200 * 1.5 / 100 = 3, passed to
        ' stRound with 2 places.
        Dim charges As Decimal = If(cboType.Text = "%", FuncLib.stRound(amount * input / 100, 2), input)
        ' Formatted to two decimals, so a charge of 3 is shown as "3.00".
        frmPayment.txtBankCharges2.Text = charges.ToString("0.00")
        frmPayment.txtChargeType.Text = cboChargeType.Text
        Close()
    End Sub
End Class
