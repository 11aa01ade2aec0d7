Public Class frmSaveReport
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Public Sub SaveNewReport()
        Me.ShowDialog()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmReprintReceipt.FnbDataSet.SysReportList.Clear()
        frmReport.SysReportListTableAdapter.FillBy(frmReprintReceipt.FnbDataSet.SysReportList, sReportType, txtNewReportName.Text)
        If frmReprintReceipt.FnbDataSet.SysReportList.Rows.Count > 0 Then
            If MessageBox.Show("This Report Already Exist. Replace Existing Report ?" _
                                , "Save Report Format...", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                SaveReport()
                Me.Close()
            Else
                Me.ActiveControl = txtNewReportName
            End If
        Else
            SmartReport.ReportName = Me.txtNewReportName.Text
            frmReport.SysReportFormatTableAdapter.Insert(sReportType, SmartReport.ReportName _
                                                         , SmartReport.SaveToString, frmLogin.sCashier _
                                                         , Now, frmLogin.sCashier, Now, "N", "N")
            frmReport.FnbDataSet.Tables("SysReportSelection").Clear()
            frmReport.SysReportSelectionTableAdapter.FillBy(frmReport.FnbDataSet.SysReportSelection, sReportType)
            Me.Close()
        End If

    End Sub
End Class
