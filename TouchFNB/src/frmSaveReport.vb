''' <summary>
''' Saves the report layout being designed under the name typed into this form, either as a new
''' record or over an existing record with the same type and title. SaveNewReport shows the form
''' modally. OK first reloads SysReportList with the rows matching sReportType and the typed name,
''' to test whether that title is already used. If it is and the user agrees, SaveReport overwrites
''' the stored layout with a direct SQL update. Otherwise a new format row is inserted through
''' frmReport's adapter, and frmReport's selection list is reloaded.
''' </summary>
Public Class frmSaveReport
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Public Sub SaveNewReport()
        Me.ShowDialog()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        frmReprintReceipt.FnbDataSet.SysReportList.Clear()
        ' A non-empty result means a report of this type already has this title.
        frmReport.SysReportListTableAdapter.FillBy(frmReprintReceipt.FnbDataSet.SysReportList, sReportType, txtNewReportName.Text)
        If frmReprintReceipt.FnbDataSet.SysReportList.Rows.Count > 0 Then
            If MessageBox.Show("This Report Already Exist. Replace Existing Report ?" _
                                , "Save Report Format...", MessageBoxButtons.OKCancel, MessageBoxIcon.Information) = Windows.Forms.DialogResult.OK Then
                SaveReport()
                Me.Close()
            Else
                ' On Cancel the form stays open with focus on the name box, so the user can type
                ' another name.
                Me.ActiveControl = txtNewReportName
            End If
        Else
            ' The name is set before the insert, so the stored title and the SmartReport object
            ' agree.
            SmartReport.ReportName = Me.txtNewReportName.Text
            ' The cashier is stored as both creator and last editor, and Now as both dates.
            frmReport.SysReportFormatTableAdapter.Insert(sReportType, SmartReport.ReportName _
                                                         , SmartReport.SaveToString, frmLogin.sCashier _
                                                         , Now, frmLogin.sCashier, Now, "N", "N")
            frmReport.FnbDataSet.Tables("SysReportSelection").Clear()
            ' Reloading the selection list makes the new title appear in frmReport; replacing
            ' needs no reload because the title was already listed.
            frmReport.SysReportSelectionTableAdapter.FillBy(frmReport.FnbDataSet.SysReportSelection, sReportType)
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Replaces the layout of the report of this type and name with the one being designed.
    ''' </summary>
    Private Sub SaveReport()
        ' Setting ReportName first makes the @Title parameter match the typed name.
        SmartReport.ReportName = Me.txtNewReportName.Text
        Using cn As New SqlClient.SqlConnection(frmLogin.ConnectionString)
            ' Every row with this Type and Title is updated, and the count of affected rows is not
            ' checked.
            Using cmd As New SqlClient.SqlCommand("UPDATE SysReportFormat SET Layout = @Layout, EditBy = @EditBy, EditDate = GETDATE() WHERE Type = @Type AND Title = @Title", cn)
                cmd.Parameters.AddWithValue("@Layout", SmartReport.SaveToString)
                cmd.Parameters.AddWithValue("@EditBy", frmLogin.sCashier)
                cmd.Parameters.AddWithValue("@Type", sReportType)
                cmd.Parameters.AddWithValue("@Title", SmartReport.ReportName)
                cn.Open()
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
