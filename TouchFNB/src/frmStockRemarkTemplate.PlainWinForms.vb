' Builds a data-entry screen from the detail rows of one stock remark template and hands the
' entered values back to the caller. The constructor stores the template ID and any earlier
' values, and it sets up OutputTable. Load queries the detail rows and adds one layout item per
' row; each editor is named with that row's AcStockRemarkTemplateDID. Shown copies earlier values
' into the editors by that name. OK walks the same rows again, checks required text fields, and
' fills OutputString and OutputTable before closing. The keyboard button, or Ctrl+B, sends the
' focused editor's text through an on-screen keyboard.
Imports DevExpress.XtraEditors
Imports System.Text
Imports DevExpress.Utils
Imports DevExpress.XtraLayout

Public Class frmStockRemarkTemplate
    ''' <summary>
    ''' Master template ID; it is the query parameter in Load and the second column of every
    ''' OutputTable row.
    ''' </summary>
    Dim TemplateID As String
    ''' <summary>
    ''' Detail rows sorted by DisplaySeq, filled in Load; Shown and OK both iterate them to find
    ''' editors by detail ID.
    ''' </summary>
    Dim rDetail() As DataRow
    ''' <summary>
    ''' Earlier values supplied by the caller; each row must carry AcStockRemarkTemplateDID and
    ''' ParamValue columns.
    ''' </summary>
    Dim rValue() As DataRow

    ''' <summary>
    ''' One "Label: value" line per editor found, in DisplaySeq order; it is set only when OK
    ''' finishes without a required-field stop or an exception.
    ''' </summary>
    Public OutputString As String
    ''' <summary>
    ''' Its columns are added in the constructor, and OK clears and refills it on every attempt.
    ''' </summary>
    Public OutputTable As New DataTable

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            ' The CS_NOCLOSE window class style disables the caption close button, so the form is
            ' normally left through OK or its error handlers.
            Const CS_NOCLOSE As Integer = &H200
            Dim cp As CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or CS_NOCLOSE
            Return cp
        End Get
    End Property

    Private Sub frmStockRemarkTemplate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Requires Control alone as the modifier, because ModifierKeys must equal
                ' Keys.Control exactly; Ctrl+Shift+B does nothing.
                If ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
        End Select
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        If lyDetail.ContainsFocus = True Then
            Dim tControl As Control
            ' The editor is resolved by name from the parent of the active control, since Load
            ' gave each editor the detail ID as its name.
            tControl = lyDetail.GetControlByName(lyDetail.GetContainerControl.ActiveControl.Parent.Name)
            If tControl IsNot Nothing Then
                ' Types are matched by full type name string, so a subclass of these editors falls
                ' through every branch.
                If tControl.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                    Dim tEdit As TextEdit
                    tEdit = tControl
                    Dim tempStr As String
                    tempStr = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tEdit.EditValue)
                    tEdit.EditValue = tempStr
                ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.MemoEdit" Then
                    Dim tEdit As MemoEdit
                    tEdit = tControl
                    Dim tempStr As String
                    tempStr = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tEdit.EditValue)
                    tEdit.EditValue = tempStr
                ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.SpinEdit" Then
                    Dim tEdit As SpinEdit
                    tEdit = tControl
                    Dim tempStr As String
                    tempStr = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tEdit.EditValue)
                    tEdit.EditValue = tempStr
                ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                    Dim tEdit As DateEdit
                    tEdit = tControl
                    Dim tempStr As String
                    tempStr = FuncLib.ShowKeyboardReturnValue("Stock Remark", False, tEdit.EditValue)
                    Dim DueDate As Date
                    ' Keyboard text is applied to a date editor only if Date.TryParse accepts it;
                    ' typing "abc" leaves the previous date untouched.
                    If Date.TryParse(tempStr, DueDate) Then
                        tEdit.Focus()
                        tEdit.EditValue = tempStr
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' Commits any pending edit in the focused editor so the EditValue reads below see it.
            Me.Validate()
            Dim sb As New StringBuilder
            Dim pValue As String = ""
            ' Clearing here matters because a required-field stop part way through leaves earlier
            ' rows already added.
            OutputTable.Clear()
            For Each r As DataRow In rDetail
                Dim tControl As Control
                tControl = lyDetail.GetControlByName(r.Item("AcStockRemarkTemplateDID").ToString)
                If tControl IsNot Nothing Then
                    If r.Item("ParamType").ToString = "String" Then
                        Dim tTextEdit As TextEdit
                        tTextEdit = tControl
                        ' Only String and Memo fields are checked for IsRequire = "Y"; a value
                        ' that is blank or only spaces counts as empty after Trim.
                        If r.Item("IsRequire").ToString = "Y" And Trim(tTextEdit.EditValue) = String.Empty Then
                            FuncLib.ShowWaitDialog(r.Item("ParamLabelText").ToString & " is a compulsory field.", True, "")
                            tTextEdit.Focus()
                            ' Leaves the form open with OutputString unchanged, so the user can
                            ' fill the field and press OK again.
                            Exit Sub
                        End If
                        pValue = tTextEdit.EditValue
                        sb.AppendLine(r.Item("ParamLabelText").ToString & ": " & tTextEdit.EditValue)
                    ElseIf r.Item("ParamType").ToString = "Memo" Then
                        Dim tTextEdit As MemoEdit
                        tTextEdit = tControl
                        If r.Item("IsRequire").ToString = "Y" And Trim(tTextEdit.EditValue) = String.Empty Then
                            FuncLib.ShowWaitDialog(r.Item("ParamLabelText").ToString & " is a compulsory field.", True, "")
                            tTextEdit.Focus()
                            Exit Sub
                        End If
                        pValue = tTextEdit.EditValue
                        sb.AppendLine(r.Item("ParamLabelText").ToString & ": " & tTextEdit.EditValue)
                    ElseIf r.Item("ParamType").ToString = "Numeric" Then
                        Dim tTextEdit As SpinEdit
                        tTextEdit = tControl
                        pValue = tTextEdit.EditValue
                        sb.AppendLine(r.Item("ParamLabelText").ToString & ": " & tTextEdit.EditValue)
                    ElseIf r.Item("ParamType").ToString = "Date" Or r.Item("ParamType").ToString = "DateTime" Then
                        Dim tTextEdit As DateEdit
                        tTextEdit = tControl
                        pValue = tTextEdit.EditValue
                        sb.AppendLine(r.Item("ParamLabelText").ToString & ": " & tTextEdit.EditValue)
                    End If
                    ' Column order is detail ID, template ID, value, matching the constructor.
                    ' Rows whose editor is not found are skipped entirely.
                    OutputTable.Rows.Add(r.Item("AcStockRemarkTemplateDID").ToString, TemplateID, pValue)
                End If
            Next
            OutputString = sb.ToString
            Me.Close()
        Catch ex As Exception
            FuncLib.ShowWaitDialog("Error saving stock remark.", True, "")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' FValue is optional; when omitted, Shown skips pre-filling and the editors start empty.
    ''' </summary>
    Public Sub New(ByVal sTemplateID As String, ByVal sTemplateDesc As String, Optional FValue() As DataRow = Nothing)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        TemplateID = sTemplateID
        rValue = FValue

        txtTemplateID.Text = sTemplateID
        txtTemplateDesc.Text = sTemplateDesc

        ' These names include the two that Shown reads from FValue rows, so rows with this shape
        ' can be passed back in to pre-fill the form.
        OutputTable.Columns.Add("AcStockRemarkTemplateDID")
        OutputTable.Columns.Add("AcStockRemarkTemplateMID")
        OutputTable.Columns.Add("ParamValue")
    End Sub

    Private Sub frmStockRemarkTemplate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Fetches only the detail rows belonging to this template, ordered by their display
            ' sequence.
            Dim sSQL As New SmartPOSCommand("Select * From AcStockRemarkTemplateD Where AcStockRemarkTemplateMID=@AcStockRemarkTemplateMID#s Order By DisplaySeq")
            sSQL.SetParameter("AcStockRemarkTemplateMID", TemplateID, True)
            Dim dt As DataTable = sSQL.ExecuteDataTable
            ' The DisplaySeq order of this array sets the layout order, the focus target in Shown
            ' and the line order of OutputString.
            rDetail = dt.Select("", "DisplaySeq ASC")
            If rDetail.Length > 0 Then
                For Each r As DataRow In rDetail
                    Dim tControl As LayoutControlItem
                    tControl = lyDetail.AddItem
                    tControl.AppearanceItemCaption.Font = New Font("Microsoft Sans Serif", 18)
                    tControl.AppearanceItemCaption.ForeColor = Color.White
                    ' Only "N" adds the "(Optional)" suffix; OK enforces the field only when
                    ' IsRequire is "Y".
                    If r.Item("IsRequire").ToString = "N" Then
                        tControl.Text = r.Item("ParamLabelText").ToString & " (Optional)"
                    Else
                        tControl.Text = r.Item("ParamLabelText").ToString
                    End If
                    If r.Item("ParamType").ToString = "String" Then
                        Dim tTextEdit As New TextEdit
                        tTextEdit.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18)
                        tControl.Control = tTextEdit
                    ElseIf r.Item("ParamType").ToString = "Memo" Then
                        Dim tTextEdit As New MemoEdit
                        tTextEdit.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18)
                        tControl.Control = tTextEdit
                    ElseIf r.Item("ParamType").ToString = "Numeric" Then
                        Dim tTextEdit As New SpinEdit
                        tTextEdit.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18)
                        tControl.Control = tTextEdit
                    ElseIf r.Item("ParamType").ToString = "Date" Then
                        Dim tTextEdit As New DateEdit
                        ' Date fields hide time editing and use the short-date mask "d". DateTime
                        ' below enables time editing and uses the general date-time mask "G".
                        tTextEdit.Properties.VistaEditTime = DefaultBoolean.False
                        tTextEdit.Properties.VistaDisplayMode = DefaultBoolean.True
                        tTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
                        tTextEdit.Properties.Mask.EditMask = "d"
                        tTextEdit.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18)
                        tControl.Control = tTextEdit
                    ElseIf r.Item("ParamType").ToString = "DateTime" Then
                        Dim tTextEdit As New DateEdit
                        tTextEdit.Properties.VistaEditTime = DefaultBoolean.True
                        tTextEdit.Properties.VistaDisplayMode = DefaultBoolean.True
                        tTextEdit.Properties.Mask.UseMaskAsDisplayFormat = True
                        tTextEdit.Properties.Mask.EditMask = "G"
                        tTextEdit.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 18)
                        tControl.Control = tTextEdit
                    End If
                    ' This name is the key that the keyboard button, Shown and OK all use to find
                    ' the editor. A ParamType outside the five handled ones leaves Control empty,
                    ' and that error closes the form through the catch.
                    tControl.Control.Name = r.Item("AcStockRemarkTemplateDID").ToString
                Next
                ' The empty space item is added after all editors, so it sits below them in the
                ' layout.
                Dim tEmptyItem = New EmptySpaceItem()
                tEmptyItem.Name = "XXMyEmptySpaceItemXX"
                lyDetail.AddItem(tEmptyItem)
            End If
        Catch ex As Exception
            ' A failed load closes the form without setting OutputString.
            FuncLib.ShowWaitDialog("Error loading stock remark template.", True, "")
            Me.Close()
        End Try
    End Sub

    Private Sub frmstockLookup2_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            ' Earlier values are matched to editors by detail ID; values whose ID has no editor on
            ' the form are ignored.
            If rValue IsNot Nothing AndAlso rValue.Length > 0 Then
                For Each r As DataRow In rValue
                    Dim tControl As Control
                    tControl = lyDetail.GetControlByName(r.Item("AcStockRemarkTemplateDID").ToString)
                    If tControl IsNot Nothing Then
                        If tControl.GetType.ToString = "DevExpress.XtraEditors.TextEdit" Then
                            Dim tTextEdit As TextEdit
                            tTextEdit = tControl
                            tTextEdit.EditValue = r.Item("ParamValue").ToString
                        ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.MemoEdit" Then
                            Dim tTextEdit As MemoEdit
                            tTextEdit = tControl
                            tTextEdit.EditValue = r.Item("ParamValue").ToString
                        ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.SpinEdit" Then
                            Dim tTextEdit As SpinEdit
                            tTextEdit = tControl
                            ' The stored string is handed straight to the SpinEdit as its
                            ' EditValue.
                            tTextEdit.EditValue = r.Item("ParamValue").ToString
                        ElseIf tControl.GetType.ToString = "DevExpress.XtraEditors.DateEdit" Then
                            Dim tTextEdit As DateEdit
                            tTextEdit = tControl
                            ' A date editor is focused before its value is set, the same order the
                            ' keyboard button uses.
                            tTextEdit.Focus()
                            tTextEdit.EditValue = r.Item("ParamValue").ToString
                        End If
                    End If
                Next
            End If
            ' Commits the pre-filled values in the focused editor before the user starts editing.
            Me.Validate()
        Catch ex As Exception
            ' Unlike Load, a failure here leaves the form open so the user can re-enter the
            ' values.
            FuncLib.ShowWaitDialog("Error loading previous data, please reenter all the details.", True, "")
        End Try

        ' Runs outside the Try, focusing the editor of the first detail row in DisplaySeq order
        ' that has one.
        For Each r As DataRow In rDetail
            Dim tControl As Control
            tControl = lyDetail.GetControlByName(r.Item("AcStockRemarkTemplateDID").ToString)
            If tControl IsNot Nothing Then
                tControl.Focus()
                Exit For
            End If
        Next
    End Sub

End Class
