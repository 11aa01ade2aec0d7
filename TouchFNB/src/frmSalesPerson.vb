''' <summary>
''' Maintains sales person records in the AcSm table of FNBDataSet, shown through the BSAcSm binding
''' source and written back by AcSmTableAdapter. The form moves between a browse state and an edit
''' state. OnNewEdit disables navigation and record buttons and enables the edit panel plview, while
''' OnSaveCancel reverses this and then calls OnShow. New or Edit must run before Save, because Save
''' reads BSAcSm.Current and uses txtCode.Enabled to tell a new record from an edited one. The
''' KeyDown handler maps shortcuts onto the same click handlers, and several of them fire only while
''' the matching button is enabled.
''' </summary>
Public Class frmSalesPerson

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table is filled before OnShow so the grid and navigation have rows, and the form
        ' starts in browse state with Save, Cancel and Keyboard disabled.
        Me.AcSmTableAdapter.Fill(Me.FNBDataSet.AcSm)

        OnShow()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        If dgSearch.CurrentRow Is Nothing Then Exit Sub
        ' A True result from stCanDelete, given the AcCSM table, its SalesPerson column and the
        ' row's Code, ends the delete before any confirmation is shown.
        If FuncLib.stCanDelete("AcCSM", "SalesPerson", dgSearch.CurrentRow.Cells("Code").Value.ToString) = True Then Exit Sub

        If FuncLib.ShowConfirmDialog("Are you sure to delete this Record?") = DialogResult.Yes Then
            If BSAcSm.Count > 0 Then
                ' The access check runs only after the user confirms and only when the binding
                ' source holds at least one row.
                If FuncLib.CheckUserAccess("10034") = False Then Exit Sub

                BSAcSm.RemoveCurrent()
                ' RemoveCurrent only marks the row deleted inside the dataset, and Update sends
                ' that deletion to the database.
                Me.AcSmTableAdapter.Update(Me.FNBDataSet.AcSm)
            End If
        End If
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If FuncLib.CheckUserAccess("10033") = False Then Exit Sub
        OnNewEdit()
        ' The code box stays locked while editing, so btnSave sees it disabled and treats the row
        ' as existing. It then skips the duplicate check and leaves CreateBy and CreateDate
        ' untouched.
        Me.txtCode.Enabled = False
        Me.txtName.Focus()
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        BSAcSm.MoveNext()
    End Sub

    Private Sub btnLast_Click(sender As Object, e As EventArgs) Handles btnLast.Click
        BSAcSm.MoveLast()
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        If FuncLib.CheckUserAccess("10032") = False Then Exit Sub
        ' AddNew runs first so the bound controls point at the new blank row, and the enabled code
        ' box marks the row as new for btnSave.
        BSAcSm.AddNew()
        OnNewEdit()
        Me.txtCode.Enabled = True
        Me.txtCode.Focus()
    End Sub

    Private Sub OnShow()
        Me.btnSave.Enabled = False
        Me.btnCancel.Enabled = False
        Me.btnKeyboard.Enabled = False

    End Sub

    Private Sub OnNewEdit()
        Me.tcbrowse.SelectedTabIndex = 1
        Me.btnNew.Enabled = False
        Me.btnEdit.Enabled = False
        Me.btnDelete.Enabled = False
        Me.btnSave.Enabled = True
        Me.btnCancel.Enabled = True
        Me.btnClose.Enabled = False
        Me.btnFirst.Enabled = False
        Me.btnPrevious.Enabled = False
        Me.btnLast.Enabled = False
        Me.btnNext.Enabled = False
        Me.btnKeyboard.Enabled = True
        Me.plview.Enabled = True

    End Sub

    Private Sub OnSaveCancel()

        Me.btnNew.Enabled = True
        Me.btnEdit.Enabled = True
        Me.btnDelete.Enabled = True
        Me.btnClose.Enabled = True
        Me.btnFirst.Enabled = True
        Me.btnPrevious.Enabled = True
        Me.btnLast.Enabled = True
        Me.btnNext.Enabled = True
        Me.plview.Enabled = False
        Me.btnKeyboard.Enabled = False
        OnShow()

    End Sub

    Private Sub btnFirst_Click(sender As Object, e As EventArgs) Handles btnFirst.Click
        BSAcSm.MoveFirst()
    End Sub

    Private Sub btnPrevious_Click(sender As Object, e As EventArgs) Handles btnPrevious.Click
        BSAcSm.MovePrevious()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If txtCode.Text = "" Then
            FuncLib.ShowWaitDialog("Sales Person Code Cannot Blank.", True, "")
            Exit Sub
        End If

        ' An enabled code box means a new record. A code already in AcSM blanks the box, refocuses
        ' it and abandons the save.
        If Me.txtCode.Enabled = True Then
            If FuncLib.stIsCodeExist("AcSM", "Code", Me.txtCode.Text) = True Then
                Me.txtCode.Text = ""
                Me.txtCode.Focus()
                Exit Sub
            End If
        End If

        Dim row As DataRow
        ' This cast needs BSAcSm bound to a DataTable and holding a current item.
        row = CType(BSAcSm.Current, DataRowView).Row

        Try
            row.BeginEdit()
            If Me.txtCode.Enabled = True Then
                row("CreateBy") = frmLogin.sCashier
                row("CreateDate") = Now
            End If
            row("EditBy") = frmLogin.sCashier
            row("Editdate") = Now
            ' IsNew is set to Y for edited rows as well as new ones.
            row("IsNew") = "Y"
            row("Name") = Me.txtName.Text.Trim
            row.EndEdit()

            ' Validate and EndEdit push any pending bound-control values into the row before
            ' Update writes it.
            Me.Validate()
            Me.BSAcSm.EndEdit()

            Me.AcSmTableAdapter.Update(Me.FNBDataSet.AcSm)
            ' The form returns to browse state only after Update succeeds, and on an exception it
            ' stays in edit state.
            OnSaveCancel()

        Catch ex As Exception
            FuncLib.CatchError(50057, "Error Saving Record", ex.Message)

            Exit Sub
        End Try

    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        FuncLib.ShowKeyboard("Sales Person", False)
    End Sub

    Private Sub frmSalesPerson_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                If btnNew.Enabled Then btnNew_Click(sender, e)
            Case Keys.D
                If ModifierKeys = Keys.Control AndAlso btnDelete.Enabled Then
                    btnDelete_Click(sender, e)
                End If
            Case Keys.E
                If ModifierKeys = Keys.Control Then
                    btnEdit_Click(sender, e)
                End If
            Case Keys.C
                If ModifierKeys = Keys.Control Then
                    btnCancel_Click(sender, e)
                End If
            Case Keys.B
                If ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Return
                If ModifierKeys = Keys.Control AndAlso btnSave.Enabled Then
                    btnSave_Click(sender, e)
                End If
                ' Enter moves focus onward only when the control's exact type name is TextBox or
                ' ComboBox. This also runs after a Ctrl+Enter save.
                If Me.ActiveControl.GetType().ToString = GetType(System.Windows.Forms.TextBox).ToString Or Me.ActiveControl.GetType().ToString = GetType(System.Windows.Forms.ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.PageUp
                If ModifierKeys = Keys.Control AndAlso btnFirst.Enabled Then
                    btnFirst_Click(sender, e)
                End If
            Case Keys.PageDown
                If ModifierKeys = Keys.Control AndAlso btnLast.Enabled Then
                    btnLast_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' CancelEdit drops the pending row, and RejectChanges then reverts every uncommitted
        ' change in the whole AcSm table, not only the current row.
        BSAcSm.CancelEdit()
        Me.FNBDataSet.AcSm.RejectChanges()
        OnSaveCancel()
    End Sub

    Private Sub txtCode_Leave(sender As Object, e As EventArgs) Handles txtCode.Leave

        ' The duplicate check runs only in edit state, so a taken code is caught on leaving the
        ' field as well as at save.
        If plview.Enabled = True Then
            If FuncLib.stIsCodeExist("AcSM", "Code", Me.txtCode.Text) = True Then
                Me.txtCode.Text = ""
                Me.txtCode.Focus()
            Else

            End If
        Else

        End If
    End Sub

    Private Sub dgSearch_DoubleClick(sender As Object, e As EventArgs) Handles dgSearch.DoubleClick
        ' Double-click opens the same tab that OnNewEdit selects, but without entering edit state.
        tcbrowse.SelectedTabIndex = 1
    End Sub
End Class
