''' <summary>
''' Lists the cards that a member search found. The picked card's number and name go to
''' frmIncardCustomer, which then loads that card.
''' </summary>
Public Class frmInCardMemberSearch
    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Public Sub ShowMemberSearch(ByVal dtMember As DataTable)
        dgvMember.DataSource = dtMember
        Me.ShowDialog()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click, dgvMember.CellDoubleClick
        If dgvMember.CurrentRow Is Nothing Then Exit Sub
        Dim r As DataRow = CType(dgvMember.CurrentRow.DataBoundItem, DataRowView).Row
        frmIncardCustomer.lblCardNo.Text = r("CardNumber").ToString
        frmIncardCustomer.lblName.Text = r("Name").ToString
        Me.Dispose()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
End Class
