''' <summary>The loaded member's point transactions from InCard, a page of 20 at a time.</summary>
Public Class frmInCardPointHistory
    ''' <summary>
    ''' Page numbers start at 1. iTotalPages is reset by each load that returns COMPLETE, and it
    ''' caps btnNext.
    ''' </summary>
    Private iPage As Short = 1
    Private iTotalPages As Integer = 1

    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmInCardPointHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHistory()
    End Sub

    Private Sub LoadHistory()
        Dim sResult As String = New SmartIncardManager().GetMemberTransactionHistory(frmMain.NewSmartInCard, "POINT", iPage, 20)
        If sResult = "" Then Exit Sub
        Dim history = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartIncardManager.MemberTrxHistory)(sResult)
        ' A failed load leaves the grid and the page label as they were.
        If history.Status <> "COMPLETE" Then
            frmIncardProcess.Show()
            frmIncardProcess.lblfunction.Text = "Point History"
            frmIncardProcess.ProcessJsonResult(sResult)
            Exit Sub
        End If
        ' For example, 45 records at 20 per page gives 2.25, which rounds up to 3. A count of 0 or
        ' an empty count gives 0, which is raised to 1.
        iTotalPages = Math.Max(1, CInt(Math.Ceiling(Val(history.TotalRecords) / 20)))
        lblPage.Text = "Page " & iPage & " / " & iTotalPages
        ' A missing RecordDetails or trx binds an empty list, so the grid is cleared rather than
        ' left showing the old rows.
        dgvHistory.DataSource = If(history.RecordDetails?.trx, New List(Of SmartIncardManager.MemberTrxHistory_TrxDetails))
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        LoadHistory()
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        ' In a single-line If, the statements after the colon also belong to Then, so a reload
        ' happens only when the page changes.
        If iPage > 1 Then iPage -= 1S : LoadHistory()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        If iPage < iTotalPages Then iPage += 1S : LoadHistory()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub
End Class
