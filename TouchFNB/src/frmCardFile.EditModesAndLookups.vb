' Card maintenance form for browsing, creating and editing customer card records held in the
' AcCard table, with a default-account row from AcDefAcc supplying the initial card group. On load
' it fills both tables, restyles and hides the tab headers so that tab pages are switched only
' from code, and lists any smart card readers it finds. onShow, onNewEdit and onSaveCancel toggle
' the buttons and editors between a read-only view and an edit state, and onNewEdit also fills
' defaults into a new row. The button editors for codes get their values only from lookup dialogs,
' and moving through the BSAcCard binding source refreshes the flag checkboxes from the current
' row.
Imports TouchFNB.TouchFNBUtility
Imports DevExpress.XtraEditors
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Text.RegularExpressions


Partial Public Class frmCardFile
    Inherits frmBase

    Private Sub frmCardFile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AcDefAcc is filled here because onNewEdit later reads BSAcDefAcc.Current for the default
        ' card group when a new card is added.
        Me.AcDefAccTableAdapter.Fill(Me.FNBDataSet.AcDefAcc)
        Me.AcCardTableAdapter.Fill(Me.FNBDataSet.AcCard)
        'Add code because of sonata custom skin
        Dim skin As Skin = TabSkins.GetSkin(UserLookAndFeel.Default.ActiveLookAndFeel)
        ' The skin element comes from the default look and feel, so these margin and touch
        ' settings change the shared tab header element, not just this form's tab controls.
        Dim je As SkinElement = skin(TabSkins.SkinTabHeader)
        je.Properties.Item("AllowTouch") = False
        je.ContentMargins.Top = 15
        je.ContentMargins.Bottom = 15
        je.ContentMargins.Left = 20
        je.ContentMargins.Right = 20
        ' LayoutChanged makes both tab controls measure their headers again with the new margins
        ' before the headers are hidden.
        Me.xtcMain.LayoutChanged()
        Me.xtcView.LayoutChanged()
        Me.xtcMain.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        Me.xtcView.ShowTabHeader = DevExpress.Utils.DefaultBoolean.False
        If GstMalaysia.Instance.GSTEnableAndEffective Then
            txtGSTCode.Visible = True
        End If


        'Set the initial state
        onShow()
        ' Any failure while listing smart card readers is swallowed, so the form still opens on a
        ' machine with no reader or reader service.
        Try

            GetSmartCardDevice()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GetSmartCardDevice()
        Dim hRes As Integer
        ' Starts as an empty jagged array; GetReaders fills it with one character array per reader
        ' name.
        Dim devices(-1)() As Char
        Try

            ' Get a list of device readers
            '
            hRes = SmartCardReader.mkNet.GetReaders(devices)
            ' Each nonzero result returns silently, leaving lsbReader empty; only a zero result
            ' goes on to fill the list.
            If hRes = -2146435043 Then
                ' Service is not running
                Return
            ElseIf hRes = -2146435026 Then
                ' No reader
                Return
            ElseIf hRes <> 0 Then
                ' Pb with resource manager
                Return
            End If

            ' Each character array becomes one list entry, so the list order follows the order
            ' GetReaders returned.
            For i As Integer = 0 To devices.GetUpperBound(0)
                lsbReader.Items.Add(New String(devices(i)))
            Next

            ' The first reader is preselected only when at least one was found; an empty list
            ' keeps no selection.
            If lsbReader.Items.Count > 0 Then
                lsbReader.SelectedIndex = 0
            End If
        Catch ex As Exception
            ' Exceptions thrown inside this method are reported through CatchError; they do not
            ' reach the caller's empty handler.
            CatchError(63000, "Error Connecting to Smart Card Reader", ex.Message)
        End Try

    End Sub

