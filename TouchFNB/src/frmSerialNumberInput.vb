' Lets the user build and edit the list of serial numbers for one document line, with each serial
' stored as a row in the table behind a DataView shared with the caller. The constructor keeps a
' copy of the rows visible at start. Add, range and selection paths all validate a serial and then
' write the row through DoAddRecord. Delete and clear go through the bsSerial binding source. If
' the form closes with Cancel after changes, the list is rebuilt from that copy. Availability is
' checked against MyRefundTable for refunds, and otherwise against stock balances queried from the
' database.
Imports DevExpress.XtraEditors.Controls

Public Class frmSerialNumberInput

#Region "Private Members"

    Private DocumentNo As String
    Private ItemNo As Integer
    Private StockID As String
    Private UOMID As String
    Private StockDescription As String
    Private MyDataView As DataView
    Private MyDataTable As DataTable
    ''' <summary>
    ''' Snapshot of the rows visible through the view when the form opened, taken before the view is
    ''' sorted; FormClosing restores the list from it on cancel.
    ''' </summary>
    Private MyDataViewClone As DataTable

#End Region

#Region "Field Declaration"

    ''' <summary>
    ''' Set by every add, delete and clear path, even one that changes nothing; it drives the cancel
    ''' confirmation and the restore on close.
    ''' </summary>
    Private bHadChanges As Boolean = False
    Private bIsReadOnly As Boolean = False
    ''' <summary>
    ''' Set by the caller before the form is used; it flips added rows to quantity -1 and switches
    ''' availability checks to MyRefundTable.
    ''' </summary>
    Public bIsRefund As Boolean = False
    Public MyRefundTable As DataTable

#End Region

#Region "Properties"

    ''' <summary>
    ''' Sums ItemQuantity over every row of the underlying table for this ItemNo, not only the rows
    ''' the view shows; refund rows count -1 each, so three refund serials give -3, and no matching
    ''' rows gives 0.
    ''' </summary>
    Public ReadOnly Property ItemQuantity() As Integer
        Get
            Dim tmpItemQuantity As Integer = 0
            Dim oValue As Object = MyDataView.Table.Compute("Sum(ItemQuantity)", String.Format("ItemNo = '{0}'", ItemNo.ToString))
            If Not IsDBNull(oValue) Then tmpItemQuantity = CInt(oValue)
            Return tmpItemQuantity
        End Get
    End Property

    ''' <summary>
    ''' Prefix, then the From number left-padded with zeros to the digit count, then the suffix:
    ''' prefix "SN", From 7, digits 4, suffix "X" gives "SN0007X". PadLeft never truncates, so 12345
    ''' with 3 digits stays "12345".
    ''' </summary>
    Public ReadOnly Property SampleOutputSerialNumberFrom() As String
        Get
            Return String.Format("{0}{1}{2}", txtSerialPrefix.Text, txtSerialFrom.EditValue.ToString.PadLeft(CInt(txtSerialDigit.EditValue), "0"c), txtSerialSuffix.Text)
        End Get
    End Property

    Public ReadOnly Property SampleOutputSerialNumberTo() As String
        Get
            Return String.Format("{0}{1}{2}", txtSerialPrefix.Text, txtSerialTo.EditValue.ToString.PadLeft(CInt(txtSerialDigit.EditValue), "0"c), txtSerialSuffix.Text)
        End Get
    End Property

#End Region

