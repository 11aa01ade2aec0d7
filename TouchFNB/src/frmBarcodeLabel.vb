' Collects optional from–to ranges for stock code, barcode, brand, group, category, colour and
' size, plus a copy count, then runs a stored procedure and passes its rows, together with the
' company profile, to a label report that is previewed, designed or printed. Each range has a
' start and an end button edit. Typing in a start field copies the text into its end field.
' Leaving a field checks its code for an exact match in the matching table, and with no match it
' opens a prefix lookup, which the field's button also opens. Before a report is built, any empty
' end field is filled from its start, so a single start value becomes a one-code range. The two
' private strings are scratch space that every lookup handler writes just before use.
Imports System.Data.SqlClient

Public Class frmBarcodeLabel
    ''' <summary>
    ''' Lookup query built by the most recent ButtonClick handler; every handler assigns it before
    ''' calling the lookup, so no value carries over between calls.
    ''' </summary>
    Private sSQL As String
    ''' <summary>
    ''' Text placed in the lookup's search box; a lone % typed in a field becomes an empty search
    ''' here, while the query still carries the wildcard.
    ''' </summary>
    Private sSearchText As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Mono's BindingSource drops a DataMember that the form's own DataSet only holds once its
        ' initialisation ends, so the binding is named again here.
        bsSearchItem.DataMember = dtSearchItem.TableName

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Private Sub frmBarcodeLabel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the shared report-type value to CASHSALES as the form loads; the value is held
        ' outside this form.
        sReportType = "CASHSALES"
    End Sub

    ''' <summary>
    ''' Gives the top panel the main-panel colour and the left, right and Panel2 panels the first
    ''' panel type. Called from the constructor only when the system theme is not Default, after
    ''' InitializeComponent has created the panels.
    ''' </summary>
    Public Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelRight.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelLeft.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub

    ''' <summary>
    ''' F8 also reaches this handler through the form's KeyDown; mode 0 shows the rendered report in
    ''' the viewer.
    ''' </summary>
    Private Sub btnPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPreview.Click
        GenReport("", 0)
    End Sub

    ''' <summary>
    ''' F6 also reaches this handler; mode 2 sends the rendered report to the printer.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        GenReport("", 2)
    End Sub

    ''' <summary>
    ''' Opening the designer needs the access right checked by CheckUserAccess with code 10259;
    ''' without it nothing happens. F7 routes here too, so the keyboard path has the same check even
    ''' while the design button is hidden.
    ''' </summary>
    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        If CheckUserAccess("10259") = False Then
            Exit Sub
        Else
            GenReport("", 1)
        End If
    End Sub


    ''' <summary>
    ''' For each of the seven ranges, a filled start with an empty end copies the start into the
    ''' end, so a start of A100 gives the procedure A100 to A100. An empty start with a filled end
    ''' is left as it is, and two empty fields both stay empty.
    ''' </summary>
    Private Sub ValidateFilterData()
        If btnStaStockID.Text <> "" And btnEndStockID.Text = "" Then
            btnEndStockID.Text = btnStaStockID.Text
        End If

        If btnStaBarcode.Text <> "" And btnEndBarcode.Text = "" Then
            btnEndBarcode.Text = btnStaBarcode.Text
        End If

        If btnStaBrand.Text <> "" And btnEndBrand.Text = "" Then
            btnEndBrand.Text = btnStaBrand.Text
        End If

        If btnStaGroup.Text <> "" And btnEndGroup.Text = "" Then
            btnEndGroup.Text = btnStaGroup.Text
        End If

        If btnStaCategory.Text <> "" And btnEndCategory.Text = "" Then
            btnEndCategory.Text = btnStaCategory.Text
        End If

        If btnStaColour.Text <> "" And btnEndColour.Text = "" Then
            btnEndColour.Text = btnStaColour.Text
        End If

        If btnStaSize.Text <> "" And btnEndSize.Text = "" Then
            btnEndSize.Text = btnStaSize.Text
        End If

    End Sub

    ''' <summary>
    ''' Builds and runs the label report. PrintType 0 previews, 1 opens the designer and 2 prints,
    ''' and the callers on this form pass only those three values. Any exception, such as a copy
    ''' count that is not a number or a missing report file, goes to CatchError, and the wait dialog
    ''' is then closed.
    ''' </summary>
    Private Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer)
        Try
            ' Must run before the SQL text is built so that empty end fields already hold their
            ' start values.
            ValidateFilterData()

            ' Clears data held in the report's dictionary store so tables from an earlier run are
            ' not mixed with the new ones.
            rptCashSales.Dictionary.DataStore.Clear()
            Dim ds As New DataSet
            Dim sReportSql As String
            Dim sActive As String

            ' A checked box passes Y as the active flag; an unchecked box passes the % wildcard
            ' instead.
            If chkStockActive.Checked = True Then
                sActive = "Y"
            Else
                sActive = "%"
            End If
            ' The procedure takes sixteen positional arguments: the seven start/end pairs in the
            ' order stock code, barcode, brand, group, category, colour and size, then the copy
            ' count as an unquoted integer, then the active flag. Any change to this order must
            ' match the procedure. CInt turns a copy count of 3 into a bare 3 and throws for text
            ' that is not a number.
            sReportSql = "exec pfRpPOSBarcodeLabel " & stQuotedStr(btnStaStockID.Text) & "," & _
            stQuotedStr(btnEndStockID.Text) & "," & _
            stQuotedStr(btnStaBarcode.Text) & "," & _
            stQuotedStr(btnEndBarcode.Text) & "," & _
            stQuotedStr(btnStaBrand.Text) & "," & _
            stQuotedStr(btnEndBrand.Text) & "," & _
            stQuotedStr(btnStaGroup.Text) & "," & _
            stQuotedStr(btnEndGroup.Text) & "," & _
            stQuotedStr(btnStaCategory.Text) & "," & _
            stQuotedStr(btnEndCategory.Text) & "," & _
            stQuotedStr(btnStaColour.Text) & "," & _
            stQuotedStr(btnEndColour.Text) & "," & _
            stQuotedStr(btnStaSize.Text) & "," & _
            stQuotedStr(btnEndSize.Text) & "," & CInt(txtNoOfCopies.Text).ToString & "," & stQuotedStr(sActive)

            ' The wait dialog opens before the queries and must close on every path; each case
            ' below and the Catch close it.
            ShowWaitDialog("Generating Report...Please Wait...", False, "")
            ' Each query uses its own adapter built from the login form's connection string; Fill
            ' opens and closes that connection itself.
            Dim sdap1 As New SqlClient.SqlDataAdapter(sReportSql, frmLogin.ConnectionString)

            ds.Clear()

            ' The procedure's rows go into a table named BarcodeLabel. RegData exposes the
            ' DataSet's tables by name, so this name and SysCompanyProfile must match the names
            ' used in the layout file.
            sdap1.Fill(ds, "BarcodeLabel")
            sdap1.Dispose()

            ' Reads only the first company-profile row, which gives the report one row of company
            ' details.
            Dim sdap2 As New SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
            sdap2.Fill(ds, "SysCompanyProfile")
            sdap2.Dispose()

            ' The layout is read from the Report folder under the startup path on every run.
            rptCashSales.Load(Application.StartupPath & "\Report\BarcodeLabel.mrt")
            rptCashSales.RegData(ds)
            ' Rendering happens before the mode is chosen, so preview, design and print all start
            ' from a rendered report.
            rptCashSales.Render(False)

            Select Case PrintType
                Case 0
                    ' Preview and design close the wait dialog first so it does not sit over the
                    ' viewer or designer window.
                    CloseWaitDialog(Me)
                    rptCashSales.Show()
                Case 1
                    CloseWaitDialog(Me)
                    rptCashSales.Design()
                Case 2
                    ' When printing, the wait dialog stays up until the print call returns.
                    rptCashSales.Print(False)
                    CloseWaitDialog(Me)
            End Select

            ' Reached only when no exception was raised; the adapters were already disposed after
            ' their fills.
            ds.Dispose()
        Catch ex As Exception
            ' 50051 is the error number passed to CatchError for this report, and the message text
            ' comes from the exception.
            CatchError(50051, "Error Generating Report", ex.Message)
            CloseWaitDialog(Me)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub


    Private Sub frmBarcodeLabel_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Starts entry at the first range field once the form is on screen.
        btnStaStockID.Focus()
    End Sub


    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ' Opens the on-screen keyboard under this form's title; Ctrl+B reaches it as well.
        ShowKeyboard("Barcode Label", False)
    End Sub

    ''' <summary>
    ''' Form-level shortcuts are Ctrl+B for the keyboard, Esc to close, F6 to print, F7 to design,
    ''' F8 to preview and Shift+V to show the design button. The modifier tests use equality, so
    ''' Ctrl+Shift+B and Ctrl+Shift+V do nothing.
    ''' </summary>
    Private Sub frmReprintReceipt_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Escape
                btnClose_Click(sender, e)
            Case Keys.F7
                btnDesign_Click(sender, e)
            Case Keys.F8
                btnPreview_Click(sender, e)
            Case Keys.F6
                btnPrint_Click(sender, e)
            Case Keys.V 'shortcut key to show design button
                ' Only reveals the button; F7 already opens the designer without it, and both
                ' paths go through the access check.
                If Control.ModifierKeys = Keys.Shift Then
                    btnDesign.Visible = True
                End If
        End Select
    End Sub

