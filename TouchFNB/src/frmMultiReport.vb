''' <summary>
''' Asks which layout to print when a report has several: the Report\&lt;name&gt;*.mrt files beside
''' the program. Closing without a choice keeps the first (the standard one).
''' </summary>
Public Class frmMultiReport
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstReport As New ListBox With {.Dock = DockStyle.Fill, .Font = New Font("Tahoma", 12)}
    Friend WithEvents btnOK As New Button With {.Text = "OK", .Dock = DockStyle.Bottom, .Height = 40, .DialogResult = DialogResult.OK}

    Public Sub New()
        Text = "Select Report Format"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(360, 300)
        AcceptButton = btnOK
        Controls.AddRange(New Control() {lstReport, btnOK})
    End Sub

    ''' <summary>The full path of the layout chosen for the report name, e.g. "CashSales".</summary>
    Public Function ExecMultiReport(ByVal sReportName As String) As String
        Dim sFolder As String = IO.Path.Combine(Application.StartupPath, "Report")
        Dim files As String() = If(IO.Directory.Exists(sFolder), IO.Directory.GetFiles(sFolder, sReportName & "*.mrt"), New String() {})
        If files.Length = 0 Then Return IO.Path.Combine(sFolder, sReportName & ".mrt")
        lstReport.Items.Clear()
        lstReport.Items.AddRange(files.Select(Function(f) CObj(IO.Path.GetFileName(f))).ToArray())
        lstReport.SelectedIndex = 0
        If files.Length > 1 Then ShowDialog()
        Return files(Math.Max(0, lstReport.SelectedIndex))
    End Function

    Private Sub lstReport_DoubleClick(sender As Object, e As EventArgs) Handles lstReport.DoubleClick
        btnOK.PerformClick()
    End Sub
End Class
