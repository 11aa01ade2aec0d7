' Shows a modal dialog where the user picks a scan print format, and returns the selected combo
' box index.
Imports System.Windows.Forms
Public Class frmScanPrintReportFormat

    Private Sub frmScanPrintReportFormat_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cboScanFormat.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Returns -1 unless the dialog closes with Yes. For example, Yes with the second entry
    ''' selected returns 1.
    ''' </summary>
    Public Function ScanPrintFormatOption() As Integer
        Dim intResult As Integer = -1
        If ShowDialog() = Windows.Forms.DialogResult.Yes Then
            intResult = cboScanFormat.SelectedIndex

        End If
        Return intResult
    End Function

    Private Sub btnYes_Click(sender As System.Object, e As System.EventArgs) Handles btnYes.Click

    End Sub
End Class