#Region "Form Events"

    Private Sub frmSerialNumberInput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A cancel only restores when something changed; the list is emptied and each snapshot row
        ' is re-added with its original CreateDate, but it gets a new SerialID and the form's
        ' current stock, UOM and cashier values.
        If bHadChanges = True And Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
            DoClearList()
            For Each oRow As DataRow In MyDataViewClone.Rows
                DoAddRecord(oRow("StockSerialNumber").ToString, MyDataView.Table, CDate(oRow("CreateDate")))
            Next
        End If
    End Sub

    Private Sub frmSerialNumberInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Ctrl+B opens the keyboard for the focused editor and Ctrl+O accepts; Escape
                ' cancels directly, without the unsaved-changes prompt that btnCancel shows.
                If ModifierKeys = Keys.Control Then btnKeyboard_Click(sender, e)
            Case Keys.O
                If ModifierKeys = Keys.Control Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
            Case Keys.Escape
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
        End Select
    End Sub

    Private Sub btnKeyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeyboard.Click
        ' The name of the focused control's parent is compared with each editor's name, so a match
        ' happens when focus sits in a control hosted by that editor.
        Dim sControl As String = Me.ActiveControl.Parent.Name
        If sControl = txtSerialNumber.Name Then
            txtSerialNumber.Text = ShowKeyboardReturnValue("Serial Number", False, txtSerialNumber.Text)
        ElseIf sControl = txtSerialPrefix.Name Then
            txtSerialPrefix.Text = ShowKeyboardReturnValue("Serial Number Prefix", False, txtSerialPrefix.Text)
        ElseIf sControl = txtSerialSuffix.Name Then
            txtSerialSuffix.Text = ShowKeyboardReturnValue("Serial Number Suffix", False, txtSerialSuffix.Text)
        ElseIf sControl = txtSerialFrom.Name Then
            Dim sValue As String = ShowKeyboardReturnValue("Serial Number From", False, txtSerialFrom.Text)
            Dim dResult As Decimal
            ' The numeric editors only take keyboard input that parses as a decimal; anything else
            ' leaves the current value unchanged.
            Dim bResult As Boolean = Decimal.TryParse(sValue, dResult)
            If bResult = True Then
                txtSerialFrom.EditValue = CDec(sValue)
            End If
        ElseIf sControl = txtSerialTo.Name Then
            Dim sValue As String = ShowKeyboardReturnValue("Serial Number To", False, txtSerialTo.Text)
            Dim dResult As Decimal
            Dim bResult As Boolean = Decimal.TryParse(sValue, dResult)
            If bResult = True Then
                txtSerialTo.EditValue = CDec(sValue)
            End If
        ElseIf sControl = txtSerialDigit.Name Then
            Dim sValue As String = ShowKeyboardReturnValue("Serial Number Digit", False, txtSerialDigit.Text)
            Dim dResult As Decimal
            Dim bResult As Boolean = Decimal.TryParse(sValue, dResult)
            If bResult = True Then
                txtSerialDigit.EditValue = CDec(sValue)
            End If
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If bHadChanges = True Then
            If ShowConfirmDialog("Some changes have not been saved. Do you still want to cancel?") = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

