''' <summary>
''' Menu form that opens card dialogs; each of the four guarded buttons first calls CheckUserAccess
''' with its own code, shows the matching default-instance dialog modally, then disposes this menu.
''' </summary>
Public Class frmInCard
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Private Sub btnCheckCardBalance_Click(sender As Object, e As EventArgs) Handles btnCheckCardBalance.Click
        ' When the access check fails, the handler exits before any dialog opens, leaving this
        ' menu open.
        If CheckUserAccess("10228") = False Then Exit Sub
        frmInCardCheckBalance.ShowDialog()
        ' Dispose runs only after ShowDialog returns, so the menu closes once the chosen dialog is
        ' dismissed.
        Me.Dispose()
    End Sub

    Private Sub btnCardRenew_Click(sender As Object, e As EventArgs) Handles btnCardRenew.Click
        If CheckUserAccess("10227") = False Then Exit Sub
        frmInCardRenew.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnCardRegistration_Click(sender As Object, e As EventArgs) Handles btnCardRegistration.Click
        If CheckUserAccess("10226") = False Then Exit Sub
        frmInCardRegistration.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub frmInCard_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub

    Private Sub btnUpdateEmail_Click(sender As Object, e As EventArgs) Handles btnUpdateEmail.Click
        If CheckUserAccess("10229") = False Then Exit Sub
        frmInCardUpdateEmail.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnSalesRecord_Click(sender As Object, e As EventArgs) Handles btnSalesRecord.Click
        ' Unlike the other buttons, this path has no access check and does not dispose the menu;
        ' it builds a new upload form instance instead.
        Dim salesUpload As New frmInCardUploadSale
        salesUpload.ShowUploadSale(Me, False)
    End Sub


End Class
