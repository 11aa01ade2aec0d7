''' <summary>
''' Asks how to send a document to the customer: name, phone and e-mail, then WhatsApp or
''' E-mail. sSendType is "WHATSAPP" or "EMAIL" once the cashier picks one; Cancel leaves it empty.
''' </summary>
Public Class frmEReceiptInfo
    Inherits DevExpress.XtraEditors.XtraForm

    Public sDocumentno As String = ""
    Public sFormMode As String = ""
    ''' <summary>
    ''' Stays "" unless a send button passes its check, so Cancel or the close box leaves it empty.
    ''' </summary>
    Public sSendType As String = ""

    Friend WithEvents txtCustomerName As New DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomerNumber As New DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomerEmail As New DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnWhatsapp As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEmail As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As New DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        Text = "Send To Customer"
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(520, 260)
        ' Rows 0 to 2 each hold a caption and a box, and row 3 holds the three buttons, one per
        ' column.
        Dim layout As New TableLayoutPanel With {.Dock = DockStyle.Fill, .ColumnCount = 3, .RowCount = 4}
        Dim captions = New String() {"Name", "Phone", "E-mail"}
        Dim boxes = New DevExpress.XtraEditors.TextEdit() {txtCustomerName, txtCustomerNumber, txtCustomerEmail}
        For i As Integer = 0 To 2
            layout.Controls.Add(New Label With {.Text = captions(i), .AutoSize = True, .Font = New Font("Tahoma", 11.0!)}, 0, i)
            boxes(i).Width = 360
            layout.Controls.Add(boxes(i), 1, i)
            ' The box spans columns 1 and 2, which gives its 360 width room beside the caption in
            ' column 0.
            layout.SetColumnSpan(boxes(i), 2)
        Next
        btnWhatsapp.Text = "&WhatsApp"
        btnEmail.Text = "&E-mail"
        btnCancel.Text = "&Cancel"
        ' Only Cancel closes by itself. WhatsApp and E-mail set DialogResult in their handlers
        ' after their checks, so bad input keeps the form open.
        btnCancel.DialogResult = DialogResult.Cancel
        For Each b In {btnWhatsapp, btnEmail, btnCancel}
            b.Size = New Size(150, 45)
        Next
        layout.Controls.Add(btnWhatsapp, 0, 3)
        layout.Controls.Add(btnEmail, 1, 3)
        layout.Controls.Add(btnCancel, 2, 3)
        Controls.Add(layout)
        CancelButton = btnCancel
    End Sub

    Private Sub btnWhatsapp_Click(sender As Object, e As EventArgs) Handles btnWhatsapp.Click
        ' Trim makes a phone of only spaces count as empty. The number is not otherwise checked.
        If txtCustomerNumber.Text.Trim = "" Then
            ShowWaitDialog("Please fill in the customer's phone number.", True, "")
            Return
        End If
        sSendType = "WHATSAPP"
        ' Setting DialogResult on a modal form closes it, and the caller then reads sSendType.
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        ' Only an "@" is required, so "a@" passes while an empty or spaced-out box fails. The text
        ' is not trimmed.
        If Not txtCustomerEmail.Text.Contains("@") Then
            ShowWaitDialog("Please fill in the customer's e-mail address.", True, "")
            Return
        End If
        sSendType = "EMAIL"
        DialogResult = DialogResult.OK
    End Sub
End Class