#Region "Constructors"

    ''' <summary>
    ''' The view and table are kept by reference, so every row added or removed here changes the
    ''' caller's data directly, and the sort set below also stays on the caller's view.
    ''' </summary>
    Public Sub New(ByVal paramDocumentNo As String, ByVal paramItemNo As Integer, ByVal paramStockID As String, ByVal paramUOMID As String, ByVal paramStockDescription As String, ByVal paramMyDataView As DataView, ByVal paramMyDataTable As DataTable, ByVal paramIsReadOnly As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        DocumentNo = paramDocumentNo
        ItemNo = paramItemNo
        StockID = paramStockID
        UOMID = paramUOMID
        StockDescription = paramStockDescription
        MyDataView = paramMyDataView
        MyDataTable = paramMyDataTable
        Dim tmpDataTable As DataTable = paramMyDataView.ToTable
        MyDataViewClone = tmpDataTable.Copy
        MyDataView.Sort = "StockSerialNumber"
        bsSerial.DataSource = MyDataView
        bIsReadOnly = paramIsReadOnly

        ' 41 is the collapsed height that btnAdvance_Click toggles against; the group starts
        ' collapsed to match its "Advance" caption state.
        gcRange.Height = 41

    End Sub

#End Region

#Region "Button Events"

    Private Sub DoAddRecord(ByVal paramSerialNumber As String, ByVal paramDataTable As DataTable)
        Call DoAddRecord(paramSerialNumber, paramDataTable, Now)
    End Sub

    ''' <summary>
    ''' Errors are shown rather than thrown, so a failing row is skipped and callers such as the
    ''' range loop carry on with the next serial.
    ''' </summary>
    Private Sub DoAddRecord(ByVal paramSerialNumber As String, ByVal paramDataTable As DataTable, ByVal paramDate As Date)
        Try
            Dim oRow As DataRow = paramDataTable.NewRow
            oRow("SerialID") = System.Guid.NewGuid.ToString
            oRow("DocumentNo") = DocumentNo
            oRow("ItemNo") = ItemNo
            oRow("AcStockID") = StockID
            oRow("AcStockUOMID") = UOMID
            oRow("ItemDisplaySeq") = 0
            oRow("StockSerialNumber") = paramSerialNumber
            If bIsRefund = True Then
                oRow("ItemQuantity") = -1
            Else
                oRow("ItemQuantity") = 1
            End If
            oRow("CreateBy") = frmLogin.sCashier
            oRow("CreateDate") = paramDate
            oRow("EditBy") = frmLogin.sCashier
            oRow("EditDate") = paramDate
            oRow("Stamp") = 0
            paramDataTable.Rows.Add(oRow)
        Catch ex As Exception
            Call ShowWaitDialog(String.Format("Error on add serial number to list {0}.{1}{2}", paramSerialNumber, vbCrLf, ex.Message), True, "")
        End Try
    End Sub

    Private Sub DoClearList()
        bHadChanges = True
        ' Removes the current row of the binding source one at a time until it is empty, so only
        ' rows visible through the view are deleted.
        Do While bsSerial.Count > 0
            bsSerial.RemoveCurrent()
        Loop
    End Sub

    Private Sub DoDeleteRecord()
        bHadChanges = True
        If bsSerial.Count > 0 Then bsSerial.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Returns True when no row in MyDataTable has this stock, UOM and serial, that is, when the
    ''' serial is free to add; the parameters are substituted into a DataTable.Select filter by
    ''' GenerateScript.
    ''' </summary>
    Private Function DoCheckSerialDocumentExists(ByVal strSerialNumber As String) As Boolean
        Dim bReturnValue As Boolean = False
        Dim oSP As New SmartPOSCommand("AcStockID=@AcStockID#s And AcStockUOMID=@AcStockUOMID#s And StockSerialNumber=@StockSerialNumber#s")
        oSP.SetParameter("AcStockID", StockID, True)
        oSP.SetParameter("AcStockUOMID", UOMID, True)
        oSP.SetParameter("StockSerialNumber", strSerialNumber, True)
        Dim Rows() As DataRow = MyDataTable.Select(oSP.GenerateScript(oSP.SQL))
        If Rows.Length > 0 Then
            Return bReturnValue
        Else
            bReturnValue = True
            Return bReturnValue
        End If
    End Function

    ''' <summary>
    ''' Returns True when the serial can be used. For a refund, the serial must appear in
    ''' MyRefundTable. Otherwise, a stock balance row for this stock and UOM must have
    ''' BalanceQuantity above zero.
    ''' </summary>
    Private Function DoCheckSerialDatabaseExists(ByVal strSerialNumber As String) As Boolean
        Dim bReturnValue As Boolean = False
        If bIsRefund = True Then
            Dim oSP As New SmartPOSCommand("StockSerialNumber=@StockSerialNumber#s")
            oSP.SetParameter("StockSerialNumber", strSerialNumber, True)
            Dim Rows() As DataRow = MyRefundTable.Select(oSP.GenerateScript(oSP.SQL))
            If Rows.Length < 1 Then
                Return bReturnValue
            Else
                bReturnValue = True
            End If
        Else
            Dim oSP As New SmartPOSCommand("Select BalanceQuantity From AcStockSerialBalanceLocation (NOLOCK) Where AcStockID=@AcStockID#s And AcStockUOMID=@AcStockUOMID#s And StockSerialNumber=@StockSerialNumber#s And BalanceQuantity > 0")
            oSP.SetParameter("AcStockID", StockID, True)
            oSP.SetParameter("AcStockUOMID", UOMID, True)
            oSP.SetParameter("StockSerialNumber", strSerialNumber, True)
            Dim dt As DataTable = oSP.ExecuteDataTable
            If dt.Rows.Count < 1 Then
                Return bReturnValue
            Else
                bReturnValue = True
            End If
        End If
        Return bReturnValue
    End Function

    Private Sub DoAddToList()
        Dim strSerialNumber As String = txtSerialNumber.Text.Trim
        ' Checks run in this order: length limit, empty, duplicate in the document, then
        ' availability, and the first failure stops the add.
        If strSerialNumber.Length > 40 Then
            Call ShowWaitDialog("Serial number must not exceed 40 characters.", True, "")
            Exit Sub
        End If
        If strSerialNumber = String.Empty Then
            txtSerialNumber.Focus()
            Call ShowWaitDialog("Please specify a serial number.", True, "")
            Exit Sub
        End If
        If DoCheckSerialDocumentExists(strSerialNumber) = False Then
            Call ShowWaitDialog("The serial number already exists in the current document.", True, "")
            Exit Sub
        End If
        If DoCheckSerialDatabaseExists(strSerialNumber) = False Then
            If bIsRefund = False Then
                ' An unavailable serial can still be used on a sale after the user confirms and
                ' passes the access check; on a refund it is always rejected.
                If ShowConfirmDialog("The serial number is not available, do you still want to use it?") <> Windows.Forms.DialogResult.Yes Then Exit Sub
                If CheckUserAccess("10242") = False Then Exit Sub
            Else
                Call ShowWaitDialog("The serial number is not available.", True, "")
                Exit Sub
            End If
        End If
        bHadChanges = True
        DoAddRecord(strSerialNumber, MyDataView.Table)
        txtSerialNumber.Text = String.Empty
    End Sub

    Private Sub DoAddToListByRange()
        Try
            ' From must not exceed To; equal values add a single serial.
            If txtSerialFrom.Value > txtSerialTo.Value Then
                Call ShowWaitDialog("[Number From] cannot greater than [Number To].", True, "")
                Exit Sub
            End If
            ' Only both ends are checked for length; zero-padding gives every number the same
            ' minimum width, and To has at least as many digits as any number in between.
            If SampleOutputSerialNumberFrom.Length > 40 Or SampleOutputSerialNumberTo.Length > 40 Then
                Call ShowWaitDialog("Serial number must not exceed 40 characters.", True, "")
                Exit Sub
            End If
            pbarMaster.Position = 0
            ' Each serial is visited twice, once to validate and once to add, so a range of 5 to 9
            ' (five serials) gives a maximum of 10.
            pbarMaster.Properties.Maximum = CInt((txtSerialTo.Value - txtSerialFrom.Value + 1) * 2)
            Try
                gvSerial.BeginDataUpdate()
                ' Input is blocked while DoEvents runs, so clicks and keys cannot start a second run
                ' or close the form mid-loop.
                Me.Enabled = False
                Dim bCheckNumberOK As Boolean = True
                ' The first pass validates the whole range before anything is added, so a single
                ' duplicate or unavailable serial adds none of the range; here an unavailable
                ' serial is rejected outright, with no override as in single add.
                For iSerial As Integer = CInt(txtSerialFrom.EditValue) To CInt(txtSerialTo.EditValue)
                    pbarMaster.Position += 1
                    Application.DoEvents()
                    Dim strSerialNumber As String = String.Format("{0}{1}{2}", txtSerialPrefix.Text, iSerial.ToString.PadLeft(CInt(txtSerialDigit.Value), "0"c), txtSerialSuffix.Text)
                    If DoCheckSerialDocumentExists(strSerialNumber) = False Then
                        bCheckNumberOK = False
                        Call ShowWaitDialog("The serial number " & strSerialNumber & " already exists in the current document.", True, "")
                        Exit For
                    End If
                    If DoCheckSerialDatabaseExists(strSerialNumber) = False Then
                        bCheckNumberOK = False
                        Call ShowWaitDialog("The serial number " & strSerialNumber & " is not available.", True, "")
                        Exit For
                    End If
                Next
                If bCheckNumberOK = True Then
                    For iSerial As Integer = CInt(txtSerialFrom.EditValue) To CInt(txtSerialTo.EditValue)
                        pbarMaster.Position += 1
                        Application.DoEvents()
                        Dim strSerialNumber As String = String.Format("{0}{1}{2}", txtSerialPrefix.Text, iSerial.ToString.PadLeft(CInt(txtSerialDigit.Value), "0"c), txtSerialSuffix.Text)
                        bHadChanges = True
                        DoAddRecord(strSerialNumber, MyDataView.Table)
                    Next
                End If
                ' The bar is filled even when validation stopped early, so it always ends at the
                ' maximum.
                pbarMaster.Position = pbarMaster.Properties.Maximum
            Finally
                Me.Enabled = True
                gvSerial.EndDataUpdate()
            End Try
        Catch ex As Exception
            ' Conversion failures, such as a range end too large for Integer or an empty editor,
            ' end up here and add nothing.
            ShowWaitDialog("Invalid Serial Number pattern.", True, "")
        End Try
    End Sub

    Private Sub DoAddToListBySelection()
        ' The current serial text is passed as a starting value; rows returned by the dialog are
        ' added from their first column without the duplicate or availability checks of the other
        ' paths.
        Using frmMultiSelect As New frmSerialNumberMultiSelect(StockID, UOMID, MyDataTable, bIsRefund, MyRefundTable, txtSerialNumber.Text)
            If frmMultiSelect.ShowDialog() = Windows.Forms.DialogResult.OK Then
                bHadChanges = True
                For Each oRow As DataRow In frmMultiSelect.FOutputTable.Rows
                    DoAddRecord(oRow.Item(0).ToString, MyDataView.Table)
                Next
            End If
        End Using
    End Sub

    Private Sub btnAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToList.Click
        Call DoAddToList()
        txtSerialNumber.Focus()
    End Sub

    Private Sub btnAddToListByRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToListByRange.Click
        Call DoAddToListByRange()
        txtSerialNumber.Focus()
    End Sub

    Private Sub btnDeleteFromList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteFromList.Click
        Call DoDeleteRecord()
        txtSerialNumber.Focus()
    End Sub

    Private Sub btnClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearList.Click
        Call DoClearList()
        txtSerialNumber.Focus()
    End Sub

#End Region

#Region "Others Events"

    Private Sub frmSerialNumberInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read-only mode hides every editing control and lets the grid take the whole form, so the
        ' user can only view and cancel.
        If bIsReadOnly = True Then
            Panel2.Visible = False
            btnOK.Visible = False
            btnKeyboard.Visible = False
            btnDeleteFromList.Visible = False
            btnClearList.Visible = False
            grdSerial.Dock = DockStyle.Fill
        End If
        lblStockID.Text = StockID
        lblDescription.Text = StockDescription
    End Sub

    ''' <summary>
    ''' Any of the five range editors refreshes both sample outputs; an empty or non-numeric value
    ''' makes the properties throw, and that is reported instead of crashing.
    ''' </summary>
    Private Sub txtSerialPrefix_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerialPrefix.TextChanged, txtSerialTo.TextChanged, txtSerialFrom.TextChanged, txtSerialSuffix.TextChanged, txtSerialDigit.TextChanged
        Try
            txtSampleOutputFrom.Text = SampleOutputSerialNumberFrom
            txtSampleOutputTo.Text = SampleOutputSerialNumberTo
        Catch ex As Exception
            ShowWaitDialog("Invalid Serial Number pattern.", True, "")
        End Try
    End Sub

    Private Sub frmSerialNumberInput_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtSerialNumber.Focus()
    End Sub

    Private Sub txtSerialNumber_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSerialNumber.ButtonClick
        Call DoAddToListBySelection()
        txtSerialNumber.Focus()
    End Sub


    Private Sub btnAdvance_Click(sender As System.Object, e As System.EventArgs) Handles btnAdvance.Click
        ' The group caption doubles as the expanded/collapsed flag, so changing the caption text
        ' would break the toggle.
        If gcRange.Text = "Advance" Then
            gcRange.Height = 372
            gcRange.Text = "By Range"
            btnAdvance.Image = My.Resources.Resources.Arrow_U_2
            txtSerialPrefix.Focus()
        Else
            gcRange.Height = 41
            gcRange.Text = "Advance"
            btnAdvance.Image = My.Resources.Resources.Arrow_D_2
            txtSerialNumber.Focus()
        End If

    End Sub


    Private Sub txtSerialNumber_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSerialNumber.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the button's click handler, so focus returns to the serial
                ' box after the add, just as with a mouse click.
                Call btnAddToList.PerformClick()
        End Select

    End Sub

#End Region

End Class
