' Shows a modal grid of rows returned by a SQL query and lets the user pick one, returning the
' value of a chosen column. A caller runs ExecLookup, which fills the Lookup table, binds it to
' the grid and opens the dialog. Load then sizes or removes grid columns from the width string.
' OK, double-click or Enter stores the current row's value in sLookupResult before closing. Typing
' in the search box jumps to the first matching row, and the arrow buttons step through rows once
' per click or repeatedly while held, driven by two timers.
Imports System.Data.SqlClient

Public Class frmLookup

    ''' <summary>
    ''' Column width string, set by ExecLookup before the dialog opens so that Load can read it.
    ''' </summary>
    Public sLocalColumns As String
    Public sLookupResult As String
    ''' <summary>
    ''' Name of the grid column whose value OK returns.
    ''' </summary>
    Public sLocalField As String
    ''' <summary>
    ''' Direction of held-button scrolling, either "NEXT" or "PREVIOUS", read by TimerNav_Tick.
    ''' </summary>
    Dim grdLookupNav As String = ""
    ''' <summary>
    ''' Set on mouse down and cleared by the first auto-repeat step, so Click only moves a row if no
    ''' repeat has happened yet.
    ''' </summary>
    Dim bScroll As Boolean
    Dim LookupDataset As DataSet = New DataSet
    Dim dtLookup As DataTable = New DataTable("Lookup")

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If DefaultSetting.sSysTheme <> "Default" Then
            ' The custom theme is only applied when the system theme isn't "Default"; otherwise
            ' designer colours stay.
            Call LoadCustomTheme()
        End If
    End Sub

    Public Sub LoadCustomTheme()
        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnOk.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub

    Private Sub frmLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim x As Integer
        Dim y As Integer
        Dim z As Integer
        Dim klen As Integer
        Dim j As Integer
        Dim sTemp As String

        klen = Len(sLocalColumns)
        z = 0
        j = 0
        ' Each 5-character chunk holds a 4-digit width plus one separator. For "0100,0000,0200":
        ' column 0 gets width 100, the next column is removed, and what was column 2, now at index
        ' 1, gets width 200. j advances only on kept columns because a removal shifts later
        ' columns down by one. The string length must reach four characters past each chunk start,
        ' or Substring throws.
        For x = 0 To klen - 1 Step 5
            sTemp = sLocalColumns.Substring(x, 4)
            y = CInt(sTemp)

            If y = 0 Then
                Me.grdLookup.Columns.Remove(Me.grdLookup.Columns.Item(j).Name.ToString)
            Else
                grdLookup.Columns.Item(j).Width = y
                z = z + y + 1
                j = j + 1
            End If
        Next x
    End Sub

    Public Function ExecLookup(ByVal sSql As String, ByVal sTitle As String, ByVal sField As String, ByVal sLastText As String, ByVal sColumns As String, Optional ByVal sSearchText As String = "") As String
        ' The SQL text is run as given against the configured connection string.
        Dim adap As SqlDataAdapter = New SqlDataAdapter(sSql, My.Settings.FNBConnectionString)
        Dim vlen As Integer
        Dim vwidth(20) As Integer
        Dim i As Integer
        Dim j As Integer

        sLocalColumns = sColumns
        sLocalField = sField

        Me.Label4.Text = sTitle

        i = 0
        j = 0

        adap.Fill(LookupDataset, "Lookup")
        BindingSource1.DataSource = LookupDataset
        BindingSource1.DataMember = "Lookup"
        grdLookup.DataSource = BindingSource1
        vlen = Len(sColumns)
        Me.Text = sTitle
        txtSearch.Text = sSearchText
        ' Blocks until the form closes. Load runs during this call, after the grid is already
        ' bound, so its column indexes refer to the query's columns.
        Me.ShowDialog()

        ' An empty result means the user cancelled or the grid had no rows, so the caller's
        ' previous text is kept.
        If sLookupResult = "" Then
            Return sLastText
        Else
            Return sLookupResult
        End If
    End Function

    Private Sub grdLookup_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdLookup.DoubleClick
        btnOk_Click(sender, e)
    End Sub

    Private Sub frmLookup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If grdLookup.Rows.Count > 0 Then
            ' Reads the sLocalField column of the current row. This is skipped on an empty grid,
            ' leaving the result empty.
            sLookupResult = grdLookup.Item(sLocalField, grdLookup.CurrentRow.Index).Value.ToString
        End If
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Setting DialogResult closes the modal dialog without touching sLookupResult, so
        ' ExecLookup returns sLastText.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmLookup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.Down
                ' Arrow keys move the binding position only when the grid lacks focus, since the
                ' grid handles its own arrow keys.
                If Not grdLookup.ContainsFocus Then BindingSource1.MoveNext()
            Case Keys.Up
                If Not grdLookup.ContainsFocus Then BindingSource1.MovePrevious()
            Case Keys.Enter
                btnOk_Click(sender, e)
        End Select
    End Sub

    Private Sub TimerNav_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerNav.Tick
        ' Clearing bScroll stops the following Click from adding one more move after the hold has
        ' already scrolled.
        bScroll = False
        If grdLookupNav = "NEXT" Then
            BindingSource1.MoveNext()
        Else
            BindingSource1.MovePrevious()
        End If
    End Sub

    Private Sub btnNextD_MouseDown(sender As Object, e As MouseEventArgs) Handles btnNextD.MouseDown, ToolStripButton2.MouseDown
        grdLookupNav = "NEXT"
        bScroll = True
        ' Timer1 is a start delay: its tick turns on TimerNav for repeated moves, and mouse up
        ' stops TimerNav.
        Timer1.Enabled = True
    End Sub

    Private Sub btnNextD_MouseUp(sender As Object, e As MouseEventArgs) Handles btnNextD.MouseUp, ToolStripButton2.MouseUp
        TimerNav.Enabled = False
    End Sub

    Private Sub btnPreviousD_MouseDown(sender As Object, e As MouseEventArgs) Handles btnPreviousD.MouseDown, ToolStripButton1.MouseDown
        grdLookupNav = "PREVIOUS"
        bScroll = True
        Timer1.Enabled = True
    End Sub

    Private Sub btnPreviousD_MouseUp(sender As Object, e As MouseEventArgs) Handles btnPreviousD.MouseUp, ToolStripButton1.MouseUp
        TimerNav.Enabled = False
    End Sub

    Private Sub btnNextD_Click(sender As Object, e As EventArgs) Handles btnNextD.Click, ToolStripButton2.Click
        ' A quick click stops Timer1 before it fires, so bScroll is still True and the grid moves
        ' exactly one row.
        Timer1.Enabled = False
        If bScroll Then
            BindingSource1.MoveNext()
        End If
    End Sub

    Private Sub btnPreviousD_Click(sender As Object, e As EventArgs) Handles btnPreviousD.Click, ToolStripButton1.Click
        Timer1.Enabled = False
        If bScroll Then
            BindingSource1.MovePrevious()
        End If
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        Dim i As Integer
        Dim col As Integer = 0
        Dim canDescription As Boolean = False

        ' The DataColumnCollection indexer returns Nothing when there is no Description column. In
        ' that case, or when Load removed the grid column, only a prefix of the first grid column is matched.
        If LookupDataset.Tables.Item("Lookup").Columns.Item("Description") IsNot Nothing AndAlso grdLookup.Columns.Contains("Description") AndAlso grdLookup.Rows.Count > 0 Then
            col = grdLookup.Item("Description", 0).ColumnIndex
            canDescription = True
        End If

        ' Both branches are case-sensitive and stop at the first match. An empty search box
        ' matches row 0. In prefix mode, "Ap" matches "Apple" because its first 2 characters equal
        ' the text, while rows shorter than the text are skipped.
        For i = 0 To grdLookup.Rows.Count - 1
            If canDescription Then
                If (grdLookup.Item(0, i).Value.ToString.Contains(txtSearch.Text) Or grdLookup.Item(col, i).Value.ToString.Contains(txtSearch.Text)) Then
                    grdLookup.Rows.Item(i).Selected = True
                    grdLookup.CurrentCell = grdLookup.Item(0, i)
                    Exit For
                End If
            Else
                If grdLookup.Item(0, i).Value.ToString.Length >= txtSearch.Text.Length Then
                    If grdLookup.Item(0, i).Value.ToString.Substring(0, txtSearch.Text.Length) = txtSearch.Text Then
                        grdLookup.Rows.Item(i).Selected = True
                        grdLookup.CurrentCell = grdLookup.Item(0, i)
                        Exit For
                    End If
                End If
            End If
        Next i
    End Sub

    Private Sub btnKeyBoard_Click(sender As Object, e As EventArgs) Handles btnKeyBoard.Click
        txtSearch.Focus()
        FuncLib.ShowKeyboard("Search Items", False)
        ' The caret is put at the end of the text and focus is restored after the keyboard call
        ' returns.
        txtSearch.SelectionStart = txtSearch.Text.Length
        txtSearch.Focus()
    End Sub

    Private Sub frmLookup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus goes to the search box when the dialog appears, so typing starts a search
        ' immediately.
        txtSearch.Focus()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        TimerNav.Enabled = True
    End Sub
End Class
