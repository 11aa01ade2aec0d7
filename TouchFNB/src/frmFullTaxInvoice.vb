' Captures and prints the company details (name, address and BRN) for a full tax invoice tied to
' one cash-sales receipt. The constructor picks a connection, then LoadRecord reads any existing
' AcCSMFullTaxInv row for the receipt and, if one is found, fills and locks the inputs so the
' details can be saved only once. SaveRecord inserts the details and marks the receipt in Accsm
' within one transaction, then previews the invoice and reloads, which locks the form. The print,
' preview and design buttons each render the FullTaxInvoice report and then raise the row's print
' count and set its last printer and print time through the same connection field.
Imports System.Data.SqlClient

Public Class frmFullTaxInvoice
    ''' <summary>
    ''' Empty or Nothing means the form works through the shared login connection, OpenSql and
    ''' GenerateReport; otherwise it names a terminal database used for every read, write and
    ''' report, and the form owns a connection built from it.
    ''' </summary>
    Dim CashSalesTerminalConnectionStr As String
    ''' <summary>
    ''' Starts as the shared login connection; it is replaced only when a terminal connection string
    ''' is supplied, and only that replacement is disposed with the form.
    ''' </summary>
    Private mySqlClientConnection As SqlClient.SqlConnection = frmLogin.conn
    Public Sub New(ByVal sReceiptNo As String, ByVal sDate As String, ByVal fAmount As Decimal, ByVal sConnectionStr As String)

        ' This call is required by the designer.
        InitializeComponent()
        lblReceiptNo.Text = sReceiptNo
        lblDate.Text = sDate
        ' The amount is shown with the default Decimal formatting of the current culture.
        lblReceiptAmount.Text = fAmount.ToString
        ' Add any initialization after the InitializeComponent() call.
        CashSalesTerminalConnectionStr = sConnectionStr

        ' With a terminal string the form gets a private connection; without one, every Open and
        ' Close below acts on the shared login connection.
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            mySqlClientConnection = New SqlConnection(CashSalesTerminalConnectionStr)
        End If

        ' Runs after the connection and receipt label are set, because LoadRecord reads both to
        ' choose its source and its filter.
        LoadRecord()

        ' Theme colours are applied only for a non-default theme; otherwise the designer colours
        ' stay.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    Public Sub LoadCustomTheme()
        PanelHeader.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnSave.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCancel.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Disposing closes the form and raises Disposed, which releases a terminal connection if
        ' one was created.
        Dispose()
    End Sub

    Private Sub frmFullTaxInvoice_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Same test as the constructor, so only a connection this form created is disposed and the
        ' shared login connection is left open for its owner.
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            mySqlClientConnection.Dispose()
        End If
    End Sub
    Private Sub LoadRecord()
        Dim sSQL As String
        Dim tb As DataTable

        sSQL = "Select GSTFullTaxInvCompanyName,GSTFullTaxInvCompanyAddress,GSTFullTaxInvCompanyBRN " &
               "From AcCSMFullTaxInv where Documentno = " & stQuotedStr(lblReceiptNo.Text)
        ' OpenSql always runs first and supplies the DataTable; for a terminal the table is
        ' cleared and refilled from the terminal database, so only the terminal's rows are used.
        tb = OpenSql(sSQL)
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            Dim da As SqlDataAdapter
            da = New SqlDataAdapter(sSQL, CashSalesTerminalConnectionStr)
            tb.Clear()
            Cursor = Cursors.WaitCursor
            da.Fill(tb)
            da.Dispose()
            Cursor = Cursors.Default
        End If
        ' Only the first matching row is read. A row means the details were already saved, so all
        ' inputs and Save are disabled; with no row the form stays editable.
        If tb.Rows.Count > 0 Then
            txtCompanyName.Text = tb.Rows(0)("GSTFullTaxInvCompanyName")
            txtAddress.Text = tb.Rows(0)("GSTFullTaxInvCompanyAddress")
            txtCompanyBRN.Text = tb.Rows(0)("GSTFullTaxInvCompanyBRN")
            btnSave.Enabled = False
            txtCompanyName.Enabled = False
            txtCompanyBRN.Enabled = False
            txtAddress.Enabled = False
            btnKeyboard.Enabled = False
        End If
    End Sub
    Private Sub SaveRecord()
        ' Kept Nothing until BeginTransaction succeeds, so the Catch block can tell whether there
        ' is anything to roll back.
        Dim myTrans As SqlTransaction = Nothing
        Try
            Dim sSQL As String = "Insert Into AcCSMFullTaxInv(DocumentNo,GSTFullTaxInvCompanyName," &
                                                              "GSTFullTaxInvCompanyAddress," &
                                                              "GSTFullTaxInvCompanyBRN,Createby,CreateDate," &
                                                              "LastPrintBy,LastPrintDate,PrintCount,IsSync) " &
                    "VALUES(@DocumentNo,@GSTFullTaxInvCompanyName,@GSTFullTaxInvCompanyAddress,@GSTFullTaxInvCompanyBRN," &
                    "@Createby,@CreateDate," &
                    "@LastPrintBy,@LastPrintDate,@PrintCount,@IsSync)"
            Dim mySqlClientCommand As SqlCommand = New SqlCommand(sSQL, mySqlClientConnection)
            mySqlClientCommand.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@DocumentNo").Value = lblReceiptNo.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@GSTFullTaxInvCompanyName", SqlDbType.VarChar, 100))
            mySqlClientCommand.Parameters("@GSTFullTaxInvCompanyName").Value = txtCompanyName.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@GSTFullTaxInvCompanyAddress", SqlDbType.VarChar, 200))
            mySqlClientCommand.Parameters("@GSTFullTaxInvCompanyAddress").Value = txtAddress.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@GSTFullTaxInvCompanyBRN", SqlDbType.VarChar, 30))
            mySqlClientCommand.Parameters("@GSTFullTaxInvCompanyBRN").Value = txtCompanyBRN.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@CreateBy", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@CreateBy").Value = frmLogin.sCashier
            mySqlClientCommand.Parameters.Add(New SqlParameter("@CreateDate", SqlDbType.DateTime, 0))
            mySqlClientCommand.Parameters("@CreateDate").Value = Now.ToString
            mySqlClientCommand.Parameters.Add(New SqlParameter("@LastPrintBy", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@LastPrintBy").Value = frmLogin.sCashier
            mySqlClientCommand.Parameters.Add(New SqlParameter("@LastPrintDate", SqlDbType.DateTime, 0))
            mySqlClientCommand.Parameters("@LastPrintDate").Value = Now.ToString
            mySqlClientCommand.Parameters.Add(New SqlParameter("@PrintCount", SqlDbType.Int, 8))
            ' A new record starts at zero prints; the preview run right after the commit raises it
            ' to 1.
            mySqlClientCommand.Parameters("@PrintCount").Value = 0
            mySqlClientCommand.Parameters.Add(New SqlParameter("@IsSync", SqlDbType.VarChar, 1))
            mySqlClientCommand.Parameters("@IsSync").Value = "N"

            ' Opened only when closed, since calling Open on an already open SqlConnection throws.
            If mySqlClientConnection.State = ConnectionState.Closed Then
                mySqlClientConnection.Open()
            End If
            myTrans = mySqlClientConnection.BeginTransaction()
            mySqlClientCommand.Transaction = myTrans
            mySqlClientCommand.ExecuteNonQuery()
            ' The insert and the flag update run in one transaction, and the insert runs first.
            Dim sMySQL As String = "Update Accsm Set IsGSTFullTaxInv='Y' where Documentno = @DocumentNo"
            Dim mySQLClientCommand1 As SqlCommand = New SqlCommand(sMySQL, mySqlClientConnection)
            mySQLClientCommand1.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            mySQLClientCommand1.Parameters("@DocumentNo").Value = lblReceiptNo.Text
            mySQLClientCommand1.Transaction = myTrans
            mySQLClientCommand1.ExecuteNonQuery()
            myTrans.Commit()
            ' Closing here and again in Finally is harmless for SqlConnection; the preview that
            ' follows reopens the connection for its own update.
            mySqlClientConnection.Close()
            ' The preview adds one to PrintCount, then LoadRecord finds the new row and locks the
            ' inputs so this form cannot insert the same receipt twice.
            btnPreview_Click(Nothing, Nothing)
            LoadRecord()

        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so a failure in the preview or
            ' reload skips Rollback; a failure in either statement before Commit undoes both, e.g.
            ' a failed Accsm update also removes the inserted row.
            If myTrans IsNot Nothing AndAlso myTrans.Connection IsNot Nothing Then
                myTrans.Rollback()
            End If
            ' Errors are reported through CatchError rather than rethrown, so after a failure
            ' before the commit the form stays open with its inputs enabled for another try.
            CatchError(52000, "Error Update Full Tax Invoice Info", ex.Message)
        Finally
            mySqlClientConnection.Close()
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Name and address are required and are checked in that order, stopping at the first empty
        ' one; the BRN may be left blank.
        If txtCompanyName.Text = "" Then
            ShowWaitDialog("Please Key in Company Name.", True, "")
            txtCompanyName.Focus()
            Exit Sub
        End If
        If txtAddress.Text = "" Then
            ShowWaitDialog("Please Key in Address.", True, "")
            txtAddress.Focus()
            Exit Sub
        End If
        SaveRecord()
    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        ShowKeyboard("Full Tax Invoice", False)
    End Sub

    Private Sub frmFullTaxInvoice_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.B
                ' Requires Control alone to be held, so Ctrl+Shift+B does not open the keyboard.
                If Control.ModifierKeys = Keys.Control Then
                    btnKeyboard_Click(sender, e)
                End If
            Case Keys.Escape
                btnCancel_Click(sender, e)
        End Select
    End Sub
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            ' Print passes mode 2 to the report call, preview passes 0 and design 1; all three run
            ' pfRpPosCashSales for this receipt, against the terminal when one is set.
            GenerateTerminalReport(CashSalesTerminalConnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                            "CashSales", "FullTaxInvoice.mrt", 2, "")
        Else
            GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                           "CashSales", "FullTaxInvoice.mrt", 2, "")
        End If
        ' Counts the print after the report call returns, using the server clock for
        ' LastPrintDate. If no AcCSMFullTaxInv row exists yet for the receipt, the update matches
        ' nothing and no count is kept.
        Dim sSQL As String = "Update AcCSMFullTaxInv Set LastPrintBy =@LastPrintBy,LastPrintDate = GetDate()," &
                             "PrintCount = PrintCount + 1 Where DocumentNo =@DocumentNo"
        Try
            Dim mySqlClientCommand As SqlCommand = New SqlCommand(sSQL, mySqlClientConnection)
            mySqlClientCommand.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@DocumentNo").Value = lblReceiptNo.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@LastPrintBy", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@LastPrintBy").Value = frmLogin.sCashier

            If mySqlClientConnection.State = ConnectionState.Closed Then
                mySqlClientConnection.Open()
            End If
            mySqlClientCommand.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(52000, "Error Update Full Tax Invoice Last Print Info", ex.Message)
        Finally
            mySqlClientConnection.Close()
        End Try
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            ' Same report call as Print but with mode 0, followed by the same print-count update,
            ' so every preview also counts as a print.
            GenerateTerminalReport(CashSalesTerminalConnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                                    "CashSales", "FullTaxInvoice.mrt", 0, "")
        Else
            GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                           "CashSales", "FullTaxInvoice.mrt", 0, "")
        End If

        Dim sSQL As String = "Update AcCSMFullTaxInv Set LastPrintBy =@LastPrintBy,LastPrintDate = GetDate()," &
                             "PrintCount = PrintCount + 1 Where DocumentNo =@DocumentNo"
        Try
            Dim mySqlClientCommand As SqlCommand = New SqlCommand(sSQL, mySqlClientConnection)
            mySqlClientCommand.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@DocumentNo").Value = lblReceiptNo.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@LastPrintBy", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@LastPrintBy").Value = frmLogin.sCashier
            If mySqlClientConnection.State = ConnectionState.Closed Then
                mySqlClientConnection.Open()
            End If
            mySqlClientCommand.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(52000, "Error Update Full Tax Invoice Last Print Info", ex.Message)
        Finally
            mySqlClientConnection.Close()
        End Try
    End Sub

    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        ' Design runs only when CheckUserAccess passes for code 10259; otherwise no report opens
        ' and no count changes.
        If CheckUserAccess("10259") = False Then
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(CashSalesTerminalConnectionStr) Then
            GenerateTerminalReport(CashSalesTerminalConnectionStr, "Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                            "CashSales", "FullTaxInvoice.mrt", 1, "")
        Else
            GenerateReport("Exec pfRpPosCashSales" & stQuotedStr(lblReceiptNo.Text),
                           "CashSales", "FullTaxInvoice.mrt", 1, "")
        End If

        ' Opening the designer also increments PrintCount and records the cashier, just as Print
        ' and Preview do.
        Dim sSQL As String = "Update AcCSMFullTaxInv Set LastPrintBy =@LastPrintBy,LastPrintDate = GetDate()," &
                             "PrintCount = PrintCount + 1 Where DocumentNo =@DocumentNo"
        Try
            Dim mySqlClientCommand As SqlCommand = New SqlCommand(sSQL, mySqlClientConnection)
            mySqlClientCommand.Parameters.Add(New SqlParameter("@DocumentNo", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@DocumentNo").Value = lblReceiptNo.Text
            mySqlClientCommand.Parameters.Add(New SqlParameter("@LastPrintBy", SqlDbType.VarChar, 20))
            mySqlClientCommand.Parameters("@LastPrintBy").Value = frmLogin.sCashier
            If mySqlClientConnection.State = ConnectionState.Closed Then
                mySqlClientConnection.Open()
            End If
            mySqlClientCommand.ExecuteNonQuery()
        Catch ex As Exception
            CatchError(52000, "Error Update Full Tax Invoice Last Print Info", ex.Message)
        Finally
            mySqlClientConnection.Close()
        End Try
    End Sub
End Class
