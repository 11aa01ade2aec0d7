' Edits the customer, shipping and deposit details of one order. The constructor fills the editors
' from the row it is given. Saving checks the name and telephone, then writes the values into the
' current row of frmMain.BSAccsm, sets DialogResult to OK and disposes the form. Cancel disposes
' the form without writing to any row.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class frmOrderInfo

    Public Sub New(ByVal dRow As DataRow)

        Me.InitializeComponent()

        lblOrderInfo.Text = "Order Info - " & dRow("DocumentNo").ToString

        ' ToString turns a DBNull value into an empty string, so a missing name leaves the
        ' editor's default text in place.
        If Not String.IsNullOrEmpty(dRow("CustomerName").ToString) Then
            txtCustomerName.Text = dRow("CustomerName")
        End If

        lblCustomerId.Text = dRow("CardId")

        txtShipTel1.Text = dRow("ShipTel1")
        txtShipAttention.Text = dRow("ShipAttention")
        txtShipAddress1.Text = dRow("ShipAddress1")
        txtShipAddress2.Text = dRow("ShipAddress2")
        txtShipAddress3.Text = dRow("ShipAddress3")
        txtShipAddress4.Text = dRow("ShipAddress4")

        ' The date and time editors both receive the same stored value. On save, the date part of
        ' one is joined with the time part of the other.
        If Not String.IsNullOrEmpty(dRow("DepositCollectionDate").ToString) Then
            DateCollect.DateTime = dRow("DepositCollectionDate")
            timeCollect.Time = dRow("DepositCollectionDate")
        End If

        If Not String.IsNullOrEmpty(dRow("DepositRemark").ToString) Then
            txtDepositRemark.Text = dRow("DepositRemark")
        End If

        If Not String.IsNullOrEmpty(dRow("ParcelHandlingMethod").ToString) Then
            rgParcelHandlingMethod.EditValue = dRow("ParcelHandlingMethod")
        Else
            ' When no method is stored, the radio group selects the item whose value is
            ' "DELIVERY".
            Dim idx As Integer = rgParcelHandlingMethod.Properties.Items.GetItemIndexByValue("DELIVERY")
            rgParcelHandlingMethod.SelectedIndex = idx
        End If
        ' Theme colours are applied only when the system theme is not "Default".
        If Not sSysTheme = "Default" Then LoadCustomTheme()
    End Sub

    Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCancel.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Each blank check returns before any row field is written, so a failed save leaves the
        ' order unchanged.
        If txtCustomerName.Text = "" Then
            ShowWaitDialog("Customer Name Cannot be Blank", True, "")
            txtCustomerName.Focus()
            Exit Sub
        End If

        If txtShipTel1.Text = "" Then
            ShowWaitDialog("Customer Telephone Number Cannot be Blank", True, "")
            txtShipTel1.Focus()
            Exit Sub
        End If

        ' The order being edited must be the current item of the binding source, because the save
        ' writes to this row.
        Dim dRow As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        dRow("Depositremark") = txtDepositRemark.Text
        dRow("CustomerName") = txtCustomerName.Text
        dRow("ShipTel1") = txtShipTel1.Text
        dRow("ShipAttention") = txtShipAttention.Text
        dRow("ShipAddress1") = txtShipAddress1.Text
        dRow("ShipAddress2") = txtShipAddress2.Text
        dRow("ShipAddress3") = txtShipAddress3.Text
        dRow("ShipAddress4") = txtShipAddress4.Text

        ' When the date editor is empty, the row keeps its earlier collection date. Otherwise, a
        ' date joined with a time such as 14:30 is formatted as short strings and then converted
        ' back into a single DateTime.
        If DateCollect.Text <> "" Then
            Dim datetimePost As DateTime = (DateCollect.DateTime.Date.ToShortDateString() & " " & timeCollect.Time.ToShortTimeString())
            dRow("DepositCollectionDate") = datetimePost
        End If
        ' This stores the selected item's Value, not its caption.
        dRow("ParcelHandlingMethod") = rgParcelHandlingMethod.Properties.Items(rgParcelHandlingMethod.SelectedIndex).Value

        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Dispose()

    End Sub
    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        Call ShowKeyboard("Order Info", False)
    End Sub

    Private Sub txtShipTel1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtShipTel1.KeyPress
        ' Verify that the pressed Key Is numeric.
        If Char.IsNumber(e.KeyChar) Then
            ' Numeric keys are accepted.
            e.Handled = False
        ElseIf Char.IsControl(e.KeyChar) Then
            ' Control characters such as Backspace are let through, so digits can still be
            ' deleted.
            e.Handled = False
        Else
            ' Any other key is rejected.
            e.Handled = True
        End If
    End Sub
End Class
