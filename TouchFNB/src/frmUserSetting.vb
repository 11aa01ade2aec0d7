Imports System.Data.SqlClient

Public Class frmUserSetting
    ''' <summary>
    ''' Set only by btnPict_Click and cleared by OnNewEdit. btnSave copies it into PicturePath only
    ''' when it is non-empty and differs from the stored path, so an edit without a new picture
    ''' keeps the old one.
    ''' </summary>
    Dim sPicPath As String
    Dim sAddEditStatus As String
    ''' <summary>
    ''' Shared, so there is one value for all instances and it can be reached by class name. It
    ''' takes the template box text before the lookup dialog opens and when an edit starts.
    ''' </summary>
    Public Shared sTempID As String
    ''' <summary>
    ''' Whatever this holds replaces the template box text each time the form is activated.
    ''' btnNew_Click blanks it and btnEditDoc_Click loads it from the stored user, so those paths do
    ''' not show a value left over from an earlier user.
    ''' </summary>
    Public Shared sValue As String

    Private Sub frmUserSetting_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Runs on every activation, including when a modal dialog opened from this form closes, so
        ' the box always ends up showing sValue.
        beTempID.Text = sValue
    End Sub

    Private Sub frmUserSetting_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Both tables must be filled before the steps below. The rights grid and the user fields
        ' read these rows, and SetAccess marks them per user.
        Me.SysModuleTableAdapter.Fill(Me.LookUpDataSet.SysModule)
        Me.AcPersonalTableAdapter.Fill(Me.FNBDataSet.AcPersonal)
        GetData()
        ' Puts the first user in the bound detail controls before the form is shown.
        BSAcPersonal.Position = 0
        ' Raising SelectedIndexChanged filters the rights grid to the first module. GetData must
        ' have added at least one module, because index 0 on an empty list box throws.
        lstModule.SelectedIndex = 0
        OnShow()
        ' Index 0 is read by btnGenerate_Click as "active users only".
        cboRecord.SelectedIndex = 0
        ' Called with Nothing because the handler ignores its arguments. Here it applies the
        ' Active = 'Y' filter to the user list.
        Call btnGenerate_Click(Nothing, Nothing)

        ' With no button-visibility templates defined, the picker and its label are hidden, so a
        ' template can't be assigned.
        If OpenSql("Select * from AcPOSSysModuleButtonVisibilityTemplateM").Rows.Count = 0 Then
            beTempID.Visible = False
            lblButtonVisibility.Visible = False
        End If

        ' Only a "Y" setting keeps the typed case. Any other value forces uppercase, so passwords
        ' are then stored in uppercase.
        If sIsEnforcePasswordComplexityForPOSUser = "Y" Then
            txtPassword.CharacterCasing = CharacterCasing.Normal
        Else
            txtPassword.CharacterCasing = CharacterCasing.Upper
        End If
    End Sub


    Private Sub btncancel_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub


    Private Sub GetData()
        Dim sql As String
        Dim dt1 As New DataTable
        Dim da As SqlDataAdapter

        ' The default query, used when neither branch below replaces it. DISTINCT applies to the
        ' (ModuleCode, ModuleId) pair, so a code stored with two IDs is listed twice.
        sql = "Select Distinct(ModuleCode),ModuleId from SysModule Order by ModuleId"
        ' The basic-retail check wins. The retail flag and iRockey = 3 are only tested when it is
        ' off, and each branch excludes its own fixed set of module IDs.
        If frmLogin.sBasicRetail Then
            sql = "Select Distinct(ModuleCode),ModuleId from SysModule Where ModuleID Not IN ('90005','90008','90009','90010','90011','90012','90006','90022') Order by ModuleId"
        Else
            If sIsRetail = "Y" Or frmLogin.iRockey = 3 Then
                sql = "Select Distinct(ModuleCode),ModuleId from SysModule Where ModuleID Not IN ('90008','90010','90006','90013','90014','90015','90016','90017','90018','90019','90020','90021') Order by ModuleId"
            Else
                sql = "Select Distinct(ModuleCode),ModuleId from SysModule Where ModuleID Not IN ('90013','90014','90015','90016','90017','90018','90019','90020','90021') Order by ModuleId"
            End If
        End If

        da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
        da.Fill(dt1)
        da.Dispose()
        ' Items are appended without clearing the list, so the list is correct only because Load
        ' is the sole caller.
        For Each dr As DataRow In dt1.Rows
            lstModule.Items.Add(dr("ModuleCode").ToString)
        Next
    End Sub

    ''' <summary>
    ''' Loads one user's rights into the in-memory Access column of SysModule, which the rights grid
    ''' shows through BSSysModule. For example, if SysModuleUser holds TranIDs 10001 and 10005 for
    ''' the user, those two rows become "Y" and every other row "N".
    ''' </summary>
    Private Sub SetAccess(ByVal sCode As String)
        Dim sql As String
        Dim dt1 As New DataTable
        Dim da As SqlDataAdapter

        Dim dr1() As DataRow

        ' The table is shared by all users shown on this form. Without this reset, ticks from the
        ' previously shown user would stay on rows the new user lacks.
        For Each dr As DataRow In Me.LookUpDataSet.SysModule.Rows
            dr.BeginEdit()
            dr("Access") = "N"
            dr.EndEdit()
        Next

        sql = "Select TranID from SysModuleUser where UserCode = " & stQuotedStr(sCode)
        da = New SqlClient.SqlDataAdapter(sql, frmLogin.ConnectionString)
        da.Fill(dt1)

        For Each dr As DataRow In dt1.Rows
            ' The TranID is put into the filter unquoted, so it is compared as a number.
            dr1 = Me.LookUpDataSet.SysModule.Select("TranID = " & dr("TranID").ToString)
            For Each ddr In dr1
                ddr.BeginEdit()
                ddr("Access") = "Y"
                ddr.EndEdit()
            Next
        Next
        da.Dispose()
    End Sub

    ''' <summary>
    ''' Replaces a user's rights: first every existing row for the code is deleted, then one insert
    ''' is built for each SysModule row marked "Y". The rows are not filtered by module, so ticks in
    ''' every module are saved. If no row is ticked, only the delete runs and the user ends up with
    ''' no rights.
    ''' </summary>
    Private Sub SaveAccess(ByVal sUserCode As String)
        Dim sql As String

        sql = "Delete From SysmoduleUser where Usercode = " & stQuotedStr(sUserCode)
        ExecSQL(sql)

        sql = ""
        ' All inserts are concatenated into one batch. For example, ticks on TranIDs 10001 and
        ' 10002 for user A1 send a single command holding two INSERT statements.
        For Each dr As DataRow In Me.LookUpDataSet.SysModule.Rows
            If dr("Access").ToString = "Y" Then
                sql = sql & " Insert into SysModuleUser (TranID,UserCode)" & _
                                    "Values(" & dr("TranID").ToString & "," & stQuotedStr(sUserCode) & ")"
            End If
        Next
        ' Skips the call when nothing is ticked, so an empty command is never sent.
        If sql <> "" Then
            ExecSQL(sql)
        End If
    End Sub

    ''' <summary>
    ''' Shows only the selected module's rights. Ticks on other modules stay in the table and are
    ''' still saved.
    ''' </summary>
    Private Sub lstModule_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstModule.SelectedIndexChanged
        If frmLogin.sBasicRetail Then
            ' In basic-retail mode a fixed list of TranIDs is also hidden inside every module.
            ' Hidden rows can still be ticked by Tick All and saved.
            BSSysModule.Filter = "moduleCode =" & stQuotedStr(lstModule.SelectedItem.ToString) & " And TranID <>'10011' And TranID <> '10010' And TranID <>'10012' And TranID <>'10021' And TranID <>'10022' And TranID <>'10023' And TranID <>'10024' And TranID <>'10029' And TranID <>'10042' And TranID <>'10019'And TranID <>'10043' And TranID <>'10044' And TranID <>'10069' And TranID <>'10038' And TranID <>'10070' And TranID <>'10071' And TranID <>'10063'"
        Else
            BSSysModule.Filter = "moduleCode =" & stQuotedStr(lstModule.SelectedItem.ToString)
        End If
    End Sub


    Private Sub btnFirst_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFirst.Click, btnFirstDoc.Click
        BSAcPersonal.MoveFirst()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrevious.Click, btnPreviousDoc.Click
        BSAcPersonal.MovePrevious()
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click, btnNextDoc.Click
        BSAcPersonal.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLast.Click, btnLastDoc.Click
        BSAcPersonal.MoveLast()
    End Sub

    ''' <summary>
    ''' sValue is cleared first, so the next activation blanks the template box. OnNewEdit switches
    ''' the form into edit state before the new row is added.
    ''' </summary>
    Private Sub btnNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewDoc.Click, btnNew.Click
        sValue = ""
        OnNewEdit()
        BSAcPersonal.AddNew()
        ' Mono's BindingSource stays on the old row after AddNew: the new row, added last, is made current.
        BSAcPersonal.Position = BSAcPersonal.Count - 1
        ' An enabled code box is the form's marker for an unsaved new user. btnEditDoc_Click
        ' disables it, and txtPassword_Leave and btnFingerPrint_Click test it.
        txtCode.Enabled = True
        txtCode.Focus()
        ' These defaults matter because btnSave_Click turns the control states into the row's Y/N
        ' flags.
        rbActive.Checked = True
        chkSupervisor.Checked = False
        IsSystemUser.Checked = True
        chkPassword.Checked = True
        Application.DoEvents()
        PictUser.Image = My.Resources.Resources.Administrator
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEdit.Click
        ' Edit mode has one path: the toolbar and form buttons both run btnEditDoc_Click.
        Call btnEditDoc_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Read-only state. It locks the rights grid and detail panel but leaves navigation buttons as
    ''' they are, so it is used both at load and as the last step of OnSaveCancel.
    ''' </summary>
    Private Sub OnShow()
        btnSaveDoc.Enabled = False
        btnCancelDoc.Enabled = False
        btnKeyboardDoc.Enabled = False

        dgAccess.Enabled = False
        plview.Enabled = False
        btnTickAll.Enabled = False
        btnUntickAll.Enabled = False

    End Sub

    ''' <summary>
    ''' Edit state for both New and Edit. It shows the detail tab and hides the tabs, and it
    ''' disables navigation, New, Delete and Close, so the current row cannot change mid-edit.
    ''' plview.Enabled then serves as the "editing" flag read by the Leave handlers.
    ''' </summary>
    Private Sub OnNewEdit()
        sPicPath = ""
        tcbrowse.SelectedTabIndex = 1
        tcbrowse.TabsVisible = False
        btnNewDoc.Enabled = False
        btnDeleteDoc.Enabled = False
        btnSaveDoc.Enabled = True
        btnCancelDoc.Enabled = True
        btnCloseDoc.Enabled = False
        btnFirstDoc.Enabled = False
        btnPreviousDoc.Enabled = False
        btnLastDoc.Enabled = False
        btnNextDoc.Enabled = False
        btnEditDoc.Enabled = False
        dgAccess.Enabled = True
        plview.Enabled = True
        btnTickAll.Enabled = True
        btnUntickAll.Enabled = True
        btnKeyboardDoc.Enabled = True
        btnPict.Enabled = True
        txtCode.Focus()

    End Sub

    ''' <summary>
    ''' Reverses OnNewEdit, then OnShow turns Save, Cancel and Keyboard off again.
    ''' </summary>
    Private Sub OnSaveCancel()
        btnNewDoc.Enabled = True
        btnDeleteDoc.Enabled = True
        btnCloseDoc.Enabled = True
        btnFirstDoc.Enabled = True
        btnPreviousDoc.Enabled = True
        btnLastDoc.Enabled = True
        btnNextDoc.Enabled = True
        dgAccess.Enabled = False
        plview.Enabled = False
        btnTickAll.Enabled = False
        btnUntickAll.Enabled = False
        tcbrowse.TabsVisible = True
        btnEditDoc.Enabled = True
        btnKeyboardDoc.Enabled = False
        btnPict.Enabled = False

        OnShow()
    End Sub


    ''' <summary>
    ''' Checks the input, writes the control states into the current row as Y/N flags, saves the row
    ''' through the adapter, and then rewrites the user's rights with SaveAccess. The early exits
    ''' leave the form in edit mode, while both success and failure end in OnSaveCancel.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveDoc.Click, btnSave.Click
        Me.Validate()


        Dim dt As New DataTable
        Dim sCodeOld As String = ""

        ' Or evaluates all three tests; any blank field stops the save without touching the row.
        If txtPassword.Text = "" Or txtCode.Text = "" Or txtName.Text = "" Then
            ShowWaitDialog("User Code, Name and Password Cannot be blank.", True, "")
            Exit Sub
        End If

        ' Compares the encrypted form of the typed password with the stored ones. The current code
        ' is excluded, so re-saving a user with an unchanged password passes.
        dt = OpenSql("Select * From AcPersonal Where FnBPassword = dbo.fn_Encriptar(" & stQuotedStr(txtPassword.Text) & ") And Code<>" & stQuotedStr(txtCode.Text))
        If dt.Rows.Count > 0 Then
            ShowWaitDialog("Password Already Exists.", True, "")
            txtPassword.Text = ""
            txtPassword.Focus()
            Exit Sub
        End If

        Try
            ' Moving focus off txtDiscount lets its binding push the typed value before the row is
            ' written.
            If txtDiscount.Focused Then
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
            txtCode.Focus()


            With CType(BSAcPersonal.Current, DataRowView).Row
                .BeginEdit()
                dt.Clear()

                ' The row stores the value returned by dbo.fn_Encriptar, not the typed text. A
                ' SELECT with no FROM returns one row, so Rows(0) exists.
                dt = OpenSql("Select dbo.fn_Encriptar(" & stQuotedStr(txtPassword.Text) & ") as FNBPassword")
                .Item("FNBPassword") = dt.Rows(0).Item("FNBPassword").ToString

                ' A Detached or Added row is a new user, so only then are the creator fields set.
                ' EditBy and EditDate are set on every save.
                If .RowState = DataRowState.Detached Or .RowState = DataRowState.Added Then
                    .Item("CreateBy") = frmLogin.sCashier
                    .Item("CreateDate") = Now
                End If
                .Item("EditBy") = frmLogin.sCashier
                .Item("Editdate") = Now
                .Item("IsNew") = "Y"
                .Item("AcPOSSysModuleButtonVisibilityTemplateMID") = beTempID.Text
                If rbActive.Checked = True Then
                    .Item("Active") = "Y"
                Else
                    .Item("Active") = "N"
                    ' Set only for inactive users. It is the same trimmed code as the other
                    ' branch, so SaveAccess always gets txtCode.Text.Trim.
                    sCodeOld = txtCode.Text.Trim
                End If

                If chkSupervisor.Checked = True Then
                    .Item("IsSupervisor") = "Y"
                Else
                    .Item("IsSupervisor") = "N"
                End If

                If IsSystemUser.Checked = True Then
                    .Item("IsSystemUser") = "Y"
                Else
                    .Item("IsSystemUser") = "N"
                End If

                If sPicPath <> "" And sPicPath <> .Item("PicturePath").ToString Then
                    .Item("PicturePath") = sPicPath
                End If

                If chkPassword.Checked = True Then
                    .Item("CanPassword") = "Y"
                Else
                    .Item("CanPassword") = "N"
                End If

                If chkMSR.Checked = True Then
                    .Item("CanMSR") = "Y"
                Else
                    .Item("CanMSR") = "N"
                End If

                If chkFingerPrint.Checked = True Then
                    .Item("CanFingerPrint") = "Y"
                Else
                    .Item("CanFingerPrint") = "N"
                End If

                .EndEdit()
            End With
            Me.Validate()
            Me.BSAcPersonal.EndEdit()
            ' The user row is written before the rights, so a new user exists when SaveAccess
            ' inserts rows for its code.
            Me.AcPersonalTableAdapter.Update(Me.FNBDataSet.AcPersonal)

            If sCodeOld.Trim.Length > 0 Then
                SaveAccess(sCodeOld)
            Else
                SaveAccess(txtCode.Text.Trim)
            End If

            If sAddUserToSm = "Y" Then
                InsertUserToSM()
            End If
        Catch ex As Exception
            ' RejectChanges reverts every pending change in AcPersonal. A new row that failed to
            ' save is removed, and editing ends.
            CatchError(50064, "Error Saving Record", ex.Message)
            Me.FNBDataSet.AcPersonal.RejectChanges()
        End Try

        OnSaveCancel()
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard.Click, btnKeyboardDoc.Click
        ShowKeyboard("User Setting", False)
    End Sub

    ''' <summary>
    ''' Runs five reference checks, each stopping the delete when stCanDelete returns True. After
    ''' confirmation it removes the user's rights, then deletes the row and sends it through the
    ''' adapter.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click, btnDeleteDoc.Click
        If dgBrowse.CurrentRow Is Nothing Then
            Exit Sub
        End If

        If stCanDelete("Accsm", "Cashier", dgBrowse.CurrentRow.Cells("Code").Value.ToString) = True Then
            Exit Sub
        End If

        If stCanDelete("Accsm", "CreateBy", dgBrowse.CurrentRow.Cells("Code").Value.ToString) = True Then
            Exit Sub
        End If

        If stCanDelete("Accshcnt", "CashierId", dgBrowse.CurrentRow.Cells("Code").Value.ToString) = True Then
            Exit Sub
        End If

        If stCanDelete("AccshinOut", "CashierId", dgBrowse.CurrentRow.Cells("Code").Value.ToString) = True Then
            Exit Sub
        End If

        If stCanDelete("AccshinOut", "SupervisorId", dgBrowse.CurrentRow.Cells("Code").Value.ToString) = True Then
            Exit Sub
        End If

        If ShowConfirmDialog("Are you sure to delete this Record?") = Windows.Forms.DialogResult.Yes Then
            With CType(BSAcPersonal.Current, DataRowView).Row

                ' The user's SysModuleUser rows are deleted before the user row itself.
                ExecSQL("Delete From SysModuleUser Where Usercode = " & stQuotedStr(.Item("code").ToString))

                .BeginEdit()
                .Delete()
                .EndEdit()
            End With
            ' Update sends the DELETE for the row marked by Delete above.
            AcPersonalTableAdapter.Update(Me.FNBDataSet.AcPersonal)

        End If

    End Sub


    ''' <summary>
    ''' The row whose flags and rights are currently loaded into the controls. It is compared by
    ''' reference, so the same row is not reloaded.
    ''' </summary>
    Private drShown As DataRow

    ''' <summary>
    ''' Copies the current row's Y/N flags into the check controls; anything other than "Y", DBNull
    ''' included, leaves a box unchecked. It then loads the user's rights through SetAccess. Passing
    ''' Nothing as sender skips the same-row guard and forces a reload.
    ''' </summary>
    Private Sub BSAcPersonal_PositionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BSAcPersonal.PositionChanged
        If BSAcPersonal.Count > 0 Then
            ' Mono raises PositionChanged also when the shown row is saved in place: its unsaved rights stay.
            If sender IsNot Nothing AndAlso CType(BSAcPersonal.Current, DataRowView).Row Is drShown Then Exit Sub
            drShown = CType(BSAcPersonal.Current, DataRowView).Row
            With CType(BSAcPersonal.Current, DataRowView).Row
                If .Item("active").ToString = "Y" Then
                    rbActive.Checked = True
                Else
                    rbActive.Checked = False
                End If

                If .Item("IsSupervisor").ToString = "Y" Then
                    chkSupervisor.Checked = True
                Else
                    chkSupervisor.Checked = False
                End If

                If .Item("IsSystemUser").ToString = "Y" Then
                    IsSystemUser.Checked = True
                Else
                    IsSystemUser.Checked = False
                End If

                If .Item("CanPassword").ToString = "Y" Then
                    chkPassword.Checked = True
                Else
                    chkPassword.Checked = False
                End If

                If .Item("CanMSR").ToString = "Y" Then
                    chkMSR.Checked = True
                Else
                    chkMSR.Checked = False
                End If

                If .Item("CanFingerPrint").ToString = "Y" Then
                    chkFingerPrint.Checked = True
                Else
                    chkFingerPrint.Checked = False
                End If

                SetAccess(.Item("Code").ToString)
            End With

        End If
    End Sub

    ''' <summary>
    ''' Pending binding edits are cancelled before RejectChanges, so a new user row is dropped and
    ''' rights ticks are reverted. The forced PositionChanged call then reloads flags and rights
    ''' from the database, whatever RejectChanges restored.
    ''' </summary>
    Private Sub btnCancelDoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelDoc.Click
        BSAcPersonal.CancelEdit()
        Me.FNBDataSet.AcPersonal.RejectChanges()

        BSSysModule.CancelEdit()
        Me.LookUpDataSet.SysModule.RejectChanges()

        OnSaveCancel()
        BSAcPersonal_PositionChanged(Nothing, Nothing)
    End Sub

    Private Sub btnCloseDoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseDoc.Click
        Me.Close()
    End Sub

    Private Sub frmUserSetting_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown

        ' Modifier tests use equality, so Ctrl+Shift+D does not delete. Only F2 checks its
        ' button's Enabled state; the other keys call their handlers in any mode.
        Select Case e.KeyCode
            Case Keys.F2
                If btnNewDoc.Enabled Then Call btnNew_Click(sender, e)

            Case Keys.D
                If Control.ModifierKeys = Keys.Control Then
                    Call btnDelete_Click(sender, e)
                End If

            Case Keys.E
                If Control.ModifierKeys = Keys.Control Then
                    Call btnEditDoc_Click(sender, e)
                End If

            Case Keys.Enter
                If Control.ModifierKeys = Keys.Control Then
                    Call btnSave_Click(sender, e)
                End If
                ' The exact type name is compared, so only plain TextBox and ComboBox controls
                ' advance focus on Enter. This runs after Ctrl+Enter's save as well.
                If Me.ActiveControl.GetType.ToString = GetType(TextBox).ToString Or Me.ActiveControl.GetType.ToString = GetType(ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If

            Case Keys.C
                If Control.ModifierKeys = Keys.Control Then
                    Call btnCancelDoc_Click(sender, e)
                End If

            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    Call btnKeyboard_Click(sender, e)
                End If

            Case Keys.Escape
                Call btnCloseDoc_Click(sender, e)

            Case Keys.F10
                Call btnGenerate_Click(sender, e)

            Case Keys.T
                If Control.ModifierKeys = Keys.Alt Then
                    Call btnTickAll_Click(sender, e)
                End If

            Case Keys.U
                If Control.ModifierKeys = Keys.Alt Then
                    Call btnUntickAll_Click(sender, e)
                End If

        End Select


    End Sub

    ''' <summary>
    ''' Disables the code box, marking the user as existing. It loads the stored template ID into
    ''' the box and both shared fields so the next activation keeps it. The password box text is
    ''' then passed through dbo.fn_DesEncriptar, and btnSave applies dbo.fn_Encriptar to whatever
    ''' the box then holds.
    ''' </summary>
    Private Sub btnEditDoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnEditDoc.Click
        Dim dt As New DataTable

        txtCode.Enabled = False
        txtName.Focus()

        dt = OpenSql("Select AcPOSSysModuleButtonVisibilityTemplateMID from acPersonal where code = " & stQuotedStr(txtCode.Text) & "")
        If dt.Rows.Count > 0 Then
            beTempID.Text = dt.Rows(0).Item("AcPOSSysModuleButtonVisibilityTemplateMID").ToString
        End If
        sTempID = beTempID.Text
        sValue = beTempID.Text
        OnNewEdit()

        Dim p As New DataTable

        p = OpenSql("Select dbo.fn_DesEncriptar(" & stQuotedStr(txtPassword.Text) & ") as FNBPassword")
        txtPassword.Text = p.Rows(0).Item("FNBPassword").ToString


    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtCode.Leave
        ' The lookup runs only in edit mode. An existing code clears the box and keeps focus
        ' there.
        If plview.Enabled = True Then
            If stIsCodeExist("AcPersonal", "Code", txtCode.Text) = True Then
                txtCode.Text = ""
                txtCode.Focus()
            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub txtPassword_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtPassword.Leave
        If plview.Enabled = True Then
            ' Only new users are checked here, with a parameterized query. Edited users rely on
            ' btnSave_Click's check, which excludes their own code.
            If txtCode.Enabled = True Then
                Dim cmdPassword As New SmartPOSCommand("Select Code From AcPersonal Where FnBPassword = dbo.fn_Encriptar(@Password#s)")
                cmdPassword.SetParameter("Password", txtPassword.Text)
                If cmdPassword.ExecuteDataTable().Rows.Count > 0 Then
                    ShowWaitDialog("Password Already Exists.", True, "")
                    txtPassword.Text = ""
                    txtPassword.Focus()
                End If
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Applies to every SysModule row, not only the module filtered into the grid.
    ''' </summary>
    Private Sub btnTickAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTickAll.Click
        For Each dr As DataRow In Me.LookUpDataSet.SysModule.Rows
            dr.BeginEdit()
            dr("Access") = "Y"
            dr.EndEdit()
        Next
    End Sub

    Private Sub btnUntickAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUntickAll.Click
        For Each dr As DataRow In Me.LookUpDataSet.SysModule.Rows
            dr.BeginEdit()
            dr("Access") = "N"
            dr.EndEdit()
        Next
    End Sub

    Private Sub btnGenerate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGenerate.Click
        ' Index 0 shows active users only; any other choice removes the filter and shows all
        ' users.
        If cboRecord.SelectedIndex = 0 Then
            BSAcPersonal.Filter = "Active = 'Y'"
        Else
            BSAcPersonal.RemoveFilter()
        End If
    End Sub

    Private Sub btnClone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClone.Click
        If BSAcPersonal.Count > 0 Then
            With CType(BSAcPersonal.Current, DataRowView).Row
                ' Passes the current user's code to the default instance of frmCloneAccess before
                ' showing it modally.
                frmCloneAccess.lblUserCode.Text = .Item("Code").ToString
                frmCloneAccess.ShowDialog()
            End With
        End If
    End Sub

    Private Sub TabControlPanel2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TabControlPanel2.Click

    End Sub


    Private Sub txtCode_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCode.TextChanged

    End Sub

    Private Sub btnPict_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPict.Click

        Try
            ' On cancel FileName keeps its earlier value, which may be empty. btnSave_Click treats
            ' an empty sPicPath as "no new picture".
            OpenPictDir.ShowDialog()
            sPicPath = OpenPictDir.FileName.ToString
            PictUser.ImageLocation = sPicPath
        Catch
            PictUser.Image = PictUser.ErrorImage
        End Try

    End Sub

    Private Sub tcbrowse_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles tcbrowse.SelectedTabChanged
        ' Tab 1 is the detail tab. Opening it shows the current row's picture, and an empty path
        ' shows ErrorImage.
        If tcbrowse.SelectedTabIndex = 1 AndAlso BSAcPersonal.Current IsNot Nothing Then
            With CType(BSAcPersonal.Current, DataRowView).Row
                If .Item("PicturePath").ToString <> "" Then
                    Try
                        PictUser.ImageLocation = .Item("PicturePath").ToString
                    Catch
                        PictUser.Image = PictUser.ErrorImage
                    End Try

                Else
                    PictUser.Image = PictUser.ErrorImage
                End If
            End With
        End If
    End Sub

    Private Sub beTempID_Click(ByVal sender As Object, ByVal e As EventArgs) Handles beTempID.Click
        ' Hands the current box text to the shared field before the lookup opens. After it closes,
        ' the Activated handler copies sValue into the box.
        sTempID = beTempID.Text
        Using objFrmLookUp As New frmButtonVisibilityLookup
            objFrmLookUp.ShowDialog()
        End Using
    End Sub

    Private Sub beTempID_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles beTempID.KeyPress
        ' Every key is marked handled here, so nothing typed reaches the box whatever the tests
        ' below find; the box is filled only through sValue. The range [A-z] also covers the few
        ' symbols between Z and a.
        e.Handled = True

        If e.KeyChar Like "[A-z]" Then
            e.Handled = True
        End If

        If e.KeyChar Like "[A-z]" Then
            e.KeyChar = ChrW(8)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    Private Sub btnFingerPrint_Click(sender As Object, e As EventArgs) Handles btnFingerPrint.Click
        ' An enabled code box means the user is not yet saved, so the fingerprint form would get a
        ' code with no stored user.
        If txtCode.Enabled = True Then
            ShowWaitDialog("Please Save before Adding FingerPrint for the User", True, "")
            Exit Sub
        End If

        Using objfrmUserFingerPrint As New frmUserFingerPrint
            objfrmUserFingerPrint.txtCode.Text = txtCode.Text
            objfrmUserFingerPrint.ShowDialog()
        End Using
    End Sub

End Class
