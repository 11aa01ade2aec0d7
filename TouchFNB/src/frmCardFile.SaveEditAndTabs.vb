' Saves, edits and cancels member card records in the AcCard table of FNBDataSet, which are
' reached through the BSAcCard binding source. It also handles the radio buttons that switch tab
' pages. Save checks the required fields and refuses a member number that another code already
' holds. It then stamps audit and default fields on the current row, fills a blank member number
' from the terminal's CRD counter, and writes the table through AcCardTableAdapter. Edit refuses
' uploaded rows and the CASH card before calling onNewEdit. Cancel rejects all pending table
' changes, and both save and cancel end in onSaveCancel.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.Utils

Partial Public Class frmCardFile
    Inherits frmBase

    ''' <summary>
    ''' Checks stop at the first blank field with a wait dialog, and nothing is written until every
    ''' check passes.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtCode.Text = "" Then
            ShowWaitDialog("Member Code Cannot Be Blank !", True, "")
            Exit Sub
        End If

        Dim newRow As DataRow
        ' A row added through the binding source stays Detached until the binding source ends its
        ' edit, and that state is what tells new records from edits below.
        newRow = CType(BSAcCard.Current, DataRowView).Row

        'check duplicate
        If newRow.RowState = DataRowState.Detached Then
            ' Only new rows are checked for a taken code, because btnEdit disables txtCode so an
            ' existing code cannot change. On a clash the code box is cleared and focused, and the
            ' save stops.
            If stIsCodeExist("AcCard", "Code", txtCode.Text) = True Then
                txtCode.Text = ""
                txtCode.Focus()
                Exit Sub
            End If
        End If

        If txtName.Text = "" Then
            ShowWaitDialog("Name Cannot Be Blank !", True, "")
            Exit Sub
        End If

        If deJoinDate.Text = "" Or deExpireDate.Text = "" Then
            ShowWaitDialog("Join Date and Expire Date Must Have a Date.", True, "")
            Exit Sub
        End If

        If beArea.Text = "" Then
            ShowWaitDialog("Area Cannot Be Blank !", True, "")
            Exit Sub
        End If
        ' The rest of the required fields are checked after the detail tabs move to page 1, so the
        ' blank field the dialog names is on screen.
        xtcView.SelectedTabPageIndex = 1

        If beRace.Text = "" Then
            ShowWaitDialog("Race Cannot Be Blank !", True, "")
            Exit Sub
        End If

        If beSalesPerson.Text = "" Then
            ShowWaitDialog("Sales Person Cannot Be Blank !", True, "")
            Exit Sub
        End If

        If beGroup.Text = "" Then
            ShowWaitDialog("Group Cannot Be Blank !", True, "")
            Exit Sub
        End If

        If beInterest.Text = "" Then
            ShowWaitDialog("Interest Cannot Be Blank !", True, "")
            Exit Sub
        End If

        ' Looks for another card, with a different Code, that already holds this member number.
        ' When the member number is blank the branches below ignore this result, because a number
        ' is generated then.
        Dim sSQLCmd As String = "Select * from AcCard Where Code<>" & stQuotedStr(txtCode.Text) & " and MemberNo=" & stQuotedStr(txtMemberno.Text) & ""

        Dim dt As DataTable = ExecuteSQLCommand(sSQLCmd)
        ' A row that already exists in the table means an update, so CreateBy and CreateDate
        ' are left as they are. A new row gets the create fields stamped as well.
        If (dt.Rows.Count = 0 OrElse txtMemberno.Text = "") AndAlso newRow.RowState <> DataRowState.Detached Then
            ' Update path, reached for an existing row with no clash, where only the Edit fields
            ' are stamped.
            Try
                newRow.BeginEdit()

                newRow("EditBy") = frmLogin.sCashier
                newRow("Editdate") = Now
                newRow("IsNew") = "Y"
                newRow("IsMember") = "Y"
                If chkActive.Checked Then
                    newRow("Active") = "Y"
                Else
                    newRow("Active") = "N"
                End If


                ' The four radio buttons give PointMethod 0 to 3, and when none of them is checked
                ' the method becomes 4.
                If rb0.Checked Then
                    newRow("PointMethod") = "0"
                ElseIf rb1.Checked Then
                    newRow("PointMethod") = "1"
                ElseIf rb2.Checked Then
                    newRow("PointMethod") = "2"
                ElseIf rb3.Checked Then
                    newRow("PointMethod") = "3"
                Else
                    newRow("PointMethod") = "4"
                End If

                If txtIsAllowCreditSalesForPOS.Checked Then
                    newRow("IsAllowCreditSalesForPOS") = "Y"
                Else
                    newRow("IsAllowCreditSalesForPOS") = "N"
                End If

                newRow("MemberNo") = txtMemberno.Text
                ' Only empty discount, point balance and group discount columns are set to
                ' zero, so an edit keeps the stored values.
                If IsDBNull(newRow("CustomerDiscount1")) Then newRow("CustomerDiscount1") = "0"
                If IsDBNull(newRow("CustomerDiscount2")) Then newRow("CustomerDiscount2") = "0"
                If IsDBNull(newRow("CustomerDiscount3")) Then newRow("CustomerDiscount3") = "0"
                If IsDBNull(newRow("CustomerDiscount4")) Then newRow("CustomerDiscount4") = "0"
                If IsDBNull(newRow("PointBal1")) Then newRow("PointBal1") = "0"
                If IsDBNull(newRow("PointBal2")) Then newRow("PointBal2") = "0"
                If IsDBNull(newRow("CardGroupDiscValue")) Then newRow("CardGroupDiscValue") = "0"


                newRow.EndEdit()

                ' A blank member number is built from the terminal's CRD counter after the row
                ' edit ends. With a counter prefix, the prefix, the counter value and the last
                ' character of sTerminal are joined, so prefix "A", counter "0005" and terminal
                ' "T01" give "A00051". UpdateLastDocNo is then called with the same terminal and
                ' CRD type.
                If txtMemberno.Text = "" Then
                    If String.IsNullOrEmpty(TouchFNB.DefaultSetting.sCounterPrefix) Then
                        txtMemberno.Text = GetLastDocNo(DefaultSetting.sTerminal, "CRD")
                    Else
                        ' An empty sTerminal makes Substring throw, which lands in the Catch and
                        ' rejects the changes.
                        txtMemberno.Text = DefaultSetting.sCounterPrefix & GetLastDocNo(DefaultSetting.sTerminal, "CRD") & DefaultSetting.sTerminal.Substring(DefaultSetting.sTerminal.Length - 1, 1)
                    End If
                    UpdateLastDocNo(DefaultSetting.sTerminal, "CRD")
                End If
                ' Validate, BSAcCard.EndEdit and then the adapter Update run in this order so
                ' pending control edits reach the row before the table is written to the database.
                Validate()

                BSAcCard.EndEdit()

                AcCardTableAdapter.Update(Me.FNBDataSet.AcCard)


            Catch ex As Exception
                ' A failure rejects every pending change in the AcCard table, not only this row,
                ' and onSaveCancel runs afterwards whether or not the save worked.
                CatchError(50057, "Error Saving Record", ex.Message)
                Me.FNBDataSet.AcCard.RejectChanges()
            End Try
            onSaveCancel()

        ElseIf dt.Rows.Count = 0 OrElse txtMemberno.Text = "" Then
            Try
                newRow.BeginEdit()

                newRow("CreateBy") = frmLogin.sCashier
                newRow("EditBy") = frmLogin.sCashier
                newRow("CreateDate") = Now
                newRow("Editdate") = Now
                newRow("IsNew") = "Y"
                newRow("IsMember") = "Y"
                If chkActive.Checked Then
                    newRow("Active") = "Y"
                Else
                    newRow("Active") = "N"
                End If


                If rb0.Checked Then
                    newRow("PointMethod") = "0"
                ElseIf rb1.Checked Then
                    newRow("PointMethod") = "1"
                ElseIf rb2.Checked Then
                    newRow("PointMethod") = "2"
                ElseIf rb3.Checked Then
                    newRow("PointMethod") = "3"
                Else
                    newRow("PointMethod") = "4"
                End If

                If txtIsAllowCreditSalesForPOS.Checked Then
                    newRow("IsAllowCreditSalesForPOS") = "Y"
                Else
                    newRow("IsAllowCreditSalesForPOS") = "N"
                End If

                newRow("MemberNo") = txtMemberno.Text
                newRow("CustomerDiscount1") = "0"
                newRow("CustomerDiscount2") = "0"
                newRow("CustomerDiscount3") = "0"
                newRow("CustomerDiscount4") = "0"
                newRow("PointBal1") = "0"
                newRow("PointBal2") = "0"
                newRow("CardGroupDiscValue") = "0"


                newRow.EndEdit()

                If txtMemberno.Text = "" Then
                    If String.IsNullOrEmpty(TouchFNB.DefaultSetting.sCounterPrefix) Then
                        txtMemberno.Text = GetLastDocNo(DefaultSetting.sTerminal, "CRD")
                    Else
                        txtMemberno.Text = DefaultSetting.sCounterPrefix & GetLastDocNo(DefaultSetting.sTerminal, "CRD") & DefaultSetting.sTerminal.Substring(DefaultSetting.sTerminal.Length - 1, 1)
                    End If
                    UpdateLastDocNo(DefaultSetting.sTerminal, "CRD")
                End If
                Validate()

                BSAcCard.EndEdit()

                AcCardTableAdapter.Update(Me.FNBDataSet.AcCard)


            Catch ex As Exception
                CatchError(50057, "Error Saving Record", ex.Message)
                Me.FNBDataSet.AcCard.RejectChanges()
            End Try
            onSaveCancel()

        Else

            ' Reached when another code already holds this non-blank member number. onSaveCancel
            ' is not called, so the entered values stay on the form for correction.
            If dt.Rows.Count <> 0 Then
                MsgBox("Member No. Already Exist", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Error Message")
            End If

        End If

    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        ' With no current row there is nothing to edit.
        If BSAcCard.Current Is Nothing Then Exit Sub
        Dim newRowsq As DataRow
        newRowsq = CType(BSAcCard.Current, DataRowView).Row

        newRowsq.BeginEdit()

        If BSAcCard.Count > 0 Then

            ' IsNew "N" marks an uploaded record. btnCancel's handler rejects pending changes and
            ' resets the form, then the dialog names GalsaRo or I-Center depending on
            ' IsGalsaRoAsBackend.
            If newRowsq("IsNew").ToString = "N" Then
                btnCancel.PerformClick()
                If TouchFNB.DefaultSetting.IsGalsaRoAsBackend = True Then
                    ShowWaitDialog("This record was uploaded, Editing only can be done in GalsaRo.", True, "")
                Else
                    ShowWaitDialog("This record was uploaded, Editing only can be done in I-Center.", True, "")
                End If
                Exit Sub
            Else
                ' txtCode is locked so an edit cannot change the code, and btnSave relies on this
                ' by checking for duplicate codes only on new rows.
                txtCode.Enabled = False
                onNewEdit()
                txtName.Focus()
            End If
        End If
        newRowsq.EndEdit()

        ' A second pass over the same current row blocks the CASH card from editing, even when its
        ' IsNew is not "N".
        Dim newRow As DataRow
        newRow = CType(BSAcCard.Current, DataRowView).Row

        newRow.BeginEdit()

        If BSAcCard.Count > 0 Then
            If newRow("Code").ToString = "CASH" Then
                btnCancel.PerformClick()
                ShowWaitDialog("This record cannot be edit.", True, "")
                Exit Sub
            Else
                onNewEdit()
                txtCode.Enabled = False
                txtName.Focus()
            End If
        End If
        ' Editing always starts on the first detail tab page.
        xtcView.SelectedTabPageIndex = 0
        newRow.EndEdit()
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' CancelEdit drops the binding source's pending edit, including an added row not yet
        ' committed, and RejectChanges then reverts all other uncommitted changes in the table.
        BSAcCard.CancelEdit()
        Me.FNBDataSet.AcCard.RejectChanges()
        onSaveCancel()
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. Both are reset first, then the checked one turns
    ''' black and xtcMain moves to its page, Browse to 0 and View to 1. Unchecking also fires it,
    ''' and the checked partner is highlighted again.
    ''' </summary>
    Private Sub rdBrowse_CheckedChanged(sender As Object, e As EventArgs) Handles rdView.CheckedChanged, rdBrowse.CheckedChanged
        ResetRBFontColor()
        If rdBrowse.Checked = True Then
            xtcMain.SelectedTabPageIndex = 0
            rdBrowse.ForeColor = Color.Black
        ElseIf rdView.Checked = True Then
            xtcMain.SelectedTabPageIndex = 1
            rdView.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Gives the Browse and View pair the inactive text colour.
    ''' </summary>
    Private Sub ResetRBFontColor()
        rdBrowse.ForeColor = Color.FromArgb(188, 195, 213)
        rdView.ForeColor = Color.FromArgb(188, 195, 213)

    End Sub

    Private Sub ResetRBFontColorInfo()
        rdContact.ForeColor = Color.FromArgb(188, 195, 213)
        rdOther.ForeColor = Color.FromArgb(188, 195, 213)
    End Sub

    ''' <summary>
    ''' Follows the same pattern as rdBrowse_CheckedChanged for the Contact and Other pair, which
    ''' drives xtcView pages 0 and 1.
    ''' </summary>
    Private Sub rdContact_CheckedChanged(sender As Object, e As EventArgs) Handles rdOther.CheckedChanged, rdContact.CheckedChanged
        ResetRBFontColorInfo()
        If rdContact.Checked = True Then
            xtcView.SelectedTabPageIndex = 0
            rdContact.ForeColor = Color.Black
        ElseIf rdOther.Checked = True Then
            xtcView.SelectedTabPageIndex = 1
            rdOther.ForeColor = Color.Black
        End If
    End Sub
End Class
