' Lets the user edit the display port's serial settings only while the manual checkbox is checked.
Partial Public Class frmSetupWizard
    Inherits System.Windows.Forms.Form

    Private Sub rbPrintAfterScan_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub cboDisPoolManual_CheckedChanged(sender As Object, e As EventArgs) Handles cboDisPoolManual.CheckedChanged
        ' All four boxes mirror the checkbox state, so unchecking disables them again.
        cboBaudRate.Enabled = cboDisPoolManual.Checked
        cboDataBit.Enabled = cboDisPoolManual.Checked
        cboStopBit.Enabled = cboDisPoolManual.Checked
        cboDisplayParity.Enabled = cboDisPoolManual.Checked
    End Sub

End Class
