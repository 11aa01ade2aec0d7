' Builds a customer purchase-history report for the card in sCardID, filtered by a date range and
' by start and end codes for stock, brand, group and category. Loading the form fills the lookup
' tables, puts the first code in each start combo and the last code in each end combo, and hides
' the Preview, Design and Print buttons when the user's access check fails. Each button or hotkey
' calls GenReport with an output mode. GenReport runs a stored procedure over the socket
' connection, adds company and parameter tables, and passes the data set to the report to show,
' design or print.
Imports System.Text
Imports SmartIMSConnectionLib

Public Class frmRptPurchaseHistoryReport
  ''' <summary>
  ''' Card code the report runs for. GenReport is the only reader; it passes the code to the stored
  ''' procedure and uses it as both the start and end customer in the Parameter table.
  ''' </summary>
  Public Property sCardID As String = String.Empty

  Private Sub frmRptPurchaseHistoryReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    Try

      ' Clears the customer form's TopMost flag while this form is open; FormClosed sets it back
      ' to True.
      frmIncardCustomer.TopMost = False

      ' Layout is suspended while the combos fill; the Finally block resumes it even if a fill
      ' throws.
      Me.SuspendLayout()

      Me.TerminalTableAdapter.Fill(Me.LookUpDataSet.Terminal)
      Me.AcPersonalTableAdapter.Fill(Me.LookUpDataSet.AcPersonal)
      Me.AcSmTableAdapter.Fill(Me.LookUpDataSet.AcSm)

      Me.TerminalBindingSource.MoveLast()
      Dim AcStkAllTA As New LookUpDataSetTableAdapters.AcStkAllTableAdapter
      AcStkAllTA.FillBy(Me.LookUpDataSet.AcStkAll)

      Dim acBrandTA As New LookUpDataSetTableAdapters.AcBrandTableAdapter
      acBrandTA.Fill(Me.LookUpDataSet.AcBrand)

      Dim acGroupTA As New LookUpDataSetTableAdapters.AcGroupTableAdapter
      acGroupTA.Fill(Me.LookUpDataSet.AcGroup)

      Dim acCatTA As New LookUpDataSetTableAdapters.AcCatTableAdapter
      acCatTA.Fill(Me.LookUpDataSet.AcCat)

      ' Start and end combos get the same code list in table order, so index 0 and the last index
      ' span every code. The same pattern repeats for brand, group and category.
      For Each dr As DataRow In Me.LookUpDataSet.AcStkAll
        Me.cboEndStock.Properties.Items.Add(dr("Code").ToString)
        Me.cboStaStock.Properties.Items.Add(dr("Code").ToString)
      Next

      Me.cboStaStock.SelectedIndex = 0
      Me.cboEndStock.SelectedIndex = Me.cboEndStock.Properties.Items.Count - 1


      For Each dr As DataRow In Me.LookUpDataSet.AcBrand
        Me.cboEndBrand.Properties.Items.Add(dr("Code").ToString)
        Me.cboStaBrand.Properties.Items.Add(dr("Code").ToString)
      Next

      Me.cboStaBrand.SelectedIndex = 0
      Me.cboEndBrand.SelectedIndex = Me.cboEndBrand.Properties.Items.Count - 1

      For Each dr As DataRow In Me.LookUpDataSet.AcGroup
        Me.cboEndGroup.Properties.Items.Add(dr("Code").ToString)
        Me.cboStaGroup.Properties.Items.Add(dr("Code").ToString)
      Next

      Me.cboStaGroup.SelectedIndex = 0
      Me.cboEndGroup.SelectedIndex = Me.cboEndGroup.Properties.Items.Count - 1

      For Each dr As DataRow In Me.LookUpDataSet.AcCat
        Me.cboStaCategory.Properties.Items.Add(dr("Code").ToString)
        Me.cboEndCategory.Properties.Items.Add(dr("Code").ToString)
      Next

      Me.cboStaCategory.SelectedIndex = 0
      Me.cboEndCategory.SelectedIndex = Me.cboEndCategory.Properties.Items.Count - 1

      ' Only the text of the customer combos is set here, from the first and last AcCard codes;
      ' their item lists load on first click.
      Me.cboStaCustomer.Text = FuncLib.GetFirstKey("AcCard", "Code")
      Me.cboEndCustomer.Text = FuncLib.GetLastKey("AcCard", "Code")

      Me.cboColumnOrder.SelectedIndex = 0
      Me.cboRowOrder.SelectedIndex = 0
      Me.dtpStaTime.EditValue = Date.Today
      Me.dtpEndTime.EditValue = Date.Today

      ' This overrides the assignment above, so the column order starts at its second entry.
      Me.cboColumnOrder.SelectedIndex = 1

      ' A button is hidden when the access check for its code fails. The key handler treats these
      ' Visible flags as the permission record.
      If FuncLib.CheckOnlyUserAccess("10194") = False Then
        Me.btnDesign.Visible = False
      End If

      If FuncLib.CheckOnlyUserAccess("10195") = False Then
        Me.btnPreview.Visible = False
      End If

      If FuncLib.CheckOnlyUserAccess("10196") = False Then
        Me.btnPrint.Visible = False
      End If

    Finally
      Me.ResumeLayout()
    End Try


  End Sub

  ''' <summary>
  ''' PrintType selects the output: 0 shows a preview, 1 opens the designer and 2 prints.
  ''' </summary>
  Private Sub GenReport(ByVal sDocNo As String, ByVal PrintType As Integer)
    Dim dtPurchaseHistory As New DataTable
    Dim DS As New DataSet

    Try
      Me.Cursor = Cursors.WaitCursor
      ' Clears data registered by an earlier run, so RegData below starts from an empty store.
      Me.rptCashSales.Dictionary.DataStore.Clear()

      Dim SQlStr As New StringBuilder
      ' Arguments are positional: card, start and end date, then start/end pairs for stock, brand,
      ' group and category, each quoted through FuncLib.
      SQlStr.AppendLine("EXEC pfPOSGetCustomerPurchaseHistoryReport ")
      SQlStr.AppendLine(" " & FuncLib.stQuotedStr(Me.sCardID))
      SQlStr.AppendLine("," & FuncLib.stSqlDateTime(Me.dtpStaTime.DateTime) & "," & FuncLib.stSqlDateTime(Me.dtpEndTime.DateTime))
      SQlStr.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaStock.Text) & "," & FuncLib.stQuotedStr(Me.cboEndStock.Text))
      SQlStr.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaBrand.Text) & "," & FuncLib.stQuotedStr(Me.cboEndBrand.Text))
      SQlStr.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaGroup.Text) & "," & FuncLib.stQuotedStr(Me.cboEndGroup.Text))
      SQlStr.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaCategory.Text) & "," & FuncLib.stQuotedStr(Me.cboEndCategory.Text))

      Try

        ' The socket is initialised and logged in with the download host settings on every run,
        ' before the command executes.
        SmartIMSSocket.Instance.InitSocketInstance($"{DefaultSetting.sDownHost}:{DefaultSetting.sDownPort}/bin")
        SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)

        Dim command As SmartCommand = New SmartCommand(SQlStr.ToString())
        Dim lstErrMsg = New SmartAccErrMsgList()

        Application.DoEvents()
        dtPurchaseHistory.Reset()

        dtPurchaseHistory = command.ExecuteDataTable(lstErrMsg)

        ' Errors returned in the list are not thrown. They are logged, then raised as an exception
        ' so control moves to the offline branch.
        If lstErrMsg.Count > 0 Then
          FuncLib.CatchError(99000, "Query-Error", lstErrMsg.Text, "")
          Throw New Exception("Error")
        End If

        dtPurchaseHistory.TableName = "PurchaseHistory"
        DS.Tables.Add(dtPurchaseHistory)
        lblStatus.Text = "Online"
        lblStatus.ForeColor = Color.Green
        Me.Cursor = Cursors.Default
      Catch
        dtPurchaseHistory.Reset()
        dtPurchaseHistory = FuncLib.OpenSql(SQlStr.ToString)
        dtPurchaseHistory.TableName = "PurchaseHistory"
        DS.Tables.Add(dtPurchaseHistory)
        lblStatus.Text = "Offline"
        lblStatus.ForeColor = Color.Red
        Me.Cursor = Cursors.Default
        FuncLib.ShowWaitDialog("Failed to Retrieve Purchase History Report.", True, "")
        Exit Sub
      End Try

      Dim sReportName As String = ""
      ' The report file name is resolved through the multi-report form under the
      ' MemberPurchaseHistory key.
      sReportName = frmMultiReport.ExecMultiReport("MemberPurchaseHistory")
      Me.rptCashSales.Load(sReportName)

      ' Loads only the first company profile row, as the SysCompanyProfile table.
      Dim adpCompany As New SqlClient.SqlDataAdapter("Select top 1 * from syscompanyProfile", frmLogin.ConnectionString)
      adpCompany.Fill(DS, "SysCompanyProfile")
      adpCompany.Dispose()

      Dim strParameter As New StringBuilder
      ' Builds a one-row query of literal values so the report can show the filters used. Dates
      ' are formatted as short dates in the current culture, and both customer columns carry
      ' sCardID.
      strParameter.AppendLine("Select " & FuncLib.stQuotedStr(Me.dtpStaTime.DateTime.ToShortDateString) & " as StaDate, " & FuncLib.stQuotedStr(Me.dtpEndTime.DateTime.ToShortDateString) & " as EndDate ")
      strParameter.AppendLine("," & FuncLib.stQuotedStr(Me.sCardID) & " as StaAcCustomerID, " & FuncLib.stQuotedStr(Me.sCardID) & " as EndAcCustomerID")
      strParameter.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaStock.Text) & " as StaStockID, " & FuncLib.stQuotedStr(Me.cboEndStock.Text) & " as EndStockID")
      strParameter.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaBrand.Text) & " as StaBrandID, " & FuncLib.stQuotedStr(Me.cboEndBrand.Text) & " as EndBrandID")
      strParameter.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaGroup.Text) & " as StaGroupID, " & FuncLib.stQuotedStr(Me.cboEndGroup.Text) & " as EndGroupID")
      strParameter.AppendLine("," & FuncLib.stQuotedStr(Me.cboStaCategory.Text) & " as StaCategoryID, " & FuncLib.stQuotedStr(Me.cboEndCategory.Text) & " as EndCategoryID")

      Dim adpParameter As New SqlClient.SqlDataAdapter(strParameter.ToString, frmLogin.ConnectionString)
      adpParameter.Fill(DS, "Parameter")
      adpParameter.Dispose()


      ' Registers the PurchaseHistory, SysCompanyProfile and Parameter tables, then renders once
      ' before any output mode runs.
      Me.rptCashSales.RegData(DS)
      Me.rptCashSales.Render(False)
      FuncLib.ShowWaitDialog("Generating Report...Please Wait...", False, "")

      With rptCashSales
        ' For preview and design, the wait dialog closes before the window opens. For printing, it
        ' stays up until Print returns.
        Select Case PrintType
          Case Is = 0
            FuncLib.CloseWaitDialog(Me)
            .Show()
          Case Is = 1
            FuncLib.CloseWaitDialog(Me)
            .Design()
          Case Is = 2
            .Print(False, 1)
            FuncLib.CloseWaitDialog(Me)
        End Select
      End With
      DS.Dispose()

    Catch ex As Exception
      ' Errors from report loading, the SQL adapters or rendering are logged under code 50051, and
      ' the wait dialog is closed.
      FuncLib.CatchError(50051, "Error Generating Report", ex.Message, "")
      FuncLib.CloseWaitDialog(Me)
    End Try

  End Sub

  Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
    Me.cboStaStock.Focus()
    GenReport("", 0)
  End Sub

  Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
    Me.cboStaStock.Focus()
    GenReport("", 1)
  End Sub

  Private Sub frmPreviewReport_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
    ' Hotkeys mirror the buttons: Escape closes, F6 prints, F7 designs and F8 previews. If the
    ' matching button was hidden at load, the key shows a denial message instead.
    Select Case e.KeyCode
      Case Keys.Escape
        btnClose_Click(sender, e)
      Case Keys.F7
        If btnDesign.Visible = False Then
          FuncLib.ShowWaitDialog("Permission Denied. You have No Access Right", True, "")
          Exit Sub
        End If
        btnDesign_Click(sender, e)
      Case Keys.F8
        If btnPreview.Visible = False Then
          FuncLib.ShowWaitDialog("Permission Denied. You have No Access Right", True, "")
          Exit Sub
        End If
        btnPreview_Click(sender, e)
      Case Keys.F6
        If btnPrint.Visible = False Then
          FuncLib.ShowWaitDialog("Permission Denied. You have No Access Right", True, "")
          Exit Sub
        End If
        btnPrint_Click(sender, e)
      Case Keys.V
        ' Shift+V shows the Design button again, but only if the access check used at load now
        ' passes.
        If Control.ModifierKeys = Keys.Shift AndAlso FuncLib.CheckOnlyUserAccess("10194") Then
          btnDesign.Visible = True
        End If
    End Select
  End Sub

  Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
    Me.cboStaStock.Focus()
    GenReport("", 2)
  End Sub

  Private Sub cboStaCustomer_Click(sender As Object, e As EventArgs) Handles cboStaCustomer.Click, cboEndCustomer.Click
    ' Fills AcCard and both customer lists on the first click only. Once the table has rows, later
    ' clicks leave the lists alone. If the fill returns no rows, it runs again on the next click.
    If Me.LookUpDataSet.AcCard.Rows.Count = 0 Then
      Me.AcCardTableAdapter.Fill(Me.LookUpDataSet.AcCard)

      For Each dr As DataRow In Me.LookUpDataSet.AcCard
        Me.cboStaCustomer.Properties.Items.Add(dr("Code").ToString)
        Me.cboEndCustomer.Properties.Items.Add(dr("Code").ToString)
      Next
      Me.cboStaCustomer.SelectedIndex = 0
      Me.cboEndCustomer.SelectedIndex = Me.cboEndCustomer.Properties.Items.Count - 1
    End If
  End Sub

  Private Sub ToolStripButton23_Click(sender As Object, e As EventArgs)
    FuncLib.ShowKeyboard("Preview Report", False)
  End Sub

  Private Sub CalendarReport_DateSelected(sender As Object, e As DateRangeEventArgs)

  End Sub

  Private Sub frmRptPurchaseHistoryReport_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    ' Restores the TopMost flag that Load cleared on the customer form.
    frmIncardCustomer.TopMost = True
  End Sub
End Class
