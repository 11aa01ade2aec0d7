' Builds a data-entry form at run time from the detail rows of one stock remark template, then
' returns what the user typed as a text summary and a table. The constructor stores the template
' key and any earlier values and defines the output columns. Load queries the detail rows and adds
' one captioned editor per row, naming each editor after its detail ID. Shown uses that name to
' refill earlier values and to focus the first editor. OK walks the same rows to check required
' text fields, then fills OutputString and OutputTable and closes the form. The keyboard button
' edits whichever generated editor holds focus.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Text
Imports DevExpress.XtraLayout

Public Class frmStockRemarkTemplate
    ''' <summary>
    ''' Keeps the base creation parameters and only ORs bit &amp;H200 into the window class style.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Master template key: it is the query parameter in Load and the second column of every output
    ''' row.
    ''' </summary>
    Dim TemplateID As String
    ''' <summary>
    ''' Detail rows sorted by DisplaySeq, assigned in Load; Shown and OK iterate them, so both
    ''' depend on Load having run first.
    ''' </summary>
    Dim rDetail() As DataRow
    ''' <summary>
    ''' Earlier entries passed to the constructor, each read by its AcStockRemarkTemplateDID and
    ''' ParamValue columns; may be Nothing.
    ''' </summary>
    Dim rValue() As DataRow
    ''' <summary>
    ''' One "Label: value" line per field, written only when OK gets past every required-field
    ''' check.
    ''' </summary>
    Public OutputString As String
    Public OutputTable As New DataTable

    ''' <summary>
    ''' ModifierKeys is compared for equality, so only Ctrl+B alone opens the keyboard; Ctrl+Shift+B
    ''' does nothing.
    ''' </summary>
    Private Sub frmStockRemarkTemplate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        If lyDetail.ContainsFocus Then
            ' The parent of the focused control is looked up by name, which finds an editor when
            ' focus sits inside one of the editors Load named with a detail ID.
            Dim oControl As Control = lyDetail.GetControlByName(lyDetail.GetContainerControl.ActiveControl.Parent.Name)
            If oControl IsNot Nothing Then
                ' Exact type-name comparison, so a LabelControl from a MemoOnly row, or any other
                ' type, is left untouched.
                If oControl.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                    Dim tempEdit As TextEdit = oControl
                    Dim ReturnValue As String = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tempEdit.EditValue)
                    tempEdit.EditValue = ReturnValue
                ElseIf oControl.GetType.ToString = "DevExpress.XtraEditors.MemoEdit" Then
                    Dim tempEdit As MemoEdit = oControl
                    Dim ReturnValue As String = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tempEdit.EditValue)
                    tempEdit.EditValue = ReturnValue
                ElseIf oControl.GetType.ToString = "DevExpress.XtraEditors.SpinEdit" Then
                    Dim tempEdit As SpinEdit = oControl
                    Dim ReturnValue As String = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tempEdit.EditValue)
                    tempEdit.EditValue = ReturnValue
                ElseIf oControl.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                    Dim tempEdit As DateEdit = oControl
                    Dim ReturnValue As String = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tempEdit.EditValue)
                    Dim tempDate As Date
                    ' A keyboard result that does not parse as a date is dropped and the editor
                    ' keeps its old value.
                    If Date.TryParse(ReturnValue, tempDate) Then
                        ' The date editor gets focus before its value is set, the same order Shown
                        ' uses.
                        tempEdit.Focus()
                        tempEdit.EditValue = ReturnValue
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' Commits the focused editor's pending edit so EditValue holds what was just typed.
            Me.Validate()
            Dim sbDetail As New StringBuilder
            Dim sValue As String = ""
            ' Cleared on every press so a retry after a failed required check does not duplicate
            ' rows; rows added before that failure stay until the next press.
            OutputTable.Clear()
            ' MemoOnly labels were never given a detail-ID name in Load, so no control is found
            ' for them and they add neither a line nor a row.
            For Each r As DataRow In rDetail
                Dim ctrl As Control = lyDetail.GetControlByName(r("AcStockRemarkTemplateDID").ToString)
                If ctrl IsNot Nothing Then
                    If r("ParamType").ToString = "String" Then
                        Dim tCtrl As TextEdit = ctrl
                        ' Trim makes whitespace-only input count as empty; only IsRequire = "Y" is
                        ' enforced.
                        If r("IsRequire").ToString = "Y" And Trim(tCtrl.EditValue) = String.Empty Then
                            FuncLib.ShowWaitDialog(r("ParamLabelText").ToString & " is a compulsory field.", True, "")
                            tCtrl.Focus()
                            ' Leaves the form open with OutputString unchanged so the user can
                            ' fill the field and press OK again.
                            Exit Sub
                        Else
                            sValue = tCtrl.EditValue
                            sbDetail.AppendLine(r("ParamLabelText").ToString & ": " & tCtrl.EditValue)
                        End If
                    ElseIf r("ParamType").ToString = "Memo" Then
                        Dim tCtrl As MemoEdit = ctrl
                        If r("IsRequire").ToString = "Y" And Trim(tCtrl.EditValue) = String.Empty Then
                            FuncLib.ShowWaitDialog(r("ParamLabelText").ToString & " is a compulsory field.", True, "")
                            tCtrl.Focus()
                            Exit Sub
                        Else
                            sValue = tCtrl.EditValue
                            sbDetail.AppendLine(r("ParamLabelText").ToString & ": " & tCtrl.EditValue)
                        End If
                    ElseIf r("ParamType").ToString = "Numeric" Then
                        ' Numeric, Date and DateTime fields are never checked against IsRequire.
                        Dim tCtrl As SpinEdit = ctrl
                        sValue = tCtrl.EditValue
                        sbDetail.AppendLine(r("ParamLabelText").ToString & ": " & tCtrl.EditValue)
                    ElseIf r("ParamType").ToString = "Date" Or r("ParamType").ToString = "DateTime" Then
                        Dim tCtrl As DateEdit = ctrl
                        sValue = tCtrl.EditValue
                        sbDetail.AppendLine(r("ParamLabelText").ToString & ": " & tCtrl.EditValue)
                    End If
                    ' Values are added in the column order set in the constructor: detail ID,
                    ' template ID, entered value.
                    OutputTable.Rows.Add(r("AcStockRemarkTemplateDID").ToString, TemplateID, sValue)
                End If
            Next
            OutputString = sbDetail.ToString
            Me.Close()
        Catch ex As Exception
            FuncLib.ShowWaitDialog("Error saving stock remark.", True, "")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' FValue holds earlier entries to prefill; they are only applied in Shown, after Load has
    ''' created the editors.
    ''' </summary>
    Public Sub New(ByVal sTemplateID As String, ByVal sTemplateDesc As String, Optional ByVal FValue() As DataRow = Nothing)
        ' This call is required by the designer.
        InitializeComponent()
        TemplateID = sTemplateID
        rValue = FValue
        txtTemplateID.Text = sTemplateID
        txtTemplateDesc.Text = sTemplateDesc

        ' Columns are added without types, so each holds strings.
        OutputTable.Columns.Add("AcStockRemarkTemplateDID")
        OutputTable.Columns.Add("AcStockRemarkTemplateMID")
        OutputTable.Columns.Add("ParamValue")

        ' Any theme name other than "Default" is applied to this form.
        If DefaultSetting.sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
        End If
    End Sub

    Private Sub frmStockRemarkTemplate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fetches the detail rows for this template; the @...#s parameter is filled from
            ' TemplateID on the next line.
            Dim oData As New SmartPOSCommand("Select * From AcStockRemarkTemplateD Where AcStockRemarkTemplateMID=@AcStockRemarkTemplateMID#s Order By DisplaySeq")
            oData.SetParameter("AcStockRemarkTemplateMID", TemplateID, True)
            Dim oDt As DataTable = oData.ExecuteDataTable
            ' An empty filter selects every row and returns them as an array re-sorted by
            ' DisplaySeq.
            rDetail = oDt.Select("", "DisplaySeq ASC")
            If rDetail.Length > 0 Then
                For Each r As DataRow In rDetail
                    Dim lyItem As LayoutControlItem = lyDetail.AddItem()
                    lyItem.AppearanceItemCaption.Font = New Font("Microsoft Sans Serif", 18.0!)
                    lyItem.AppearanceItemCaption.ForeColor = Color.Black

                    lyItem.TextAlignMode = TextAlignModeItem.AutoSize
                    ' A MemoOnly row shows its text in the label control, so its layout item gets
                    ' no caption.
                    If r("ParamType").ToString <> "MemoOnly" Then
                        ' Only "N" adds the "(Optional)" suffix; any other value, including empty,
                        ' shows the plain label, yet OK enforces only "Y".
                        If r("IsRequire").ToString = "N" Then
                            lyItem.Text = r("ParamLabelText").ToString & " (Optional)"
                        Else
                            lyItem.Text = r("ParamLabelText").ToString
                        End If
                    End If

                    If r("ParamType").ToString = "String" Then
                        Dim tCtrl As New TextEdit
                        tCtrl.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        lyItem.Control = tCtrl
                        ' The detail ID as control name is the key that Shown, OK and the keyboard
                        ' button all use to find this editor.
                        lyItem.Control.Name = r("AcStockRemarkTemplateDID").ToString

                    ElseIf r("ParamType").ToString = "Memo" Then
                        Dim oCtrl As New MemoEdit
                        oCtrl.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        lyItem.Control = oCtrl
                        lyItem.Control.Name = r("AcStockRemarkTemplateDID").ToString

                    ElseIf r("ParamType").ToString = "MemoOnly" Then
                        Dim oCtrl As New LabelControl
                        oCtrl.AutoSizeMode = LabelAutoSizeMode.Horizontal
                        oCtrl.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
                        oCtrl.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        oCtrl.Text = r("ParamLabelText").ToString
                        lyItem.Control = oCtrl

                    ElseIf r("ParamType").ToString = "Numeric" Then
                        Dim oCtrl As New SpinEdit
                        oCtrl.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        lyItem.Control = oCtrl
                        lyItem.Control.Name = r("AcStockRemarkTemplateDID").ToString

                    ElseIf r("ParamType").ToString = "Date" Then
                        Dim oCtrl As New DateEdit
                        ' Date fields use the short-date mask "d" with time editing off; DateTime
                        ' fields below use "G" with time editing on.
                        oCtrl.Properties.VistaEditTime = DefaultBoolean.False
                        oCtrl.Properties.VistaDisplayMode = DefaultBoolean.True
                        oCtrl.Properties.Mask.UseMaskAsDisplayFormat = True
                        oCtrl.Properties.Mask.EditMask = "d"
                        oCtrl.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        lyItem.Control = oCtrl
                        lyItem.Control.Name = r("AcStockRemarkTemplateDID").ToString

                    ElseIf r("ParamType").ToString = "DateTime" Then
                        Dim oCtrl As New DateEdit
                        oCtrl.Properties.VistaEditTime = DefaultBoolean.True
                        oCtrl.Properties.VistaDisplayMode = DefaultBoolean.True
                        oCtrl.Properties.Mask.UseMaskAsDisplayFormat = True
                        oCtrl.Properties.Mask.EditMask = "G"
                        oCtrl.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18.0!)
                        lyItem.Control = oCtrl
                        lyItem.Control.Name = r("AcStockRemarkTemplateDID").ToString

                    End If
                Next
                ' Added after all fields and only when at least one detail row exists, to pad the
                ' layout below them.
                Dim lyOthers As New EmptySpaceItem
                lyOthers.Name = "XXMyEmptySpaceItemXX"
                lyDetail.AddItem(lyOthers)
            End If
        Catch ex As Exception
            ' A failed query or build closes the form before it is shown.
            FuncLib.ShowWaitDialog("Error loading stock remark template.", True, "")
            Me.Close()
        End Try
    End Sub
    Private Sub frmstockLookup2_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Runs after Load, so the named editors already exist; values whose detail ID matches
            ' no editor are skipped.
            If rValue IsNot Nothing Then
                If rValue.Length > 0 Then
                    For Each r As DataRow In rValue
                        Dim ctrl As Control = lyDetail.GetControlByName(r("AcStockRemarkTemplateDID").ToString)
                        If ctrl IsNot Nothing Then
                            If ctrl.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                                Dim tCtrl As TextEdit = ctrl
                                tCtrl.EditValue = r("ParamValue").ToString
                            ElseIf ctrl.GetType.ToString = "DevExpress.XtraEditors.MemoEdit" Then
                                Dim tCtrl As MemoEdit = ctrl
                                tCtrl.EditValue = r("ParamValue").ToString
                            ElseIf ctrl.GetType.ToString = "DevExpress.XtraEditors.SpinEdit" Then
                                Dim tCtrl As SpinEdit = ctrl
                                tCtrl.EditValue = r("ParamValue").ToString
                            ElseIf ctrl.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                                Dim tCtrl As DateEdit = ctrl
                                ' The date editor is focused before its value is assigned,
                                ' mirroring the keyboard path.
                                tCtrl.Focus()
                                tCtrl.EditValue = r("ParamValue").ToString
                            End If
                        End If
                    Next
                End If
            End If
            ' Commits the prefilled values into the editors before the user starts editing.
            Me.Validate()
        Catch ex As Exception
            ' Only a message is shown; the form stays open with whatever values were set before
            ' the error.
            FuncLib.ShowWaitDialog("Error loading previous data, please reenter all the details.", True, "")
        End Try

        ' Focuses the first editor in DisplaySeq order; MemoOnly labels are skipped because no
        ' control is found under their detail ID.
        For Each r As DataRow In rDetail
            Dim ctrl As Control = lyDetail.GetControlByName(r("AcStockRemarkTemplateDID").ToString)
            If ctrl IsNot Nothing Then
                ctrl.Focus()
                Exit For
            End If
        Next
    End Sub

End Class
