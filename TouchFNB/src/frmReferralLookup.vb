' A lookup dialog that searches active rows of the AcReferral table and writes the chosen
' AcReferralID into the current row of frmMain.BSAccsm and into frmMain.txtReferral.
' btnSearch_Click builds a LIKE query from the match mode in cboType and the columns chosen in
' cboSearch. A single hit is applied at once, several hits fill dgSearch1 so btnOK_Click can take
' the focused row, and no hit shows a message. Input typed or swiped into txtValue can start the
' search by itself, while TimerLogin limits input time when iMemberTime is positive. After an
' automatic hit, TimerRefresh disposes the form, with cacheTime allowing one extra tick first.
Imports System.Data.SqlClient
Public Class frmReferralLookup

    ''' <summary>
    ''' Binding manager over the result table, set only when a search returns more than one row, and
    ''' moved by btnUp_Click and btnDown_Click.
    ''' </summary>
    Public bmSearch As BindingManagerBase
    ''' <summary>
    ''' Seconds counted by TimerLogin since input began, reset on load and when the time limit is
    ''' reached.
    ''' </summary>
    Dim iLoginTime As Integer
    Dim textStr As String
    ''' <summary>
    ''' Number of TimerRefresh ticks that only clear txtValue before the form disposes itself; it is
    ''' always set to 1, so disposal happens on the second tick.
    ''' </summary>
    Dim cacheTime As Integer

    Sub New()

        InitializeComponent()
        ' The custom colours are applied only when the system theme is not "Default".
        If sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub


    Private Sub frmCustomerLookup_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The chosen search column is persisted so the next load can restore it.
        My.Settings.CustomerSearch = cboSearch.SelectedIndex
        My.Settings.Save()
    End Sub

    Private Sub frmstockLookup_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' A stored index that is out of range for the combo's items throws, and the first
            ' column is used instead.
            cboSearch.SelectedIndex = My.Settings.CustomerSearch
        Catch
            cboSearch.SelectedIndex = 0
        End Try

        cboType.SelectedIndex = 0
        txtValue.Text = ""
        iLoginTime = 0
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        TimerLogin.Enabled = False
        Dim M As DataRow
        ' With an empty grid nothing is written and the form just closes; otherwise the focused
        ' row's ID goes into frmMain's current record and its text box.
        If GridMainView1.RowCount > 0 Then
            M = CType(frmMain.BSAccsm.Current, DataRowView).Row
            With M
                .BeginEdit()
                .Item("AcReferralID") = GridMainView1.GetFocusedRowCellValue("AcReferralID").ToString
                .EndEdit()
            End With
            frmMain.txtReferral.Text = GridMainView1.GetFocusedRowCellValue("AcReferralID").ToString
            frmMain.lblRemoveReferral.Visible = True
        End If
        Close()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Stopping the input timer keeps the time-limit message from appearing after a search has
        ' started.
        TimerLogin.Enabled = False
        Dim sSQLCmd As String, sOrderCmd As String
        Dim ssql As String = ""
        Dim sValue As String = ""
        Dim sPattern As String = ""
        Dim ds As DataSet = New DataSet()
        Dim da1 As SqlClient.SqlDataAdapter
        Try
            ' Index 0 is a prefix match and any other index is a contains match, so "AB" becomes
            ' "AB%" or "%AB%". The text is passed as the @Value parameter, and only fixed column
            ' names are concatenated into the SQL.
            If cboType.SelectedIndex = 0 Then
                sValue = " Like @Value "
                sPattern = txtValue.Text & "%"
            Else
                sValue = " Like @Value "
                sPattern = "%" & txtValue.Text & "%"
            End If

            ' Each search choice gives a WHERE fragment and an ORDER BY list; choices 2 and 4 OR
            ' several columns against the same @Value.
            If cboSearch.SelectedIndex = 0 Then
                ssql = "AcReferralID"
                sSQLCmd = "AcReferralID" & sValue
            ElseIf cboSearch.SelectedIndex = 1 Then
                ssql = "AcReferralDesc"
                sSQLCmd = "AcReferralDesc" & sValue
            ElseIf cboSearch.SelectedIndex = 2 Then
                ssql = "Contact1 asc,Contact2 asC"
                sSQLCmd = "Contact1" & sValue & "OR Contact2" & sValue
            ElseIf cboSearch.SelectedIndex = 3 Then
                ssql = "Email"
                sSQLCmd = "Email" & sValue
            ElseIf cboSearch.SelectedIndex = 4 Then
                ssql = "MobileNo asc,Tel1 asc, Tel2 asc"
                sSQLCmd = "MobileNo" & sValue & "OR Tel1" & sValue & "OR Tel2" & sValue
            End If
            sOrderCmd = " Order by " & ssql


            ' Only rows flagged IsActive = 'Y' can be found.
            Dim sSQL1 As String = "Select AcReferralID,AcReferralDesc ,AcReferralGroupID,AcReferralUDGroupID,Address1,Address2,Address3,Address4,Tel1,Tel2,Fax1,Fax2,PostalCode,
                                    Contact1,Contact2,Email,HomePage,MobileNo,Notes from AcReferral where IsActive ='Y'  and " & sSQLCmd & sOrderCmd

            da1 = New SqlDataAdapter(sSQL1, frmLogin.ConnectionString)
            da1.SelectCommand.Parameters.AddWithValue("@Value", sPattern)
            ds.Clear()
            da1.Fill(ds, "SearchItem")
            da1.Dispose()
            ' An exact single hit is written to frmMain straight away without the grid, and the
            ' form is then disposed through TimerRefresh.
            If ds.Tables("SearchItem").Rows.Count = 1 Then
                Dim mRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
                With mRow
                    .BeginEdit()
                    .Item("AcReferralID") = ds.Tables("SearchItem").Rows(0).Item("AcReferralID").ToString
                    .EndEdit()
                End With
                frmMain.txtReferral.Text = ds.Tables("SearchItem").Rows(0).Item("AcReferralID").ToString
                'timer refresh
                cacheTime = 1
                TimerRefresh.Enabled = True
                If Not TimerRefresh.Enabled Then
                    Close()
                End If

            ElseIf ds.Tables("SearchItem").Rows.Count = 0 Then
                ShowWaitDialog("No Record Found.", True, "")
            Else
                ' With several hits, the grid is bound and any layout stored under Me.Name &
                ' ".GridMainView1" is applied; if none is stored, the columns are best-fitted.
                dgSearch1.DataSource = ds.Tables("SearchItem")
                Dim f1 As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
                Try
                    f1.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")
                    If FNBDataSet.AcFormSetting.Rows.Count = 0 Then
                        GridMainView1.BestFitColumns()
                    Else
                        LoadGridSetting(GridMainView1, FNBDataSet.AcFormSetting)
                    End If
                Finally
                    f1.Dispose()
                End Try
                ' bmSearch tracks the same table, so moving its Position moves the grid selection.
                bmSearch = Me.BindingContext(ds.Tables("SearchItem"))
            End If
        Catch ex As Exception
            ' Any failure while querying or applying the result is reported through CatchError
            ' with code 50031.
            CatchError(50031, "Error Saving Record", ex.Message)
        End Try
    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        ' Enter with text searches and clears the box. Enter on an empty box confirms the focused
        ' row if there are results; otherwise it searches with pattern "%" or "%%", which matches
        ' every active referral whose column is not null.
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
        Else
            ' Up and Down move the result selection without leaving the text box.
            If e.KeyCode = Keys.Up Then
                btnUp_Click(sender, e)
            ElseIf e.KeyCode = Keys.Down Then
                btnDown_Click(sender, e)
            End If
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
        Close()
    End Sub

    Private Sub frmCustomerLookup_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Ctrl+B opens the on-screen keyboard; the equality test requires Ctrl to be the
                ' only modifier held.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(Nothing, Nothing)
                End If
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
        If e.KeyCode = Keys.Return Then
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub txtValue_TextChanged(sender As Object, e As EventArgs) Handles txtValue.TextChanged
        ' When a time limit is configured, the first typed character starts one-second ticks, and
        ' the iLoginTime = 0 check keeps the timer from restarting mid-count.
        If iMemberTime > 0 Then
            If txtValue.Text <> "" And iLoginTime = 0 Then
                TimerLogin.Interval = 1000
                iLoginTime = 0
                TimerLogin.Enabled = True
            End If
        End If
        ' Text matching the configured track layout, such as a card swipe, is reduced to its
        ' field, searched at once, and then cleared before TimerRefresh starts.
        If CheckTrackInfo(txtValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo) Then
            textStr = FilterTrackInfo(txtValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo)
            txtValue.Text = textStr.Trim()
            btnSearch_Click(sender, e)
            'timer refresh
            cacheTime = 1
            txtValue.Text = ""
            TimerRefresh.Enabled = True
        End If
    End Sub

    Private Sub TimerLogin_Tick(sender As Object, e As EventArgs) Handles TimerLogin.Tick
        iLoginTime += 1
        ' The limit triggers one tick early: with iMemberTime 5, the message appears after the 4th
        ' tick, about 4 seconds in, and the input is cleared.
        If iMemberTime - 1 = iLoginTime Then
            ShowWaitDialog("Please Input Your Referral Code Within " & iMemberTime.ToString & " Seconds", True, "")
            TimerLogin.Enabled = False
            iLoginTime = 0
            txtValue.Text = ""
            txtValue.Focus()
        End If
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Referral Lookup", False)
    End Sub

    Private Sub dgSearch_MouseDoubleClick(sender As Object, e As MouseEventArgs)
        btnOK_Click(sender, e)
    End Sub

    Private Sub TimerRefresh_Tick(sender As Object, e As EventArgs) Handles TimerRefresh.Tick
        ' The first tick clears the text and drops cacheTime from 1 to 0; the next tick stops
        ' TimerLogin and disposes the form.
        If cacheTime > 0 Then
            txtValue.Text = ""
            cacheTime -= 1
        Else
            TimerLogin.Enabled = False
            Me.Dispose()
        End If

    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = DialogResult.Yes Then
            ' The layout is saved under the same object id that btnSearch_Click loads.
            SaveGridSetting(GridMainView1, FNBDataSet.AcFormSetting, Me.Name & ".GridMainView1")
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = DialogResult.Yes Then
            ' Deleting the stored row does not reset the grid in place, hence the message to log
            ' in again.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & ".GridMainView1"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            GridMainView1.RefreshData()
        End If
    End Sub

    Private Sub dgSearch1_DoubleClick(sender As Object, e As EventArgs) Handles dgSearch1.DoubleClick
        ' Double-click and Enter on the grid all route to btnOK_Click.
        btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub dgSearch1_KeyDown(sender As Object, e As KeyEventArgs) Handles dgSearch1.KeyDown
        If e.KeyCode = Keys.Return Then
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub dgSearch1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles dgSearch1.MouseDoubleClick
        btnOK_Click(sender, e)
    End Sub

    Private Sub frmCustomerLookup_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Focus starts in the text box so typed or swiped input lands there directly.
        txtValue.Focus()
    End Sub
End Class