#Region "Barcode Quantity"
    ''' <summary>
    ''' A count below 2 stops here, so the minus button never takes the count under 1: 5 becomes 4,
    ''' and 1 stays 1.
    ''' </summary>
    Private Sub btnMinus_Click(sender As Object, e As EventArgs) Handles btnMinus.Click
        If CInt(txtNoOfCopies.Text) < 2 Then Exit Sub

        txtNoOfCopies.Text = (CInt(txtNoOfCopies.Text) - 1).ToString
    End Sub

    Private Sub btnPlus_Click(sender As Object, e As EventArgs) Handles btnPlus.Click
        ' The count stops at 9999999: 9999998 becomes 9999999, and further presses change nothing.
        If CInt(txtNoOfCopies.Text) >= 9999999 Then Exit Sub

        txtNoOfCopies.Text = (CInt(txtNoOfCopies.Text) + 1).ToString
    End Sub

    Private Sub txtNoOfCopies_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNoOfCopies.KeyPress
        ' Blocks every key that is neither a digit nor a control character such as Backspace, so
        ' typed input stays numeric.
        If (Not Char.IsDigit(e.KeyChar)) And (Not Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtNoOfCopies_Leave(sender As Object, e As EventArgs) Handles txtNoOfCopies.Leave
        ' A box left empty falls back to 1 when focus leaves it, so the plus, minus and report
        ' code read a number rather than an empty string.
        If txtNoOfCopies.Text = "" Then txtNoOfCopies.Text = "1"
    End Sub
#End Region

#Region "StockItem"

    ''' <summary>
    ''' Opens a lookup over stock codes. Empty text lists every code, and other text filters with a
    ''' prefix LIKE: AB finds codes that start with AB, while % matches all codes and opens with an
    ''' empty search box. A chosen code is written to both the start and end fields, and an empty
    ''' return leaves both unchanged. The caret then moves to the end of the text and focus returns
    ''' to the field.
    ''' </summary>
    Private Sub btnStaStockID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaStockID.ButtonClick
        If btnStaStockID.Text = "" Then
            sSQL = "select Code,Uom,Description from AcStkAll"
        Else
            sSQL = "select Code,Uom,Description from AcStkAll where Code like " & stQuotedStr(btnStaStockID.Text & "%")
        End If

        If btnStaStockID.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaStockID.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Stock Item", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaStockID.Text = sRet
            btnEndStockID.Text = sRet
        End If
        btnStaStockID.SelectionStart = btnStaStockID.Text.Length
        btnStaStockID.Focus()
    End Sub

    ''' <summary>
    ''' Shared by all fourteen range fields. Enter is turned into Tab, which moves to the next
    ''' control and so runs the field's Leave check.
    ''' </summary>
    Private Sub btnStaStockID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles btnStaStockID.KeyPress, btnEndStockID.KeyPress, btnStaBarcode.KeyPress, btnEndBarcode.KeyPress, btnStaBrand.KeyPress, btnEndBrand.KeyPress, btnStaGroup.KeyPress, btnEndGroup.KeyPress, btnStaCategory.KeyPress, btnEndCategory.KeyPress, btnStaColour.KeyPress, btnEndColour.KeyPress, btnStaSize.KeyPress, btnEndSize.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Runs an exact-code check when a non-empty start field loses focus. With no matching row,
    ''' focus is pulled back and the lookup opens with the typed text as its prefix. With a match,
    ''' the start overwrites the end field, so a different end must be entered after the start.
    ''' </summary>
    Private Sub btnStaStockID_Leave(sender As Object, e As EventArgs) Handles btnStaStockID.Leave
        If btnStaStockID.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcStkAll where Code=" & stQuotedStr(btnStaStockID.Text))

            If DTable.Rows.Count = 0 Then
                btnStaStockID.Focus()
                ' ButtonClick needs event args, so they are built from the editor's first button;
                ' the handler does not read them.
                btnStaStockID_ButtonClick(btnStaStockID, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaStockID.Properties.Buttons(0)))
            Else
                btnEndStockID.Text = btnStaStockID.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every change to the start, whether typed or chosen, is copied into the end field and
    ''' replaces whatever the end held.
    ''' </summary>
    Private Sub btnStaStockID_TextChanged(sender As Object, e As EventArgs) Handles btnStaStockID.TextChanged
        btnEndStockID.Text = btnStaStockID.Text
    End Sub


    ''' <summary>
    ''' Same lookup as the start field, but it writes only the end field and leaves the start as it
    ''' is.
    ''' </summary>
    Private Sub btnEndStockID_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndStockID.ButtonClick
        If btnEndStockID.Text = "" Then
            sSQL = "select Code,Uom,Description from AcStkAll"
        Else
            sSQL = "select Code,Uom,Description from AcStkAll where Code like " & stQuotedStr(btnEndStockID.Text & "%")
        End If

        If btnEndStockID.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndStockID.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Stock Item", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndStockID.Text = sRet
        End If
        btnEndStockID.SelectionStart = btnEndStockID.Text.Length
        btnEndStockID.Focus()
    End Sub

    ''' <summary>
    ''' An unknown end code reopens the lookup; a known one is kept, and nothing is copied back to
    ''' the start.
    ''' </summary>
    Private Sub btnEndStockID_Leave(sender As Object, e As EventArgs) Handles btnEndStockID.Leave
        If btnEndStockID.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcStkAll where Code=" & stQuotedStr(btnEndStockID.Text))

            If DTable.Rows.Count = 0 Then
                btnEndStockID.Focus()
                btnEndStockID_ButtonClick(btnEndStockID, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndStockID.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Barcode"
    ''' <summary>
    ''' Barcode lookup reads the multi-barcode view, sorts by barcode then code, and returns the
    ''' BarCode column; otherwise it follows the stock-code pattern, including the prefix match and
    ''' the % case.
    ''' </summary>
    Private Sub btnStaBarcode_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaBarcode.ButtonClick
        If btnStaBarcode.Text = "" Then
            sSQL = "select Barcode,Code,Uom,Description from vwAcStkAllMultiBarcode" & vbCrLf & "Order by Barcode,Code"
        Else
            sSQL = "select Barcode,Code,Uom,Description from vwAcStkAllMultiBarcode where BarCode like " & stQuotedStr(btnStaBarcode.Text & "%") & vbCrLf & "order by Barcode,Code"
        End If

        If btnStaBarcode.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaBarcode.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Stock Item - Barcode", "BarCode", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaBarcode.Text = sRet
            btnEndBarcode.Text = sRet
        End If
        btnStaBarcode.SelectionStart = btnStaBarcode.Text.Length
        btnStaBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Checks the typed barcode for an exact match in the view; several rows for the same barcode
    ''' still count as a match.
    ''' </summary>
    Private Sub btnStaBarcode_Leave(sender As Object, e As EventArgs) Handles btnStaBarcode.Leave
        If btnStaBarcode.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from vwAcStkAllMultiBarcode where BarCode=" & stQuotedStr(btnStaBarcode.Text))

            If DTable.Rows.Count = 0 Then
                btnStaBarcode.Focus()
                btnStaBarcode_ButtonClick(btnStaBarcode, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaBarcode.Properties.Buttons(0)))
            Else
                btnEndBarcode.Text = btnStaBarcode.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the end barcode equal to the start while the start is edited.
    ''' </summary>
    Private Sub btnStaBarcode_TextChanged(sender As Object, e As EventArgs) Handles btnStaBarcode.TextChanged
        btnEndBarcode.Text = btnStaBarcode.Text
    End Sub

    ''' <summary>
    ''' Writes only the end barcode; the ordering and search-text rules match the start lookup.
    ''' </summary>
    Private Sub btnEndBarcode_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndBarcode.ButtonClick
        If btnEndBarcode.Text = "" Then
            sSQL = "select Barcode,Code,Uom,Description from vwAcStkAllMultiBarcode" & vbCrLf & "Order by Barcode,Code"
        Else
            sSQL = "select Barcode,Code,Uom,Description from vwAcStkAllMultiBarcode where BarCode like " & stQuotedStr(btnEndBarcode.Text & "%") & vbCrLf & "Order by Barcode,Code"
        End If

        If btnEndBarcode.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndBarcode.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Stock Item - Barcode", "BarCode", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndBarcode.Text = sRet
        End If
        btnEndBarcode.SelectionStart = btnEndBarcode.Text.Length
        btnEndBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Checks the end barcode against the view without touching the start.
    ''' </summary>
    Private Sub btnEndBarcode_Leave(sender As Object, e As EventArgs) Handles btnEndBarcode.Leave
        If btnEndBarcode.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from vwAcStkAllMultiBarcode where BarCode=" & stQuotedStr(btnEndBarcode.Text))

            If DTable.Rows.Count = 0 Then
                btnEndBarcode.Focus()
                btnEndBarcode_ButtonClick(btnEndBarcode, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndBarcode.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Brand"

    ''' <summary>
    ''' Brand lookup over AcBrand codes and descriptions, with the same prefix and % rules; a choice
    ''' fills both brand fields.
    ''' </summary>
    Private Sub btnStaBrand_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaBrand.ButtonClick
        If btnStaBrand.Text = "" Then
            sSQL = "select Code,Description from AcBrand"
        Else
            sSQL = "select Code,Description from AcBrand where Code like " & stQuotedStr(btnStaBrand.Text & "%")
        End If

        If btnStaBrand.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaBrand.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Brand", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaBrand.Text = sRet
            btnEndBrand.Text = sRet
        End If
        btnStaBrand.SelectionStart = btnStaBrand.Text.Length
        btnStaBrand.Focus()
    End Sub

    ''' <summary>
    ''' Exact-code check against AcBrand: a miss reopens the lookup, and a match copies the code to
    ''' the end brand.
    ''' </summary>
    Private Sub btnStaBrand_Leave(sender As Object, e As EventArgs) Handles btnStaBrand.Leave
        If btnStaBrand.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcBrand where Code=" & stQuotedStr(btnStaBrand.Text))

            If DTable.Rows.Count = 0 Then
                btnStaBrand.Focus()
                btnStaBrand_ButtonClick(btnStaBrand, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaBrand.Properties.Buttons(0)))
            Else
                btnEndBrand.Text = btnStaBrand.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the start brand replaces the end brand.
    ''' </summary>
    Private Sub btnStaBrand_TextChanged(sender As Object, e As EventArgs) Handles btnStaBrand.TextChanged
        btnEndBrand.Text = btnStaBrand.Text
    End Sub

    ''' <summary>
    ''' Same brand lookup, but it fills only the end brand.
    ''' </summary>
    Private Sub btnEndBrand_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndBrand.ButtonClick
        If btnEndBrand.Text = "" Then
            sSQL = "select Code,Description from AcBrand"
        Else
            sSQL = "select Code,Description from AcBrand where Code like " & stQuotedStr(btnEndBrand.Text & "%")
        End If

        If btnEndBrand.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndBrand.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Brand", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndBrand.Text = sRet
        End If
        btnEndBrand.SelectionStart = btnEndBrand.Text.Length
        btnEndBrand.Focus()
    End Sub

    ''' <summary>
    ''' An unknown end brand reopens the lookup; a known one is kept as entered.
    ''' </summary>
    Private Sub btnEndBrand_Leave(sender As Object, e As EventArgs) Handles btnEndBrand.Leave
        If btnEndBrand.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcBrand where Code=" & stQuotedStr(btnEndBrand.Text))

            If DTable.Rows.Count = 0 Then
                btnEndBrand.Focus()
                btnEndBrand_ButtonClick(btnEndBrand, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndBrand.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Group"

    ''' <summary>
    ''' Group lookup over AcGroup with the same prefix and % rules; a choice sets both group fields.
    ''' </summary>
    Private Sub btnStaGroup_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaGroup.ButtonClick
        If btnStaGroup.Text = "" Then
            sSQL = "select Code,Description from AcGroup"
        Else
            sSQL = "select Code,Description from AcGroup where Code like " & stQuotedStr(btnStaGroup.Text & "%")
        End If

        If btnStaGroup.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaGroup.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Group", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaGroup.Text = sRet
            btnEndGroup.Text = sRet
        End If
        btnStaGroup.SelectionStart = btnStaGroup.Text.Length
        btnStaGroup.Focus()
    End Sub

    ''' <summary>
    ''' Exact-code check against AcGroup: a miss reopens the lookup, and a match copies the code to
    ''' the end group.
    ''' </summary>
    Private Sub btnStaGroup_Leave(sender As Object, e As EventArgs) Handles btnStaGroup.Leave
        If btnStaGroup.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcGroup where Code=" & stQuotedStr(btnStaGroup.Text))

            If DTable.Rows.Count = 0 Then
                btnStaGroup.Focus()
                btnStaGroup_ButtonClick(btnStaGroup, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaGroup.Properties.Buttons(0)))
            Else
                btnEndGroup.Text = btnStaGroup.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the start group replaces the end group.
    ''' </summary>
    Private Sub btnStaGroup_TextChanged(sender As Object, e As EventArgs) Handles btnStaGroup.TextChanged
        btnEndGroup.Text = btnStaGroup.Text
    End Sub

    ''' <summary>
    ''' Fills only the end group from the AcGroup lookup.
    ''' </summary>
    Private Sub btnEndGroup_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndGroup.ButtonClick
        If btnEndGroup.Text = "" Then
            sSQL = "select Code,Description from AcGroup"
        Else
            sSQL = "select Code,Description from AcGroup where Code like " & stQuotedStr(btnEndGroup.Text & "%")
        End If

        If btnEndGroup.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndGroup.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Group", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndGroup.Text = sRet
        End If
        btnEndGroup.SelectionStart = btnEndGroup.Text.Length
        btnEndGroup.Focus()
    End Sub

    ''' <summary>
    ''' An unknown end group reopens the lookup; a known one stays.
    ''' </summary>
    Private Sub btnEndGroup_Leave(sender As Object, e As EventArgs) Handles btnEndGroup.Leave
        If btnEndGroup.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcGroup where Code=" & stQuotedStr(btnEndGroup.Text))

            If DTable.Rows.Count = 0 Then
                btnEndGroup.Focus()
                btnEndGroup_ButtonClick(btnEndGroup, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndGroup.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Category"

    ''' <summary>
    ''' Category lookup over AcCat with the same prefix and % rules; a choice sets both category
    ''' fields.
    ''' </summary>
    Private Sub btnStaCategory_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaCategory.ButtonClick
        If btnStaCategory.Text = "" Then
            sSQL = "select Code,Description from AcCat"
        Else
            sSQL = "select Code,Description from AcCat where Code like " & stQuotedStr(btnStaCategory.Text & "%")
        End If

        If btnStaCategory.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaCategory.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Category", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaCategory.Text = sRet
            btnEndCategory.Text = sRet
        End If
        btnStaCategory.SelectionStart = btnStaCategory.Text.Length
        btnStaCategory.Focus()
    End Sub

    ''' <summary>
    ''' Exact-code check against AcCat: a miss reopens the lookup, and a match copies the code to
    ''' the end category.
    ''' </summary>
    Private Sub btnStaCategory_Leave(sender As Object, e As EventArgs) Handles btnStaCategory.Leave
        If btnStaCategory.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcCat where Code=" & stQuotedStr(btnStaCategory.Text))

            If DTable.Rows.Count = 0 Then
                btnStaCategory.Focus()
                btnStaCategory_ButtonClick(btnStaCategory, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaCategory.Properties.Buttons(0)))
            Else
                btnEndCategory.Text = btnStaCategory.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the start category replaces the end category.
    ''' </summary>
    Private Sub btnStaCategory_TextChanged(sender As Object, e As EventArgs) Handles btnStaCategory.TextChanged
        btnEndCategory.Text = btnStaCategory.Text
    End Sub

    ''' <summary>
    ''' Fills only the end category from the AcCat lookup.
    ''' </summary>
    Private Sub btnEndCategory_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndCategory.ButtonClick
        If btnEndCategory.Text = "" Then
            sSQL = "select Code,Description from AcCat"
        Else
            sSQL = "select Code,Description from AcCat where Code like " & stQuotedStr(btnEndCategory.Text & "%")
        End If

        If btnEndCategory.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndCategory.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Category", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndCategory.Text = sRet
        End If
        btnEndCategory.SelectionStart = btnEndCategory.Text.Length
        btnEndCategory.Focus()
    End Sub

    ''' <summary>
    ''' An unknown end category reopens the lookup; a known one stays.
    ''' </summary>
    Private Sub btnEndCategory_Leave(sender As Object, e As EventArgs) Handles btnEndCategory.Leave
        If btnEndCategory.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcCat where Code=" & stQuotedStr(btnEndCategory.Text))

            If DTable.Rows.Count = 0 Then
                btnEndCategory.Focus()
                btnEndCategory_ButtonClick(btnEndCategory, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndCategory.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Colour"

    ''' <summary>
    ''' Colour lookup over AcColour with the same prefix and % rules; a choice sets both colour
    ''' fields.
    ''' </summary>
    Private Sub btnStaColour_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaColour.ButtonClick
        If btnStaColour.Text = "" Then
            sSQL = "select Code,Description from AcColour"
        Else
            sSQL = "select Code,Description from AcColour where Code like " & stQuotedStr(btnStaColour.Text & "%")
        End If

        If btnStaColour.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaColour.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Colour", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaColour.Text = sRet
            btnEndColour.Text = sRet
        End If
        btnStaColour.SelectionStart = btnStaColour.Text.Length
        btnStaColour.Focus()
    End Sub

    ''' <summary>
    ''' Exact-code check against AcColour: a miss reopens the lookup, and a match copies the code to
    ''' the end colour.
    ''' </summary>
    Private Sub btnStaColour_Leave(sender As Object, e As EventArgs) Handles btnStaColour.Leave
        If btnStaColour.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcColour where Code=" & stQuotedStr(btnStaColour.Text))

            If DTable.Rows.Count = 0 Then
                btnStaColour.Focus()
                btnStaColour_ButtonClick(btnStaColour, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaColour.Properties.Buttons(0)))
            Else
                btnEndColour.Text = btnStaColour.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the start colour replaces the end colour.
    ''' </summary>
    Private Sub btnStaColour_TextChanged(sender As Object, e As EventArgs) Handles btnStaColour.TextChanged
        btnEndColour.Text = btnStaColour.Text
    End Sub

    ''' <summary>
    ''' Fills only the end colour from the AcColour lookup.
    ''' </summary>
    Private Sub btnEndColour_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndColour.ButtonClick
        If btnEndColour.Text = "" Then
            sSQL = "select Code,Description from AcColour"
        Else
            sSQL = "select Code,Description from AcColour where Code like " & stQuotedStr(btnEndColour.Text & "%")
        End If

        If btnEndColour.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndColour.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Colour", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndColour.Text = sRet
        End If
        btnEndColour.SelectionStart = btnEndColour.Text.Length
        btnEndColour.Focus()
    End Sub

    ''' <summary>
    ''' An unknown end colour reopens the lookup; a known one stays.
    ''' </summary>
    Private Sub btnEndColour_Leave(sender As Object, e As EventArgs) Handles btnEndColour.Leave
        If btnEndColour.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcColour where Code=" & stQuotedStr(btnEndColour.Text))

            If DTable.Rows.Count = 0 Then
                btnEndColour.Focus()
                btnEndColour_ButtonClick(btnEndColour, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndColour.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region

#Region "Size"

    ''' <summary>
    ''' Size lookup over AcSize with the same prefix and % rules; a choice sets both size fields.
    ''' </summary>
    Private Sub btnStaSize_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnStaSize.ButtonClick
        If btnStaSize.Text = "" Then
            sSQL = "select Code,Description from AcSize"
        Else
            sSQL = "select Code,Description from AcSize where Code like " & stQuotedStr(btnStaSize.Text & "%")
        End If

        If btnStaSize.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnStaSize.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Size", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnStaSize.Text = sRet
            btnEndSize.Text = sRet
        End If
        btnStaSize.SelectionStart = btnStaSize.Text.Length
        btnStaSize.Focus()
    End Sub

    ''' <summary>
    ''' Exact-code check against AcSize: a miss reopens the lookup, and a match copies the code to
    ''' the end size.
    ''' </summary>
    Private Sub btnStaSize_Leave(sender As Object, e As EventArgs) Handles btnStaSize.Leave
        If btnStaSize.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcSize where Code=" & stQuotedStr(btnStaSize.Text))

            If DTable.Rows.Count = 0 Then
                btnStaSize.Focus()
                btnStaSize_ButtonClick(btnStaSize, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnStaSize.Properties.Buttons(0)))
            Else
                btnEndSize.Text = btnStaSize.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any edit to the start size replaces the end size.
    ''' </summary>
    Private Sub btnStaSize_TextChanged(sender As Object, e As EventArgs) Handles btnStaSize.TextChanged
        btnEndSize.Text = btnStaSize.Text
    End Sub

    ''' <summary>
    ''' Fills only the end size from the AcSize lookup.
    ''' </summary>
    Private Sub btnEndSize_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles btnEndSize.ButtonClick
        If btnEndSize.Text = "" Then
            sSQL = "select Code,Description from AcSize"
        Else
            sSQL = "select Code,Description from AcSize where Code like " & stQuotedStr(btnEndSize.Text & "%")
        End If

        If btnEndSize.Text = "%" Then
            sSearchText = ""
        Else
            sSearchText = btnEndSize.Text
        End If

        Dim sRet As String = ""
        sRet = frmLookup.ExecLookup(sSQL, "Record for Size", "Code", sRet, "200,  300", sSearchText)
        If sRet <> "" Then
            btnEndSize.Text = sRet
        End If
        btnEndSize.SelectionStart = btnEndSize.Text.Length
        btnEndSize.Focus()
    End Sub

    ''' <summary>
    ''' Last range check: an unknown end size reopens the size lookup, and a known one is kept as
    ''' entered.
    ''' </summary>
    Private Sub btnEndSize_Leave(sender As Object, e As EventArgs) Handles btnEndSize.Leave
        If btnEndSize.Text <> "" Then
            Dim DTable As DataTable = OpenSql("select * from AcSize where Code=" & stQuotedStr(btnEndSize.Text))

            If DTable.Rows.Count = 0 Then
                btnEndSize.Focus()
                btnEndSize_ButtonClick(btnEndSize, New DevExpress.XtraEditors.Controls.ButtonPressedEventArgs(btnEndSize.Properties.Buttons(0)))
            End If

        End If
    End Sub

#End Region
End Class