#Region "Methods"

    ''' <summary>
    ''' Puts the form into its edit state; btnNew_Click enables txtCode before calling this, and
    ''' that flag is how a new card is told apart from an edit of an existing one.
    ''' </summary>
    Private Sub onNewEdit()

        ' Page 1 of xtcMain is the detail view, and hiding the browse page keeps the user from
        ' leaving a record half edited.
        xtcMain.SelectedTabPageIndex = 1
        xtpBrowse.Visible = False
        rdBrowse.Visible = False
        xtcView.SelectedTabPageIndex = 1

        btnNew.Enabled = False
        btnCancel.Enabled = False

        btnEdit.Enabled = False
        btnSave.Enabled = True
        btnCancel.Enabled = True
        btnKeyboard.Enabled = True
        btnClose.Enabled = False
        xtpView.Enabled = True
        pnlViewLeft.Enabled = True


        txtAddr1.Enabled = True
        txtAddr2.Enabled = True
        txtAddr3.Enabled = True
        txtAddr4.Enabled = True
        beArea.Enabled = True
        txtTel.Enabled = True
        txtTel2.Enabled = True
        txtFax.Enabled = True
        txtHp.Enabled = True
        txtEmail.Enabled = True

        txtIsAllowCreditSalesForPOS.Enabled = True

        txtNotes.ReadOnly = False
        pnlOtherInfo.Enabled = True

        ' Current is the row being edited; for a new card it is the row BSAcCard.AddNew just
        ' created, so the defaults below are written into it.
        Dim row As DataRow = CType(Me.BSAcCard.Current, DataRowView).Row


        ' Defaults are applied only for a new card; when editing, txtCode stays disabled and the
        ' stored values are kept.
        If txtCode.Enabled Then
            ' beArea only gets display text here, while most other codes are set both in the row
            ' and in their editor so the two agree before saving.
            beArea.Text = "NA"
            row!Race = "NA"
            beRace.Text = "NA"
            row!DOB = "01/01/1900"
            deDOB.Text = "01/01/1900"
            row!Occupation = "NA"
            beOccupation.Text = "NA"
            row!IncomeCode = "NA"
            beIncome.Text = "NA"
            Dim defacc As DataRow = CType(BSAcDefAcc.Current, DataRowView).Row
            ' The default card group is read from the current AcDefAcc row, so that table must
            ' hold at least one row when a card is added.
            beGroup.Text = CType(defacc!DefaultCardGroup, String)
            row!Interest = "NA"
            beInterest.Text = "NA"
            row!SalesPerson = "NA"
            beSalesPerson.Text = "NA"
            row!IsSync = "N"
            row!IsAllowCreditSalesForPOS = "N"

            deJoinDate.Text = Now.ToShortDateString
            ' The expiry defaults to one year after the join date, for example a card joined on 15
            ' March gets 15 March of the next year.
            deExpireDate.Text = Now.AddYears(1).ToShortDateString
            ' Picks the radio button for the default point method: "1" to "4" select rb1 to rb4,
            ' and any other value, including "0", selects rb0.
            Select Case DefaultSetting.cDefPointMethod.ToString

                Case "1"
                    rb1.Checked = True
                Case "2"
                    rb2.Checked = True
                Case "3"
                    rb3.Checked = True
                Case "4"
                    rb4.Checked = True
                Case Else
                    rb0.Checked = True
            End Select

            ' The first price entry in the combo is taken to match price code 1.
            row!PriceCode = 1
            cbStkPrice.SelectedIndex = 0


        End If


    End Sub

    ''' <summary>
    ''' Leaves the edit state: the browse page and the navigation and close buttons come back, and
    ''' the editors are locked again.
    ''' </summary>
    Private Sub onSaveCancel()

        xtpBrowse.Visible = True
        rdBrowse.Visible = True

        btnNew.Enabled = True

        btnEdit.Enabled = True
        btnCancel.Enabled = True
        btnClose.Enabled = True
        xtpView.Enabled = False
        pnlViewLeft.Enabled = False

        txtAddr1.Enabled = False
        txtAddr2.Enabled = False
        txtAddr3.Enabled = False
        txtAddr4.Enabled = False
        beArea.Enabled = False
        txtTel.Enabled = False
        txtTel2.Enabled = False
        txtFax.Enabled = False
        txtHp.Enabled = False
        txtEmail.Enabled = False
        txtIsAllowCreditSalesForPOS.Enabled = False

        txtNotes.ReadOnly = True
        pnlOtherInfo.Enabled = False

        btnKeyboard.Enabled = False

        ' onShow runs last, so its settings win; Cancel ends up disabled even though it was
        ' enabled a few lines above.
        onShow()

    End Sub

    ''' <summary>
    ''' Sets the read-only view used at load and after save or cancel; it does not touch New, Edit,
    ''' Close or the browse page.
    ''' </summary>
    Private Sub onShow()

        btnSave.Enabled = False

        btnCancel.Enabled = False

        btnKeyboard.Enabled = False
        xtpView.Enabled = False
        pnlViewLeft.Enabled = False
        txtAddr1.Enabled = False
        txtAddr2.Enabled = False
        txtAddr3.Enabled = False
        txtAddr4.Enabled = False
        beArea.Enabled = False
        txtTel.Enabled = False
        txtTel2.Enabled = False
        txtFax.Enabled = False
        txtHp.Enabled = False
        txtEmail.Enabled = False

        txtIsAllowCreditSalesForPOS.Enabled = False

        txtNotes.ReadOnly = True
        pnlOtherInfo.Enabled = False

    End Sub

