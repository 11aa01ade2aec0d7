''' <summary>
''' Lets a user lay out sections and their tables on fixed grids of buttons: ten section buttons and
''' forty table buttons, each showing a row's Code in the slot numbered by its Position. On load
''' both dataset tables are filled, the section buttons are painted, the first section is selected
''' and its tables are painted. Adding, deleting and drag and drop change only the in-memory
''' AcPosSection and AcPosTable rows; the database is written only when save calls both adapters'
''' Update and then sets glbPositionTableChg. The four private fields hold the current selection
''' shared by the click, drag and delete handlers, and SetTableMenu is rerun after each change so
''' the buttons match the rows.
''' </summary>
Public Class frmPositionTable

    ''' <summary>
    ''' Text of the section button last clicked; DeleteTablerecord filters tables by this field, not
    ''' by lblSection, so the two must agree after a section click.
    ''' </summary>
    Private sSection As String

    ''' <summary>
    ''' Tag of the clicked section button, spliced unquoted into a numeric filter by
    ''' DeleteSectionRecord; empty means no section is selected and makes that delete do nothing.
    ''' </summary>
    Private sSectionPosition As String

    ''' <summary>
    ''' Text of the last clicked or dragged table button; after a drop it holds the drop target's
    ''' old text, which MouseDown then writes back into the source slot.
    ''' </summary>
    Private sTable As String

    ''' <summary>
    ''' Tag of the last clicked table button, used by the delete handler; reset whenever the section
    ''' changes so a position from another section is never deleted.
    ''' </summary>
    Private sTablePosition As String

    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        ' User painting with double buffering draws into an off-screen buffer, reducing flicker
        ' when many button texts change at once.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.DoubleBuffer, True)
        Me.UpdateStyles()

    End Sub

    ''' <summary>
    ''' Looks each of btnTable1 to btnTable40 up by name in all nested controls; Find(...)(0) throws
    ''' if any of those names is missing from the designer.
    ''' </summary>
    Private Sub SetTableButtonTextEmpty()
        Dim btnTable As Button
        For ctr = 1 To 40
            btnTable = Nothing
            btnTable = CType(Controls.Find(String.Format("btnTable{0}", ctr), True)(0), Button)
            btnTable.Text = String.Empty
        Next
    End Sub

    ''' <summary>
    ''' Order matters: both tables must be filled before the menus read them, and the first section
    ''' must be clicked so lblSection holds its code before tables are painted. DoEvents between
    ''' steps lets pending window messages, such as repaints, be processed during loading.
    ''' </summary>
    Private Sub frmstockLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.DoEvents()
        Me.AcPosTableTableAdapter.Fill(Me.FNBDataSet.AcPosTable)
        Application.DoEvents()
        Me.AcPosSectionTableAdapter.Fill(Me.FNBDataSet.AcPosSection)
        Application.DoEvents()
        SetSectionMenu()
        Application.DoEvents()
        Me.btnSection1_Click(btnSection1, e)
        Application.DoEvents()
        SetTableMenu()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clears all ten buttons, then writes each row's Code to the button whose number equals its
    ''' Position. Example: a row with Code "Bar" and Position 3 sets btnSection3.Text to "Bar". Rows
    ''' at position 0 are filtered out and positions above 10 match no Case; if two rows share a
    ''' position, the later one in the result wins.
    ''' </summary>
    Private Sub SetSectionMenu()
        Dim iRows() As DataRow = Me.FNBDataSet.AcPosSection.Select("position <> 0")

        btnSection1.Text = ""
        btnSection2.Text = ""
        btnSection3.Text = ""
        btnSection4.Text = ""
        btnSection5.Text = ""
        btnSection6.Text = ""
        btnSection7.Text = ""
        btnSection8.Text = ""
        btnSection9.Text = ""
        btnSection10.Text = ""

        If Me.FNBDataSet.AcPosSection.Rows.Count > 0 Then
            For Each r As DataRow In iRows
                Application.DoEvents()
                Select Case CType(r.Item("Position"), Integer)
                    Case 1
                        btnSection1.Text = r.Item("Code").ToString
                    Case 2
                        btnSection2.Text = r.Item("Code").ToString
                    Case 3
                        btnSection3.Text = r.Item("Code").ToString
                    Case 4
                        btnSection4.Text = r.Item("Code").ToString
                    Case 5
                        btnSection5.Text = r.Item("Code").ToString
                    Case 6
                        btnSection6.Text = r.Item("Code").ToString
                    Case 7
                        btnSection7.Text = r.Item("Code").ToString
                    Case 8
                        btnSection8.Text = r.Item("Code").ToString
                    Case 9
                        btnSection9.Text = r.Item("Code").ToString
                    Case 10
                        btnSection10.Text = r.Item("Code").ToString
                End Select
            Next
        End If
    End Sub

    ''' <summary>
    ''' Puts the new section in the lowest Position from 1 to 10 that has no current row; for
    ''' example, with positions 1, 2 and 4 in use it takes 3. Rows marked deleted are not returned
    ''' by Select, so a freed slot is reused. An empty name, or all ten slots taken, adds nothing
    ''' and shows no message.
    ''' </summary>
    Private Sub AddSectionRecord(ByVal sSection As String)
        Dim bFound As Boolean
        Dim iRows() As DataRow
        Dim r As DataRow
        Dim newRow As DataRow
        Try
            If sSection <> "" Then
                For ctr = 1 To 10
                    bFound = False
                    ' The inner loop only sets bFound when this position has at least one row.
                    iRows = Me.FNBDataSet.AcPosSection.Select("Position = " + ctr.ToString)
                    For Each r In iRows
                        bFound = True
                    Next
                    If Not bFound Then
                        newRow = Me.FNBDataSet.AcPosSection.NewRow
                        newRow.BeginEdit()
                        newRow.Item("Code") = sSection
                        newRow.Item("Position") = ctr
                        Me.FNBDataSet.AcPosSection.Rows.Add(newRow)
                        newRow.EndEdit()
                        Exit Sub
                    End If
                Next
            End If
        Catch ex As Exception
            CatchError(50047, "Error Adding Section Record.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Marks the section row at the selected position deleted, then removes every table row of that
    ''' section. Clearing lblSection and sSectionPosition afterwards makes a second press do
    ''' nothing.
    ''' </summary>
    Private Sub DeleteSectionRecord()
        Dim iRows() As DataRow
        Dim r As DataRow
        Try
            If sSectionPosition <> "" Then
                iRows = Me.FNBDataSet.AcPosSection.Select("Position = " + sSectionPosition)

                For Each r In iRows
                    r.BeginEdit()
                    r.Delete()
                    r.EndEdit()
                Next
                ' The "0" is ignored because bDelAll makes DeleteTablerecord match on section
                ' alone.
                DeleteTablerecord(True, "0")
                lblSection.Text = ""
                sSectionPosition = ""
            End If
        Catch ex As Exception
            CatchError(50048, "Error Remove Section Record.", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The button's Tag must hold its position number, 1 to 10, as text, since DeleteSectionRecord
    ''' uses it in a numeric filter. Load also calls this directly with btnSection1.
    ''' </summary>
    Private Sub btnSection1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSection1.Click, btnSection2.Click, btnSection3.Click, btnSection4.Click, btnSection5.Click, btnSection6.Click, btnSection7.Click, btnSection8.Click, btnSection9.Click, btnSection10.Click
        Dim Btn As Button
        Btn = CType(sender, Button)
        lblSection.Text = Btn.Text
        sSectionPosition = Btn.Tag.ToString
        sSection = Btn.Text
        sTablePosition = ""
        sTable = ""
        SetTableMenu()
    End Sub

    ''' <summary>
    ''' Access code 10037 is checked before anything is deleted. After deletion the table grid is
    ''' repainted against the now empty lblSection.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Not CheckUserAccess("10037") Then
            Exit Sub
        End If

        DeleteSectionRecord()
        SetSectionMenu()
        SetTableMenu()
        txtSection.Focus()
    End Sub

    ''' <summary>
    ''' Filters by the section shown in lblSection, doubling apostrophes so a name that contains one
    ''' still forms a valid filter string. The 1 to 40 check keeps Find from looking for a button
    ''' that does not exist. Example: a row with Position 12 and Code "T5" sets btnTable12.Text to
    ''' "T5".
    ''' </summary>
    Private Sub SetTableMenu()
        Dim iRows() As DataRow = Me.FNBDataSet.AcPosTable.Select("position <> 0 and Section = '" + lblSection.Text.Replace("'", "''") + "'")

        SetTableButtonTextEmpty()
        If Me.FNBDataSet.AcPosTable.Rows.Count > 0 Then
            For Each r As DataRow In iRows
                If CType(r.Item("Position"), Integer) >= 1 And CType(r.Item("Position"), Integer) <= 40 Then
                    Dim btnitem3 As Button
                    btnitem3 = Nothing
                    btnitem3 = CType(Controls.Find(String.Format("btnTable{0}", r.Item("Position").ToString), True)(0), Button)
                    btnitem3.Text = r.Item("Code").ToString

                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' With iButtonPosition 0, takes the lowest free position from 1 to 40 within the section and
    ''' stores txtTable.Text as the Code; its only caller passes that same text. With a nonzero
    ''' position it adds the row at exactly that slot without checking occupancy, so callers delete
    ''' that slot first. Empty section or value adds nothing; when all forty slots are full, nothing
    ''' is added and txtTable keeps its text.
    ''' </summary>
    Private Sub AddTableRecord(ByVal sSection As String, ByVal iButtonPosition As Integer, ByVal sTableValue As String)
        Dim bFound As Boolean
        Dim iRows() As DataRow
        Dim r As DataRow
        Dim newRow As DataRow
        Try
            If sSection <> "" And sTableValue <> "" Then
                If iButtonPosition = 0 Then
                    For ctr = 1 To 40
                        bFound = False
                        iRows = Me.FNBDataSet.AcPosTable.Select("Section = '" + sSection.Replace("'", "''") + "' and  Position = " + ctr.ToString)
                        For Each r In iRows
                            bFound = True
                        Next
                        If Not bFound Then
                            newRow = Me.FNBDataSet.AcPosTable.NewRow
                            newRow.BeginEdit()

                            newRow.Item("Section") = sSection
                            newRow.Item("Code") = txtTable.Text
                            newRow.Item("Position") = ctr
                            Me.FNBDataSet.AcPosTable.Rows.Add(newRow)
                            newRow.EndEdit()
                            txtTable.Clear()
                            Exit Sub
                        End If
                    Next
                Else
                    newRow = Me.FNBDataSet.AcPosTable.NewRow
                    newRow.BeginEdit()

                    newRow.Item("Section") = sSection
                    newRow.Item("Code") = sTableValue
                    newRow.Item("Position") = iButtonPosition
                    Me.FNBDataSet.AcPosTable.Rows.Add(newRow)
                    newRow.EndEdit()
                    txtTable.Clear()
                End If
            End If

        Catch ex As Exception
            CatchError(50049, "Error Adding Section Record.", ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Uses the sSection field, not a parameter. bDelAll removes every table of the section;
    ''' otherwise only the row at sPosition, which is spliced in as a number. An empty sSection
    ''' deletes nothing.
    ''' </summary>
    Private Sub DeleteTablerecord(ByVal bDelAll As Boolean, ByVal sPosition As String)
        Dim iRows() As DataRow
        Dim r As DataRow
        Try
            If sSection <> "" Then
                If bDelAll Then
                    iRows = Me.FNBDataSet.AcPosTable.Select("Section = '" + sSection.Replace("'", "''") + "'")
                Else
                    iRows = Me.FNBDataSet.AcPosTable.Select("Section = '" + sSection.Replace("'", "''") + "' and Position = " + sPosition)
                End If

                For Each r In iRows
                    r.BeginEdit()
                    r.Delete()
                    r.EndEdit()
                Next

            End If
        Catch ex As Exception
            CatchError(50050, "Error Remove Table Record.", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only records the selection used later by the delete handler.
    ''' </summary>
    Private Sub btnTable1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTable1.Click, _
        btnTable2.Click, btnTable3.Click, btnTable4.Click, _
        btnTable5.Click, btnTable6.Click, btnTable7.Click, _
        btnTable8.Click, btnTable9.Click, btnTable10.Click, _
        btnTable11.Click, btnTable12.Click, btnTable13.Click, _
        btnTable14.Click, btnTable15.Click, btnTable16.Click, _
        btnTable17.Click, btnTable18.Click, btnTable19.Click, _
        btnTable20.Click, btnTable21.Click, btnTable22.Click, _
        btnTable23.Click, btnTable24.Click, btnTable25.Click, _
        btnTable26.Click, btnTable27.Click, btnTable28.Click, _
        btnTable29.Click, btnTable30.Click, btnTable31.Click, _
        btnTable32.Click, btnTable33.Click, btnTable34.Click, _
        btnTable35.Click, btnTable36.Click, btnTable37.Click, _
        btnTable38.Click, btnTable39.Click, btnTable40.Click
        Dim Btn As Button
        Btn = CType(sender, Button)
        sTablePosition = Btn.Tag.ToString
        sTable = Btn.Text
    End Sub

    ''' <summary>
    ''' Replaces the target slot's row with the dropped text and stores the target's old text in
    ''' sTable. Because DoDragDrop in MouseDown does not return until this has run, a Move then
    ''' writes that old text into the source slot, swapping the two. Example: dragging "T1" from
    ''' slot 1 onto slot 5 holding "T9" leaves slot 5 "T1" and slot 1 "T9"; onto an empty slot,
    ''' sTable is empty, AddTableRecord skips it and slot 1 is simply emptied.
    ''' </summary>
    Private Sub btnTable1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnTable1.DragDrop, _
    btnTable2.DragDrop, btnTable3.DragDrop, btnTable4.DragDrop, _
    btnTable5.DragDrop, btnTable6.DragDrop, btnTable7.DragDrop, _
    btnTable8.DragDrop, btnTable9.DragDrop, btnTable10.DragDrop, _
    btnTable11.DragDrop, btnTable12.DragDrop, btnTable13.DragDrop, _
    btnTable14.DragDrop, btnTable15.DragDrop, btnTable16.DragDrop, _
    btnTable17.DragDrop, btnTable18.DragDrop, btnTable19.DragDrop, _
    btnTable20.DragDrop, btnTable21.DragDrop, btnTable22.DragDrop, _
    btnTable23.DragDrop, btnTable24.DragDrop, btnTable25.DragDrop, _
    btnTable26.DragDrop, btnTable27.DragDrop, btnTable28.DragDrop, _
    btnTable29.DragDrop, btnTable30.DragDrop, btnTable31.DragDrop, _
    btnTable32.DragDrop, btnTable33.DragDrop, btnTable34.DragDrop, _
    btnTable35.DragDrop, btnTable36.DragDrop, btnTable37.DragDrop, _
    btnTable38.DragDrop, btnTable39.DragDrop, btnTable40.DragDrop

        Dim btnItem As Button
        btnItem = CType(sender, Button)
        sTable = btnItem.Text
        Me.DeleteTablerecord(False, btnItem.Tag.ToString)
        Me.AddTableRecord(lblSection.Text, CInt(btnItem.Tag), CType(e.Data.GetData(DataFormats.Text), String))
        Me.SetTableMenu()
    End Sub

    Private Sub btnTable1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles btnTable1.DragEnter, _
     btnTable2.DragEnter, btnTable3.DragEnter, btnTable4.DragEnter, _
     btnTable5.DragEnter, btnTable6.DragEnter, btnTable7.DragEnter, _
     btnTable8.DragEnter, btnTable9.DragEnter, btnTable10.DragEnter, _
     btnTable11.DragEnter, btnTable12.DragEnter, btnTable13.DragEnter, _
     btnTable14.DragEnter, btnTable15.DragEnter, btnTable16.DragEnter, _
     btnTable17.DragEnter, btnTable18.DragEnter, btnTable19.DragEnter, _
     btnTable20.DragEnter, btnTable21.DragEnter, btnTable22.DragEnter, _
     btnTable23.DragEnter, btnTable24.DragEnter, btnTable25.DragEnter, _
     btnTable26.DragEnter, btnTable27.DragEnter, btnTable28.DragEnter, _
     btnTable29.DragEnter, btnTable30.DragEnter, btnTable31.DragEnter, _
     btnTable32.DragEnter, btnTable33.DragEnter, btnTable34.DragEnter, _
     btnTable35.DragEnter, btnTable36.DragEnter, btnTable37.DragEnter, _
     btnTable38.DragEnter, btnTable39.DragEnter, btnTable40.DragEnter
        ' KeyState 9 is the left mouse button (1) plus Ctrl (8), so Ctrl-dragging copies; any
        ' other key combination moves.
        If e.KeyState = 9 Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.Move
        End If
    End Sub

    ''' <summary>
    ''' Each left press starts a drag carrying the button text. A Copy result leaves the source slot
    ''' unchanged, so the code then appears in both slots; only a Move rewrites the source slot.
    ''' </summary>
    Private Sub btnTable1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnTable1.MouseDown, _
       btnTable2.MouseDown, btnTable3.MouseDown, btnTable4.MouseDown, _
       btnTable5.MouseDown, btnTable6.MouseDown, btnTable7.MouseDown, _
       btnTable8.MouseDown, btnTable9.MouseDown, btnTable10.MouseDown, _
       btnTable11.MouseDown, btnTable12.MouseDown, btnTable13.MouseDown, _
       btnTable14.MouseDown, btnTable15.MouseDown, btnTable16.MouseDown, _
       btnTable17.MouseDown, btnTable18.MouseDown, btnTable19.MouseDown, _
       btnTable20.MouseDown, btnTable21.MouseDown, btnTable22.MouseDown, _
       btnTable23.MouseDown, btnTable24.MouseDown, btnTable25.MouseDown, _
       btnTable26.MouseDown, btnTable27.MouseDown, btnTable28.MouseDown, _
       btnTable29.MouseDown, btnTable30.MouseDown, btnTable31.MouseDown, _
       btnTable32.MouseDown, btnTable33.MouseDown, btnTable34.MouseDown, _
       btnTable35.MouseDown, btnTable36.MouseDown, btnTable37.MouseDown, _
       btnTable38.MouseDown, btnTable39.MouseDown, btnTable40.MouseDown

        Dim btn As Button
        btn = CType(sender, Button)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            sTablePosition = btn.Tag.ToString
            sTable = btn.Text
            Dim dropEffect As DragDropEffects = btn.DoDragDrop(btn.Text, DragDropEffects.Move Or DragDropEffects.Copy)

            If dropEffect = DragDropEffects.Move Then
                Me.DeleteTablerecord(False, btn.Tag.ToString)
                Me.AddTableRecord(lblSection.Text, CType(btn.Tag.ToString, Integer), sTable)
                Me.SetTableMenu()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validate and EndEdit commit pending edits before writing. Sections are updated before tables
    ''' as two separate calls; if either throws, the error is reported, the flag is cleared and the
    ''' form stays open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Validate()
        Me.AcPosSectionBindingSource.EndEdit()

        Try
            Me.AcPosSectionTableAdapter.Update(Me.FNBDataSet.AcPosSection)
            Me.AcPosTableTableAdapter.Update(Me.FNBDataSet.AcPosTable)
            Me.Close()
            glbPositionTableChg = True
        Catch ex As Exception
            CatchError(50046, "Error Update Table Positioning Record.", ex.Message)
            glbPositionTableChg = False
        End Try

    End Sub

    ''' <summary>
    ''' Closes without calling Update, so no dataset changes reach the database.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ctrl+B opens the keyboard, Ctrl+Enter saves and Escape cancels; ModifierKeys must equal
    ''' Control exactly, so Ctrl+Shift does not match.
    ''' </summary>
    Private Sub frmPositionTable_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
            Case Keys.Enter
                If Control.ModifierKeys = Keys.Control Then btnSave_Click(sender, e)
            Case Keys.Escape : btnCancel_Click(sender, e)
        End Select
    End Sub

    Private Sub btnTable1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnTable1.KeyDown, _
        btnTable2.KeyDown, btnTable3.KeyDown, btnTable4.KeyDown, _
        btnTable5.KeyDown, btnTable6.KeyDown, btnTable7.KeyDown, _
        btnTable8.KeyDown, btnTable9.KeyDown, btnTable10.KeyDown, _
        btnTable11.KeyDown, btnTable12.KeyDown, btnTable13.KeyDown, _
        btnTable14.KeyDown, btnTable15.KeyDown, btnTable16.KeyDown, _
        btnTable17.KeyDown, btnTable18.KeyDown, btnTable19.KeyDown, _
        btnTable20.KeyDown, btnTable21.KeyDown, btnTable22.KeyDown, _
        btnTable23.KeyDown, btnTable24.KeyDown, btnTable25.KeyDown, _
        btnTable26.KeyDown, btnTable27.KeyDown, btnTable28.KeyDown, _
        btnTable29.KeyDown, btnTable30.KeyDown, btnTable31.KeyDown, _
        btnTable32.KeyDown, btnTable33.KeyDown, btnTable34.KeyDown, _
        btnTable35.KeyDown, btnTable36.KeyDown, btnTable37.KeyDown, _
        btnTable38.KeyDown, btnTable39.KeyDown, btnTable40.KeyDown
        ' Reuses the delete button's handler, which ignores its arguments, so it still asks for
        ' confirmation and checks access.
        If e.KeyCode = Keys.Delete Then btnTableDelete_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Confirmation comes before the access check 10037; with no table selected nothing is deleted
    ''' but the grid is still repainted.
    ''' </summary>
    Private Sub btnTableDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableDelete.Click
        If ShowConfirmDialog("Are you sure to delete this Record?") = DialogResult.Yes Then
            If Not CheckUserAccess("10037") Then Exit Sub
            If sTablePosition <> "" Then DeleteTablerecord(False, sTablePosition)
            SetTableMenu()
        End If
        txtTable.Focus()
    End Sub

    Private Sub txtTable_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTable.KeyDown
        If e.KeyCode = Keys.Enter Then btnTableAdd_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Access code 10035 is required. The duplicate check runs over the Code of every table row in
    ''' all sections, so a code may appear only once in the whole layout. Position 0 asks
    ''' AddTableRecord for the next free slot.
    ''' </summary>
    Private Sub btnTableAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableAdd.Click
        If Not CheckUserAccess("10035") Then
            Exit Sub
        End If
        If stDataSetExist(FNBDataSet.AcPosTable, "Code =" & stQuotedStr(txtTable.Text)) > 0 Then
            ShowWaitDialog("Table - " & txtTable.Text & " Already Exists", True)
            Return
        End If
        AddTableRecord(lblSection.Text, 0, txtTable.Text)
        SetTableMenu()
        txtTable.Focus()
    End Sub

    ''' <summary>
    ''' Rejects a code already used by any section. The text box is cleared even when
    ''' AddSectionRecord added nothing because all ten slots were taken.
    ''' </summary>
    Private Sub btnSectionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSectionAdd.Click
        If Not CheckUserAccess("10035") Then
            Exit Sub
        End If
        If stDataSetExist(FNBDataSet.AcPosSection, "Code =" & stQuotedStr(txtSection.Text)) > 0 Then
            ShowWaitDialog("Section - " & txtSection.Text & " Already Exists", True)
            Return
        End If
        AddSectionRecord(txtSection.Text)
        SetSectionMenu()
        txtSection.Clear()
        txtSection.Focus()
    End Sub

    Private Sub txtSection_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSection.KeyDown
        If e.KeyCode = Keys.Enter Then btnSectionAdd_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Also reached through Ctrl+B from the form's KeyDown handler.
    ''' </summary>
    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Table Positioning", False)
    End Sub
End Class
