' Lets the user pick or type a button visibility template ID, look up that template's detail rows
' and hand the chosen text back to frmUserSetting. Load fills cboValue from the template master
' table and then puts frmUserSetting.sTempID in the box. btnSearch_Click queries the detail rows
' through a LIKE parameter: a single match goes to frmMain and the form disposes itself through
' TimerRefresh, while several matches fill the grid and bind bmSearch for Up/Down moves. OK, Enter
' and double-clicks all run btnOK_Click. TimerLogin and TimerRefresh count down through iLoginTime
' and cacheTime.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Public Class frmButtonVisibilityLookup

    ''' <summary>
    ''' Assigned only in the multi-row branch of btnSearch_Click. btnUp and btnDown move its
    ''' Position only while the grid has rows.
    ''' </summary>
    Public bmSearch As BindingManagerBase
    ''' <summary>
    ''' Seconds counted by TimerLogin. It is reset to 0 on load and when the time limit fires, and
    ''' cboValue_TextChanged starts the timer only while it is 0.
    ''' </summary>
    Dim iLoginTime As Integer
    Dim textStr As String
    ''' <summary>
    ''' TimerRefresh ticks left before the form disposes. A value of 1 gives one tick that clears
    ''' the items and a second tick that disposes.
    ''' </summary>
    Dim cacheTime As Integer
    ''' <summary>
    ''' Shared, so it keeps its value across instances of the form. Each search rebuilds it as a
    ''' LIKE clause from the typed text.
    ''' </summary>
    Public Shared sType As String

    Private Sub frmButtonVisibilityLookup_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves the sort-column index so that the next Load can restore it.
        My.Settings.CustomerSearch = cboSearch.SelectedIndex
        My.Settings.Save()
    End Sub

    Private Sub frmButtonVisibilityLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.AcPersonalTableAdapter.Fill(Me.FNBDataSet.AcPersonal)

        'get last position
        Try
            ' If the saved index is outside the combo's item range, the setter throws and index 0
            ' is used.
            cboSearch.SelectedIndex = My.Settings.CustomerSearch
        Catch ex As Exception
            cboSearch.SelectedIndex = 0
        End Try

        ' Index 0 gives an exact match in btnSearch_Click; any other index wraps the text in %
        ' signs for a contains match.
        cboType.SelectedIndex = 0

        'Object ID
        Dim strSQLQuery As String
        strSQLQuery = "Select acPOSSysModuleButtonVisibilityTemplateMID,acPOSSysModuleButtonVisibilityTemplateMDesc from AcPOSSysModuleButtonVisibilityTemplateM"

        Dim data As New SqlDataAdapter(strSQLQuery, frmLogin.ConnectionString)
        Dim _data As New DataSet()
        data.Fill(_data, "ButtonVisibility")

        With cboValue
            .DataSource = _data.Tables("ButtonVisibility")
            .ValueMember = "acPOSSysModuleButtonVisibilityTemplateMID"
            .SelectedIndex = 0
        End With

        ' Setting Text after the binding replaces the first-row selection with the ID carried over
        ' from frmUserSetting.
        cboValue.Text = frmUserSetting.sTempID
        iLoginTime = 0

    End Sub
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        TimerLogin.Enabled = False
        ' The text in the box, not a grid row, is what is handed back.
        frmUserSetting.sValue = cboValue.Text
        Me.Dispose()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        TimerLogin.Enabled = False
        Dim strStatement, strOrderBy, strOrderByS As String
        Dim sPattern As String
        Dim _data As New DataSet()
        Try

            ' Example: with "T01" and index 0 the parameter is "T01", so only that ID matches
            ' unless the user typed wildcards. With index 1 it is "%T01%", which also matches
            ' "AT01B".
            If cboType.SelectedIndex = 0 Then
                sType = " Like '" & cboValue.Text & "' "
                sPattern = cboValue.Text
            Else
                sType = " Like '%" & cboValue.Text & "%' "
                sPattern = "%" & cboValue.Text & "%"
            End If

            strOrderBy = " Order by " + cboSearch.SelectedItem.ToString
            strOrderByS = cboSearch.SelectedItem.ToString
            ' The left outer join keeps detail rows that have no SysModuleButtonVisibility row;
            ' their TranCode is null.
            Dim data As New SqlDataAdapter("Select b.IsAllow, c.TranID,c.TranCode From AcPOSSysModuleButtonVisibilityTemplateD b Left Outer Join SysModuleButtonVisibility c On b.TranID = c.TranID Where b.AcPOSSysModuleButtonVisibilityTemplateMID Like @TemplateID Order By b.TranID", frmLogin.ConnectionString)
            data.SelectCommand.Parameters.AddWithValue("@TemplateID", sPattern)
            _data.Clear()
            data.Fill(_data, "SearchItem")

            ' The row count picks the path: one row is applied at once, zero rows shows a message,
            ' and more rows fill the grid.
            If _data.Tables("SearchItem").Rows.Count = 1 Then
                ' TranCode goes to frmMain.SetMember and IsAllow goes to frmMain.sIsMember as
                ' text. With cacheTime 1, TimerRefresh then disposes the form on its second tick.
                frmMain.SetMember(_data.Tables("SearchItem").Rows(0)("TranCode").ToString)
                frmMain.sIsMember = _data.Tables("SearchItem").Rows(0)("IsAllow").ToString
                cacheTime = 1
                TimerRefresh.Enabled = True
                If TimerRefresh.Enabled = False Then Me.Close()
            ElseIf _data.Tables("SearchItem").Rows.Count = 0 Then
                ShowWaitDialog("Invalid Template ID", True, "")
            Else


                dgSearch1.DataSource = _data.Tables("SearchItem")

                Dim AcFormSettingTableAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
                Try

                    ' The layout key is the form name plus ".GridMainView1", the same key that the
                    ' save and restore menu items use.
                    AcFormSettingTableAdapter.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name + ".GridMainView1")

                    LoadGridSetting(GridMainView1, FNBDataSet.AcFormSetting)
                Finally
                    AcFormSettingTableAdapter.Dispose()
                End Try
                ' Taken from the form's BindingContext for the same table that the grid shows, so
                ' changing Position moves the current row.
                bmSearch = Me.BindingContext.Item(_data.Tables("SearchItem"))
            End If
            data.Dispose()
        Catch ex As Exception
            ' Any failure in the query or the layout load is reported under code 50031.
            CatchError(50031, "Error Saving Record", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Enter with text searches and then clears the box. Enter on an empty box confirms if the grid
    ''' has rows, otherwise it searches.
    ''' </summary>
    Private Sub txtValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            If cboValue.Text <> "" Then
                Call btnSearch_Click(sender, e)
                cboValue.Text = ""
            Else
                If GridMainView1.RowCount > 0 Then
                    Call btnOK_Click(sender, e)
                Else
                    Call btnSearch_Click(sender, e)
                End If

            End If
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)
        End If
    End Sub

    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click
        If GridMainView1.RowCount > 0 Then
            ' BindingManagerBase keeps Position within the rows, so pressing Up on the first row
            ' leaves it in place.
            bmSearch.Position -= 1
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click
        If GridMainView1.RowCount > 0 Then
            bmSearch.Position += 1
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmButtonVisibilityLookup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' The equality test accepts Ctrl alone, so Ctrl+Shift+B does not open the
                ' keyboard.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(Nothing, Nothing)
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F10
                btnSearch_Click(sender, e)
        End Select
    End Sub
    Private Sub dgSearch_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        btnOK_Click(sender, e)
    End Sub

    Private Sub dgSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgSearch.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' While iMemberTime is positive, the first text entered starts a one-second timer. Text that
    ''' passes the track check is reduced to the ID field, searched and scheduled for closing.
    ''' </summary>
    Private Sub cboValue_TextChanged(sender As System.Object, e As System.EventArgs)

        If iMemberTime > 0 Then
            If cboValue.Text <> "" And iLoginTime = 0 Then
                TimerLogin.Interval = 1000
                iLoginTime = 0
                TimerLogin.Enabled = True
            End If
        End If

        If CheckTrackInfo(cboValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo) Then
            textStr = FilterTrackInfo(cboValue.Text, sMTrackNum, sMTrackStart, sMTrackEnd, sMTrackColumn, sMFieldSeparator, sMManualReadFr, sMManualReadTo)
            cboValue.Text = textStr.Trim
            Call btnSearch_Click(sender, e)
            cacheTime = 1
            cboValue.Items.Clear()
            TimerRefresh.Enabled = True
        End If
    End Sub

    Private Sub TimerLogin_Tick(sender As System.Object, e As System.EventArgs) Handles TimerLogin.Tick
        iLoginTime += 1
        ' Example: with iMemberTime 10, the message appears on the 9th tick, then the timer stops
        ' and counting starts again from 0.
        If iMemberTime - 1 = iLoginTime Then
            ShowWaitDialog("Please Input Your Template ID Within " & iMemberTime.ToString & " Seconds", True, "")
            TimerLogin.Enabled = False
            iLoginTime = 0
            cboValue.Items.Clear()
        End If
    End Sub

    Private Sub btnKeyboard_Click(sender As System.Object, e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Button Visibility Lookup", False)
    End Sub

    Private Sub dgSearch_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSearch.MouseDoubleClick

        btnOK_Click(sender, e)

    End Sub

    ''' <summary>
    ''' With cacheTime 1, the first tick clears the items and drops the count to 0. The second tick
    ''' stops TimerLogin and disposes the form.
    ''' </summary>
    Private Sub TimerRefresh_Tick(sender As System.Object, e As System.EventArgs) Handles TimerRefresh.Tick
        If cacheTime > 0 Then
            cboValue.Items.Clear()
            cacheTime -= 1
        Else
            TimerLogin.Enabled = False
            Me.Dispose()
        End If
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then

            ' Writes the current layout to AcFormSetting under the same key that the search loads.
            SaveGridSetting(GridMainView1, FNBDataSet.AcFormSetting, Me.Name + ".GridMainView1")

        End If

    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then

            ' Only the stored row is deleted and the grid is not rebuilt here, which is why the
            ' user is told to log in again.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name + ".GridMainView1"))

            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")

            GridMainView1.RefreshData()

        End If

    End Sub

    Private Sub dgSearch1_DoubleClick(sender As Object, e As EventArgs) Handles dgSearch1.DoubleClick
        btnOK_Click(Nothing, Nothing)
    End Sub

    Private Sub dgSearch1_KeyDown(sender As Object, e As KeyEventArgs) Handles dgSearch1.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        End If
    End Sub

    Private Sub dgSearch1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgSearch1.MouseDoubleClick

        btnOK_Click(sender, e)

    End Sub

    Private Sub GridMainView1_RowCellDefaultAlignment(sender As Object, e As RowCellAlignmentEventArgs) Handles GridMainView1.RowCellDefaultAlignment
        ' IsAllow is centred and every other column is left-aligned.
        If e.Column.FieldName = "IsAllow" Then
            e.HorzAlignment = DevExpress.Utils.HorzAlignment.Center
        Else
            e.HorzAlignment = DevExpress.Utils.HorzAlignment.Near
        End If
    End Sub
End Class
