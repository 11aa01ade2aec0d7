' Offers the counter-close choices: showing held bills on the main form, or opening the
' time-attendance list as a modal dialog. Every action that leaves the form disposes it rather
' than hiding it. What the optional button does depends on its current caption text.
Imports DevExpress.XtraEditors

Public Class frmCloseCounterOption

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Theme colours are applied only after InitializeComponent, because the panels must
        ' already exist; the "Default" theme keeps the designer colours.
        If sSysTheme <> "Default" = True Then LoadCustomTheme()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub LoadCustomTheme()
        Me.pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
    Private Sub frmTableOption_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape reuses the close handler.
        If e.KeyCode = Keys.Escape Then btnClose_Click(sender, e)
    End Sub

    Private Sub btnOpenBill_Click(sender As Object, e As EventArgs) Handles btnOpenBill.Click
        frmMain.showOnHold()
        Me.Dispose()
    End Sub

    Private Sub btnClockOut_Click(sender As Object, e As EventArgs) Handles btnClockOut.Click
        ' ShowDialog blocks, so this form is disposed only after the attendance list closes.
        frmTimeAttendanceList.ShowDialog()
        Me.Dispose()
    End Sub

    Private Sub btnOptional_Click(sender As Object, e As EventArgs) Handles btnOptional.Click
        ' Any caption other than these three leaves the form open and does nothing.
        If Me.btnOptional.Text = "Incomplete Bill" Or Me.btnOptional.Text = "Process Payment Link" Then
            frmMain.showOnHold()
            Me.Dispose()
        ElseIf Me.btnOptional.Text = "Invalid Clock Out" Then
            frmTimeAttendanceList.ShowDialog()
            Me.Dispose()
        End If
    End Sub
End Class
