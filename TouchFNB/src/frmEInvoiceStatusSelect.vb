''' <summary>
''' Picks the document flow to set on an e-invoice record (a test action of the e-invoice
''' screen); OK confirms the status in cboStatus.
''' </summary>
Public Class frmEInvoiceStatusSelect
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cboStatus As New DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOK As New DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As New DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        Text = "E-Invoice Status"
        StartPosition = FormStartPosition.CenterScreen
        Size = New Size(420, 170)
        ' The seven captions go in this order, so index 0 is "Submitted" and the last index is
        ' "Cancellation - Failed".
        cboStatus.Properties.Items.AddRange(New Object() {"Submitted", "Accepted", "Rejected", "Validated - Success", "Validated - Failed",
                                                         "Cancellation - Success", "Cancellation - Failed"})
        ' DisableTextEditor stops typing, so the confirmed text is always one of the seven listed
        ' captions.
        cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        ' Preselecting index 0 means OK without touching the list confirms "Submitted", never an
        ' empty value.
        cboStatus.SelectedIndex = 0
        cboStatus.SetBounds(20, 20, 360, 30)
        btnOK.Text = "&OK"
        ' With DialogResult set on the button, a click closes the modal form with OK and no Click
        ' handler is needed.
        btnOK.DialogResult = DialogResult.OK
        btnOK.SetBounds(100, 70, 130, 40)
        btnCancel.Text = "&Cancel"
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.SetBounds(250, 70, 130, 40)
        Controls.AddRange(New Control() {cboStatus, btnOK, btnCancel})
        ' Enter triggers OK and Esc triggers Cancel through these two properties.
        AcceptButton = btnOK
        CancelButton = btnCancel
    End Sub
End Class
