''' <summary>
''' Maintains discount records in the AcDiscount table of FNBDataSet through a single-record form
''' whose navigation and editing go through bsMaster. The constructor fills the table, Load puts the
''' form in view mode, and New or Edit switch to edit mode, where only Save, Cancel and the
''' on-screen keyboard are usable and navigation, New, Edit, Delete and Close are disabled. Save
''' copies the edit fields and audit columns into the current row and then sends the table's pending
''' changes through AcDiscountTableAdapter, while Cancel and a failed Delete roll back pending
''' changes with RejectChanges. New, Edit and Delete each first check an access code with
''' CheckUserAccess, and keyboard shortcuts call the same handlers.
''' </summary>
Public Class frmSetupDiscount
    ''' <summary>
    ''' The table is filled once here, so rows added elsewhere after the form is created won't show
    ''' until it is opened again.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
        AcDiscountTableAdapter.Fill(FNBDataSet.AcDiscount)

    End Sub
    
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        'check access rights
        If CheckUserAccess("10190") = False Then Exit Sub

        OnNewEdit()
        ' Only btnNew_Click enables the code field again, so the code of an existing record can't
        ' be changed from this form.
        txtAcDiscountCode.Enabled = False
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        'check access rights
        If CheckUserAccess("10191") = False Then Exit Sub

        If ShowConfirmDialog("Are you sure to delete this Record?") = Windows.Forms.DialogResult.Yes Then
            'master
            If bsMaster.Count > 0 Then
                Try
                    ' RemoveCurrent marks the row as deleted in the dataset, and Update then sends
                    ' that deletion; if Update throws, RejectChanges restores the row along with
                    ' any other pending change in the table.
                    bsMaster.RemoveCurrent()
                    AcDiscountTableAdapter.Update(FNBDataSet.AcDiscount)
                Catch ex As Exception
                    FNBDataSet.AcDiscount.RejectChanges()
                    MessageBox.Show(ex.Message, "Error Deleting Record")
                End Try
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Current is cast to a DataRowView; this line and the next sit outside the Try, so a
        ' missing current row isn't reported through CatchError.
        Dim datRowView As DataRowView = bsMaster.Current
        Dim datRow As DataRow = datRowView.Row

        Try
            datRow.BeginEdit()
            ' A row from AddNew is Detached or Added, so CreateBy and CreateDate are set only on
            ' its first save, and editing an existing row keeps its original values.
            If datRow.RowState = DataRowState.Detached OrElse datRow.RowState = DataRowState.Added Then
                datRow("CreateBy") = frmLogin.sCashier
                datRow("CreateDate") = Now
            End If
            datRow("EditBy") = frmLogin.sCashier
            datRow("Editdate") = Now

            datRow("AcDiscountDesc") = txtAcDiscountDesc.Text.Trim
            datRow("DiscountType") = txtDiscountType.EditValue
            ' If the column is numeric, text that can't be converted throws on assignment and is
            ' reported by the Catch below.
            datRow("DiscountValue") = txtDiscountValue.Text.Trim

            datRow("DisplaySeq") = txtDisplaySeq.Text
            datRow("DisplayButtonBgColor") = txtDisplayButtonBgColor.Text

            ' Active is stored as the text "Y" or "N", not as a boolean.
            If chkActive.Checked = True Then
                datRow("Active") = "Y"
            Else
                datRow("Active") = "N"
            End If

            ' The order matters: the row's EndEdit applies the field values, Validate runs
            ' validation on the focused control, and bsMaster.EndEdit commits a pending AddNew
            ' into the table so that Update sends it as an insert. If any step throws,
            ' OnSaveCancel is skipped and the form stays in edit mode.
            datRow.EndEdit()
            Validate()
            bsMaster.EndEdit()
            AcDiscountTableAdapter.Update(FNBDataSet.AcDiscount)

            OnSaveCancel()

        Catch ex As Exception
            CatchError(50057, "Error Saving Record", ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' CancelEdit drops a row from AddNew that hasn't been committed, and RejectChanges then
        ' reverts edits already applied to rows in the table.
        bsMaster.CancelEdit()
        FNBDataSet.AcDiscount.RejectChanges()
        OnSaveCancel()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        bsMaster.MovePrevious()
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        bsMaster.MoveFirst()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        bsMaster.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        bsMaster.MoveLast()
    End Sub

    '------------------------------------------------------------------
    '  Button State
    '------------------------------------------------------------------
    Private Sub OnShow()
        ' OnSaveCancel calls this last, so Save, Cancel, the keyboard button and the edit panel
        ' end up disabled after the other buttons are turned back on.
        btnSave.Enabled = False
        btnCancel.Enabled = False
        btnKeyboard.Enabled = False
        plView.Enabled = False
    End Sub

    Private Sub OnNewEdit()
        btnNew.Enabled = False
        btnEdit.Enabled = False
        btnDelete.Enabled = False
        btnSave.Enabled = True
        btnCancel.Enabled = True
        btnClose.Enabled = False

        btnFirst.Enabled = False
        btnPrevious.Enabled = False
        btnLast.Enabled = False
        btnNext.Enabled = False

        plView.Enabled = True
        btnKeyboard.Enabled = True
        ' Tab 1 holds the detail fields; dgSearch_DoubleClick selects the same tab.
        tcReservation.SelectedTabIndex = 1
    End Sub

    Private Sub OnSaveCancel()
        btnNew.Enabled = True
        btnEdit.Enabled = True
        btnDelete.Enabled = True
        btnClose.Enabled = True

        btnFirst.Enabled = True
        btnPrevious.Enabled = True
        btnLast.Enabled = True
        btnNext.Enabled = True

        OnShow()
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        'check access rights
        If CheckUserAccess("10189") = False Then Exit Sub

        OnNewEdit()
        ' AddNew moves Current to the new row, so the row read below is the one just added.
        bsMaster.AddNew()
        txtAcDiscountCode.Enabled = True
        txtAcDiscountCode.Focus()

        Dim datRowView As DataRowView = bsMaster.Current
        Dim datRow As DataRow = datRowView.Row

        ' The defaults go into the row and also into the controls, because btnSave_Click reads
        ' every field back from the controls and would otherwise overwrite the row with whatever
        ' they hold.
        datRow("Active") = "Y"
        datRow("DiscountType") = "%"
        datRow("DiscountValue") = 0
        datRow("DisplayButtonBgColor") = 0
        datRow("DisplaySeq") = 0

        chkActive.Checked = True
        txtDiscountType.EditValue = "%"
        txtDiscountValue.Text = "0"
        txtDisplayButtonBgColor.Text = "0"
        txtDisplaySeq.Text = "0"
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Setup Discount", False)
    End Sub


    Private Sub frmSetupDiscount_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case (Keys.F2) 'New
                If btnNew.Enabled Then btnNew_Click(sender, e)

            Case (Keys.D) 'Delete
                ' The comparison needs Ctrl alone, so Ctrl+Shift+D doesn't match.
                If Control.ModifierKeys = Keys.Control AndAlso btnDelete.Enabled Then
                    btnDelete_Click(sender, e)
                End If


            Case (Keys.E) 'Edit
                If Control.ModifierKeys = Keys.Control Then
                    btnEdit_Click(sender, e)
                End If

            Case (Keys.Enter) 'save
                If Control.ModifierKeys = Keys.Control AndAlso btnSave.Enabled Then
                    btnSave_Click(sender, e)
                End If

                ' Pressing Enter without saving moves focus to the next control when focus is in a
                ' plain TextBox or ComboBox; because type names are compared, controls derived
                ' from those types don't match.
                If Me.ActiveControl.GetType().ToString = GetType(TextBox).ToString Or
                    Me.ActiveControl.GetType().ToString = GetType(ComboBox).ToString Then
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    e.Handled = True
                End If

            Case (Keys.C) 'Cancel
                If Control.ModifierKeys = Keys.Control Then
                    btnCancel_Click(sender, e)
                End If

            Case (Keys.B) 'keyboard
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If

            Case (Keys.Escape) 'Close
                btnClose_Click(sender, e)

            Case (Keys.F10)

            Case (Keys.PageUp) 'first
                If Control.ModifierKeys = Keys.Control AndAlso btnFirst.Enabled Then
                    btnFirst_Click(sender, e)
                End If

            Case (Keys.PageDown) 'last
                If Control.ModifierKeys = Keys.Control AndAlso btnLast.Enabled Then
                    btnLast_Click(sender, e)
                End If

        End Select

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgSearch_DoubleClick(sender As Object, e As System.EventArgs) Handles dgSearch.DoubleClick
        tcReservation.SelectedTabIndex = 1
    End Sub

    Private Sub frmSetupDiscount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        OnShow()
    End Sub

    Private Sub btnChooseColor_Click(sender As System.Object, e As System.EventArgs) Handles btnChooseColor.Click

        Dim argb As Integer = 0
        ' If parsing fails, argb stays 0. For example, the text "-16777216" parses to opaque
        ' black, which the dialog then shows as its starting color.
        Integer.TryParse(Me.txtDisplayButtonBgColor.Text, argb)
        ColorDialog1.Color = Color.FromArgb(argb)
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            ' ToArgb returns an Integer, which is written back as its decimal text so it
            ' round-trips through the parse above.
            Me.txtDisplayButtonBgColor.Text = ColorDialog1.Color.ToArgb
        End If
    End Sub
End Class
