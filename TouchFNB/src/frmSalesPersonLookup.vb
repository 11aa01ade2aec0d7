''' <summary>
''' Lets the user pick a sales person from a searchable grid, then either hands the chosen code back
''' through ReturnSalesPersonCode or writes it into the main form's current transaction rows. Load
''' fills the lookup table by calling FillByActive with "Y". Typing in txtValue narrows BSAcSm by
''' code or name prefix. The arrow keys and the Up/Down buttons move its position, and Enter, a
''' double-click or OK commits the pick. The constructor flag decides which outcome OK takes, and
''' IsKeyBoardFiler makes txtValue ignore one key press after the on-screen keyboard is opened.
''' </summary>
Public Class frmSalesPersonLookup

    ''' <summary>
    ''' Set only by the constructor; when True, OK stores the code in ReturnSalesPersonCode and
    ''' leaves the main form's data rows untouched.
    ''' </summary>
    Dim IsReturnValueOnly As Boolean = False
    Public bmSearch As BindingManagerBase
    Public ReturnSalesPersonCode As String
    ''' <summary>
    ''' Set by btnKeyboard_Click and cleared by the next KeyDown in txtValue, which it causes to be
    ''' skipped.
    ''' </summary>
    Dim IsKeyBoardFiler As Boolean = False

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        ' An empty grid writes nothing and just closes the form, so ReturnSalesPersonCode keeps
        ' its previous value.
        If dgSearch.Rows.Count > 0 Then

            If IsReturnValueOnly Then
                ReturnSalesPersonCode = dgSearch.CurrentRow.Cells("Code").Value.ToString
            Else

                ' A value of 0 sets the header's SalesPerson and copies the code to every detail
                ' row. Any other value sets only the current detail row, or the header when
                ' BSAccsD is empty.
                If DefaultSetting.iSMTrxType = 0 Then
                    Dim drSM = CType(frmMain.BSAccsm.Current, DataRowView).Row
                    drSM.BeginEdit()
                    drSM("SalesPerson") = dgSearch.CurrentRow.Cells("Code").Value.ToString
                    drSM.EndEdit()
                    ' This loops over the table's Rows rather than a binding source, so detail
                    ' rows hidden by a filter are updated too.
                    For Each drSMD As DataRow In frmMain.FNBDataSet.AcCSD.Rows
                        drSMD.BeginEdit()
                        drSMD("SMCode") = dgSearch.CurrentRow.Cells("Code").Value.ToString
                        drSMD.EndEdit()
                    Next
                Else
                    If frmMain.BSAccsD.Count > 0 Then
                        Dim drSMD = CType(frmMain.BSAccsD.Current, DataRowView).Row
                        drSMD.BeginEdit()
                        drSMD("Smcode") = dgSearch.CurrentRow.Cells("Code").Value.ToString
                        drSMD.EndEdit()
                    Else
                        Dim drSM = CType(frmMain.BSAccsm.Current, DataRowView).Row
                        drSM.BeginEdit()
                        drSM("SalesPerson") = dgSearch.CurrentRow.Cells("Code").Value.ToString
                        drSM.EndEdit()
                    End If
                End If
            End If

            ' The label is updated in both modes, including return-value-only use.
            frmMain.lblSalesperson.Text = dgSearch.CurrentRow.Cells("Code").Value.ToString

        End If
        Me.Close()

    End Sub

    Private Sub txtValue_TextChanged(sender As Object, e As EventArgs) Handles txtValue.TextChanged
        Dim str As String
        ' Doubling single quotes and bracketing wildcard and bracket characters keeps typed text
        ' from breaking the filter expression.
        str = System.Text.RegularExpressions.Regex.Replace(txtValue.Text, "[\[\]*%]", "[$0]").Replace("'", "''")
        ' For example, typing ab' builds Code LIKE 'ab''%' OR SMName LIKE 'ab''%', which matches
        ' codes or names starting with ab'.
        BSAcSm.Filter = String.Format("Code LIKE '{0}%' OR SMName LIKE '{0}%'", str)
    End Sub

    Private Sub btnUp_Click(sender As Object, e As EventArgs) Handles btnUp.Click
        ' The binding source clamps Position, so pressing Up on the first row stays there.
        BSAcSm.Position -= 1
    End Sub

    Private Sub btnDown_Click(sender As Object, e As EventArgs) Handles btnDown.Click
        BSAcSm.Position += 1
    End Sub

    Private Sub txtValue_KeyDown(sender As Object, e As KeyEventArgs) Handles txtValue.KeyDown
        ' Only the first key press after btnKeyboard_Click is swallowed here.
        If IsKeyBoardFiler Then
            IsKeyBoardFiler = False
            Exit Sub
        End If

        If e.KeyCode = Keys.Enter Then
            btnOK_Click(sender, e)
        ElseIf e.KeyCode = Keys.Up Then
            btnUp_Click(sender, e)
        ElseIf e.KeyCode = Keys.Down Then
            btnDown_Click(sender, e)
        End If
    End Sub
    Public Sub New(Optional ByVal bIsReturnValueOnly As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.IsReturnValueOnly = bIsReturnValueOnly
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

    End Sub

    Private Sub frmSalesPersonLookup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.B
                ' Requires Control as the only modifier, so Ctrl+Shift+B does nothing.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub dgSearch_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgSearch.CellDoubleClick
        btnOK_Click(sender, e)
    End Sub

    Private Sub frmSalesPersonLookup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.AcSmTableAdapter.FillByActive(Me.LookUpDataSet.AcSm, "Y")
        txtValue.Select()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        IsKeyBoardFiler = True
        txtValue.Select()
        ' txtValue is focused first, so it holds focus when the on-screen keyboard appears.
        Call ShowKeyboard("Sales Person Lookup", False)
    End Sub
End Class
