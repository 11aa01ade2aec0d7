' Lets an operator find a customer card by code, typed or read from a card swipe, and hands the
' chosen code and member flag to frmMain. btnSearch_Click queries AcCard with an exact or contains
' match on Code, sorted by the column picked in cboSearch. A single hit is applied at once, and
' TimerRefresh then disposes the form. Several hits fill the grid, where OK, Enter or a
' double-click applies the focused row. TimerLogin enforces an input time limit when iMemberTime
' is above zero, and the sort choice and grid layout are kept between sessions.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmCustomerLookup

    ''' <summary>
    ''' Binding manager over the result table, set only when a search returns several rows; the Up
    ''' and Down buttons move its Position to change the focused grid row.
    ''' </summary>
    Public bmSearch As BindingManagerBase
    ''' <summary>
    ''' Ticks counted by TimerLogin since the operator started typing; 0 means no timed entry is in
    ''' progress.
    ''' </summary>
    Dim iLoginTime As Integer
    ''' <summary>
    ''' Holds the code extracted from the last recognized card-track read.
    ''' </summary>
    Dim textStr As String
    ''' <summary>
    ''' TimerRefresh ticks left before the form disposes itself: 1 means one tick clears the text
    ''' box and the next tick disposes the form.
    ''' </summary>
    Dim cacheTime As Integer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub


    Public Sub LoadCustomTheme()
        Me.Panel1.BackColor = GetThemeColor(Coloring.TopMainPanel)
        Me.PanelControl1.BackColor = GetThemeColor(Coloring.PanelType1)
        Me.btnOK.Appearance.BackColor = GetThemeColor(Coloring.ActionButton)
    End Sub

    Private Sub frmCustomerLookup_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Remembers the sort column index so that Load can restore it on the next open.
        My.Settings.CustomerSearch = cboSearch.SelectedIndex
        My.Settings.Save()

        txtValue.Select()
    End Sub

    Private Sub frmstockLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' The saved index may not fit the current combo items, so an invalid value falls back
            ' to the first sort column.
            cboSearch.SelectedIndex = My.Settings.CustomerSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try

        ' Index 0 means exact match; any other index means a contains match (see btnSearch_Click).
        cboType.SelectedIndex = 0

        txtValue.Text = ""
        iLoginTime = 0

    End Sub


    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        TimerLogin.Enabled = False
        ' Only applies a member when the grid has rows; otherwise the form closes without changing
        ' frmMain.
        If GridMainView1.RowCount > 0 Then
            frmMain.SetMember(GridMainView1.GetFocusedRowCellValue("Code").ToString)
            frmMain.sIsMember = GridMainView1.GetFocusedRowCellValue("IsMember").ToString
        End If
        Me.Close()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        TimerLogin.Enabled = False
        Dim ds As New DataSet
        Dim stSQL As String
        Dim stWhere, stSearch, stField As String
        Try
            ' Exact mode needs Code to equal the input; contains mode wraps it in wildcards, so
            ' "12" also matches "A123".
            If cboType.SelectedIndex = 0 Then
                stWhere = " = @searchtext "
            Else
                stWhere = " Like '%' + @searchtext + '%' "
            End If

            ' The ORDER BY column is the text of the selected combo item, so the items must be
            ' valid AcCard column names.
            stSearch = " Order by " + cboSearch.SelectedItem.ToString

            stField = "Code"

            ' Only active cards that are not IsINCard qualify, and each must be a member, allow
            ' POS credit sales, or be a default card listed in AcDefAcc.
            stSQL = "Select MemberNo,Code,Name,ICNo,Name1,HandPhone,Tel1,Address1,Address2,Address3,Address4,IsMember from AcCard where Active ='Y' and (IsMember ='Y' Or IsAllowCreditSalesForPOS='Y' Or Code In (Select DefaultCardId From AcDefAcc)) and IsINCard = 'N' and " + stField + stWhere + stSearch
            Dim dtAdapter As New SqlDataAdapter(stSQL, frmLogin.ConnectionString)
            ' The typed text is sent as a parameter; in contains mode the wildcards are joined to
            ' it inside the SQL.
            dtAdapter.SelectCommand.Parameters.AddWithValue("@searchtext", txtValue.Text)
            ds.Clear()
            dtAdapter.Fill(ds, "SearchItem")
            dtAdapter.Dispose()
            dtAdapter = Nothing
            ' One row is applied directly, no rows shows a message, and several rows are listed
            ' for the operator to choose from.
            If ds.Tables("SearchItem").Rows.Count = 1 Then
                frmMain.SetMember(ds.Tables("SearchItem").Rows(0)("Code").ToString)
                frmMain.sIsMember = ds.Tables("SearchItem").Rows(0)("IsMember").ToString

                ' Delays disposal by one TimerRefresh tick after the member has been set.
                cacheTime = 1
                TimerRefresh.Enabled = True
                If Not TimerRefresh.Enabled Then
                    Me.Close()
                End If
            ElseIf ds.Tables("SearchItem").Rows.Count = 0 Then
                ShowWaitDialog("No Record Found.", True, "")
            Else
                dgSearch1.DataSource = ds.Tables("SearchItem")
                Using FormSetTableAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
                    ' Saved layouts are keyed by the form name plus ".GridMainView1"; if there is
                    ' no saved row, the columns are best-fitted instead.
                    FormSetTableAdapter.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")
                    If Me.FNBDataSet.AcFormSetting.Rows.Count = 0 Then
                        GridMainView1.BestFitColumns()
                    Else
                        LoadGridSetting(GridMainView1, FNBDataSet.AcFormSetting)
                    End If
                End Using

                bmSearch = Me.BindingContext(ds.Tables("SearchItem"))
            End If

        Catch ex As Exception
            CatchError(50031, "Error Saving Record", ex.Message)
        End Try

    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        ' Enter with text searches and then clears the box. Enter on an empty box confirms the
        ' focused row if results exist, otherwise it searches with an empty value, which in
        ' contains mode matches every eligible card.
        If e.KeyCode = Keys.Enter Then
            If txtValue.Text <> "" Then
                btnSearch_Click(sender, e)
                txtValue.Text = ""
            Else
                If GridMainView1.RowCount > 0 Then
                    btnOK_Click(sender, e)
                Else
                    btnSearch_Click(sender, e)
                End If
            End If
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)
        End If
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        If GridMainView1.RowCount > 0 Then
            bmSearch.Position -= 1
        End If
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        If GridMainView1.RowCount > 0 Then
            bmSearch.Position += 1
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmCustomerLookup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Opens the on-screen keyboard only when Control is the sole modifier held with B.
                If ModifierKeys = Keys.Control Then btnKeyboard_Click(Nothing, Nothing)
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnSearch_Click(sender, e)
        End Select
    End Sub

    Private Sub dgSearch_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        btnOK_Click(sender, e)
    End Sub

    Private Sub dgSearch_KeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub txtValue_TextChanged(sender As Object, e As EventArgs) Handles txtValue.TextChanged
        ' The time limit is active only when iMemberTime is positive, and timing starts only on
        ' the first non-empty text while the counter is idle.
        If iMemberTime > 0 Then
            If txtValue.Text <> "" And iLoginTime = 0 Then
                TimerLogin.Interval = 1000
                iLoginTime = 0
                TimerLogin.Enabled = True
            End If
        End If
        ' Text recognized as card-track data is reduced to the code, searched at once, and then
        ' cleared, and TimerRefresh is started to close the form.
        If CheckTrackInfo(txtValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo) = True Then
            textStr = FilterTrackInfo(txtValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo)
            txtValue.Text = textStr.Trim
            btnSearch_Click(sender, e)
            cacheTime = 1
            txtValue.Text = ""
            TimerRefresh.Enabled = True
        End If
    End Sub

    Private Sub TimerLogin_Tick(sender As Object, e As EventArgs) Handles TimerLogin.Tick
        iLoginTime = iLoginTime + 1
        ' TimerLogin fires every 1000 ms, so with iMemberTime = 10 the warning appears after 9
        ' ticks. The counter is then reset and the entry cleared, so the operator starts over.
        If iMemberTime - 1 = iLoginTime Then
            ShowWaitDialog("Please Input Your Custmer/Member Code Within " + iMemberTime.ToString + " Seconds", True, "")
            TimerLogin.Enabled = False
            iLoginTime = 0
            txtValue.Text = ""
            txtValue.Focus()
        End If
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        Me.txtValue.Select()
        ShowKeyboard("Customer Lookup", False)
    End Sub

    Private Sub dgSearch_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        btnOK_Click(sender, e)
    End Sub

    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick
        ' With cacheTime 1, the first tick clears the box and drops the count to 0, and the second
        ' tick stops TimerLogin and disposes the form.
        If cacheTime > 0 Then
            txtValue.Text = ""
            cacheTime -= 1
        Else
            TimerLogin.Enabled = False
            Me.Dispose()
        End If
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        Dim DResult As System.Windows.Forms.DialogResult

        DResult = ShowConfirmDialog("Are You Sure to Save Current Grid Layout?")

        If DResult = Windows.Forms.DialogResult.Yes Then
            SaveGridSetting(GridMainView1, FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        Dim DResult As System.Windows.Forms.DialogResult

        DResult = ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?")

        If DResult = Windows.Forms.DialogResult.Yes Then
            ' Deleting the stored layout row makes the next search best-fit the columns; the
            ' message asks the operator to log in again so the default layout shows.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " + stQuotedStr(Me.Name & ".GridMainView1"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            GridMainView1.RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking the grid or pressing Enter in it all route to btnOK_Click, which applies the
    ''' focused row.
    ''' </summary>
    Private Sub dgSearch1_DoubleClick(sender As Object, e As EventArgs) Handles dgSearch1.DoubleClick
        btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub dgSearch1_KeyDown(sender As Object, e As KeyEventArgs) Handles dgSearch1.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub dgSearch1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles dgSearch1.MouseDoubleClick
        btnOK_Click(sender, e)
    End Sub

    Private Sub frmCustomerLookup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus goes to the input box so that typed or swiped input lands there as soon as the
        ' form appears.
        txtValue.Focus()
    End Sub

End Class