#End Region

  
#Region "Datagrid Handler"

   
    Private Sub dgCardFile_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgCardFile.DoubleClick
        ' Double-clicking a grid row opens the detail page for the record the binding source is
        ' on.
        xtcMain.SelectedTabPageIndex = 1
    End Sub

#End Region

#Region "Navigator Button Handler"

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each navigator move changes BSAcCard's position, which raises PositionChanged and
        ' refreshes the checkboxes and radio buttons.
        BSAcCard.MoveFirst()
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.BSAcCard.MovePrevious()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.BSAcCard.MoveNext()
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.BSAcCard.MoveLast()
    End Sub

    ''' <summary>
    ''' Mirrors the current row's string flags into controls; an empty binding source is skipped
    ''' because Current would have no row.
    ''' </summary>
    Private Sub BSAcCard_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSAcCard.PositionChanged
        If Me.BSAcCard.Count > 0 Then


            Dim ch As DataRow = CType(Me.BSAcCard.Current, DataRowView).Row

            If ch!active.ToString = "Y" Then
                chkActive.Checked = True
            Else
                chkActive.Checked = False
            End If
            ' Only the radio button whose digit matches PointMethod is checked; a value outside
            ' "0" to "4" leaves all five unchecked.
            If ch!PointMethod.ToString = "0" Then
                rb0.Checked = True
            Else
                rb0.Checked = False
            End If
            If ch!PointMethod.ToString = "1" Then
                rb1.Checked = True
            Else
                rb1.Checked = False
            End If

            If ch!PointMethod.ToString = "2" Then
                rb2.Checked = True
            Else
                rb2.Checked = False
            End If

            If ch!PointMethod.ToString = "3" Then
                rb3.Checked = True
            Else
                rb3.Checked = False
            End If

            If ch!PointMethod.ToString = "4" Then
                rb4.Checked = True
            Else
                rb4.Checked = False
            End If

            If ch!IsAllowCreditSalesForPOS.ToString = "Y" Then
                txtIsAllowCreditSalesForPOS.Checked = True
            Else
                txtIsAllowCreditSalesForPOS.Checked = False
            End If


        End If

    End Sub
#End Region

#Region "Shortcut Keys"

    ''' <summary>
    ''' Keyboard shortcuts for the form; the modifier test needs Ctrl alone, so Ctrl with Shift or
    ''' Alt held matches none of these cases.
    ''' </summary>
    Private Sub frmCardFile_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Ctrl+Enter saves, and the check below still runs afterwards, so focus can also
                ' move on in the same keystroke.
                If Control.ModifierKeys = Keys.Control Then
                    Call btnSave_Click(sender, e)
                End If
                ' The type names are compared exactly, so only a plain TextBox or ComboBox moves
                ' focus with Enter; derived and DevExpress editors do not.
                If Me.ActiveControl.GetType.ToString = GetType(System.Windows.Forms.TextBox).ToString Or Me.ActiveControl.GetType.ToString = GetType(System.Windows.Forms.ComboBox).ToString Then
                    Call SelectNextControl(ActiveControl, True, True, True, True)
                    e.Handled = True
                End If
            Case Keys.Escape
                ' Escape closes the form in any state, including while a record is being edited.
                Call btnClose_Click(sender, e)
            Case Keys.F2
                ' F2 is ignored while btnNew is disabled, which is the case during editing.
                If btnNew.Enabled Then Call btnNew_Click(sender, e)
            Case Keys.D
                If Control.ModifierKeys = Keys.Control Then
                    Call btnDelete_Click(sender, e)
                End If
            Case Keys.E
                If Control.ModifierKeys = Keys.Control Then
                    Call btnEdit_Click(sender, e)
                End If
            Case Keys.C
                If Control.ModifierKeys = Keys.Control Then
                    Call btnCancel_Click(sender, e)
                End If
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    Call btnKeyboard_Click(sender, e)
                End If
            Case Keys.PageUp
                If Control.ModifierKeys = Keys.Control Then
                    Call btnFirst_Click(sender, e)
                End If
            Case Keys.PageDown
                If Control.ModifierKeys = Keys.Control Then
                    Call btnLast_Click(sender, e)
                End If
        End Select
    End Sub

#End Region

#Region "Textbox Event"

    ''' <summary>
    ''' Opens a lookup over AcArea and writes back the chosen Code; an empty result, such as a
    ''' cancelled lookup, keeps the current text.
    ''' </summary>
    Private Sub beArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beArea.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcArea" _
        , "Record for Area" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beArea.Text = area
        End If

        ' Puts the caret after the text and returns focus to the editor once the lookup closes.
        beArea.SelectionStart = beArea.Text.Length

        beArea.Focus()
    End Sub

    ''' <summary>
    ''' Same lookup pattern as beArea, over the AcRace table.
    ''' </summary>
    Private Sub beRace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beRace.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcRace" _
        , "Record for Race" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beRace.Text = area
        End If

        beRace.SelectionStart = beRace.Text.Length

        beRace.Focus()
    End Sub

    ''' <summary>
    ''' Same lookup pattern, over AcOccupation.
    ''' </summary>
    Private Sub beOccupation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beOccupation.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcOccupation" _
        , "Record for Occupation" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beOccupation.Text = area
        End If

        beOccupation.SelectionStart = beOccupation.Text.Length

        beOccupation.Focus()
    End Sub

    ''' <summary>
    ''' Same lookup pattern, over AcIncome.
    ''' </summary>
    Private Sub beIncome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beIncome.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcIncome" _
        , "Record for Income Type" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beIncome.Text = area
        End If

        beIncome.SelectionStart = beIncome.Text.Length

        beIncome.Focus()
    End Sub

    ''' <summary>
    ''' Same lookup pattern, over AcCardGroup; the value picked replaces the default group set for
    ''' new cards.
    ''' </summary>
    Private Sub beGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beGroup.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcCardGroup" _
        , "Record for Card Group" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beGroup.Text = area
        End If

        beGroup.SelectionStart = beGroup.Text.Length

        beGroup.Focus()
    End Sub


    ''' <summary>
    ''' Same lookup pattern, but the sales person table lists Code and Name instead of Description.
    ''' </summary>
    Private Sub beSalesPerson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beSalesPerson.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Name from AcSm" _
        , "Record for Sales Person" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beSalesPerson.Text = area
        End If

        beSalesPerson.SelectionStart = beSalesPerson.Text.Length

        beSalesPerson.Focus()
    End Sub

    ''' <summary>
    ''' Same lookup pattern, over AcInterest.
    ''' </summary>
    Private Sub beInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beInterest.Click
        Dim area As String = ""

        area = frmLookup.ExecLookup _
        ("select Code,Description from AcInterest" _
        , "Record for Interest" _
        , "Code", area, "200,  300", "")

        If area <> "" Then
            beInterest.Text = area
        End If

        beInterest.SelectionStart = beInterest.Text.Length

        beInterest.Focus()
    End Sub

    ''' <summary>
    ''' Handled is set before any test, so every typed character is swallowed and the field changes
    ''' only through its lookup.
    ''' </summary>
    Private Sub beRace_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beRace.KeyPress

        e.Handled = True

        ' The [A-z] pattern spans the character codes from A to z, so it also takes in the
        ' characters between Z and a, such as the underscore.
        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same handling as beRace: all typed characters are swallowed, and letters are also replaced
    ''' by a backspace character.
    ''' </summary>
    Private Sub beArea_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beArea.KeyPress

        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Same handling as beRace, keeping the card group editable only through its lookup.
    ''' </summary>
    Private Sub beGroup_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beGroup.KeyPress

        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Same handling as beRace, for the income code.
    ''' </summary>
    Private Sub beIncome_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beIncome.KeyPress

        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Same handling as beRace, for the interest code.
    ''' </summary>
    Private Sub beInterest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beInterest.KeyPress


        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Same handling as beRace, for the occupation code.
    ''' </summary>
    Private Sub beOccupation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beOccupation.KeyPress

        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Same handling as beRace, for the sales person code.
    ''' </summary>
    Private Sub beSalesPerson_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles beSalesPerson.KeyPress

        e.Handled = True

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.Handled = True
        End If

        If CType(e.KeyChar, String) Like "[A-z]" Then
            e.KeyChar = Chr(Keys.Back)
            e.Handled = True
        End If

        If IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If


    End Sub

    Private Sub cbStkPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cbStkPrice.KeyPress
        ' Typing into the price combo is suppressed, so a price is chosen only from its list.
        e.Handled = True
    End Sub
#End Region

    Private Sub btnSmartCardReader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmartCardReader.Click

        ' Reading is handed to SmartCardReaderManager with this form, which gets the card details.
        SmartCardReaderManager.Instance.CardFileReadSmartCardDetails(Me)

    End Sub


    Private Sub txtCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCode.KeyPress
        ' A key is blocked only when it is in ListCharNotAllowed and is neither a letter, a digit
        ' nor a control key such as Backspace.
        If Char.IsLetterOrDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or Not ListCharNotAllowed.Contains(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub txtCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCode.Leave
        Dim row As DataRow = CType(Me.BSAcCard.Current, DataRowView).Row

        ' A row still Detached is one added through AddNew and not yet committed, so the duplicate
        ' check runs only for new cards.
        If row.RowState = DataRowState.Detached Then
            If stIsCodeExist("AcCard", "Code", txtCode.Text) Then
                ' A code already in AcCard is cleared and focus returns to the field, so a new
                ' card cannot keep an existing code.
                txtCode.Text = ""
                txtCode.Focus()
            End If
        End If

    End Sub

    Private Sub txtMemberno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMemberno.KeyPress
        ' Same key filter as txtCode.
        If Char.IsLetterOrDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or Not ListCharNotAllowed.Contains(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub


    Private Sub txtMemberno_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMemberno.Leave
        ' The member number goes through stQuotedStr before being put into the SQL text.
        Dim strSql As String = "Select * from AcCard Where MemberNo=" & stQuotedStr(txtMemberno.Text) & ""
        Dim row As DataRow = CType(Me.BSAcCard.Current, DataRowView).Row
        Dim dt As DataTable = ExecuteSQLCommand(strSql)
        ' The duplicate check applies only to a non-empty number found in AcCard while the current
        ' row is still new; for an existing card the number is left as typed.
        If dt.Rows.Count > 0 And txtMemberno.Text <> "" Then
            If row.RowState = DataRowState.Detached Then
                If stIsCodeExist("AcCard", "MemberNo", txtMemberno.Text) Then
                    txtMemberno.Text = ""
                    txtMemberno.Focus()
                End If
            End If
        End If
    End Sub

#Region "Button Handler"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form is disposed directly rather than closed.
        MyBase.Dispose()
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ' The caption "Card File" is passed to the on-screen keyboard.
        ShowKeyboard("Card File", False)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' AddNew comes first so that Current is the new row when onNewEdit writes defaults into
        ' it.
        Me.BSAcCard.AddNew()
        ' Enabling txtCode before onNewEdit is what makes it apply the new-card defaults.
        txtCode.Enabled = True
        Call onNewEdit()
        chkActive.Checked = True

        ' The view is switched to its first page so that the code field can be focused.
        xtcView.SelectedTabPageIndex = 0
        txtCode.Focus()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    End Sub

#End Region

End Class
