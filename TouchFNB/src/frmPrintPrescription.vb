' Builds prescription labels for poison-category stock items and prints them through a Stimulsoft
' report. On load it fills lookup tables, then takes item lines from one of three sources: the
' caller's dtSelectedStock table, a saved sale read from accsm/accsd when bIsAfterPayment is set,
' or the current sale in frmMain. Each qualifying line becomes a row of dtPrescription through
' AddNewRecord, and the grid is bound to that table. The Print, Preview and Design buttons all
' call GenPrescription with a mode code; it copies the ticked rows, repeated by their print
' quantity, into dtPrintingPrescription, adds the company profile and renders Prescription.mrt.
' Load reads dtSelectedStock, sCustomerName and dDocumentDate, so a caller must set them before
' the form is shown.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports iPay88API
Imports LalamoveAPI
Imports Stimulsoft.Report

Public Class frmPrintPrescription
    Public sDocumentno As String = "" 'Hold the Accsm
    Public sCustomerName As String = ""
    Public dDocumentDate As Date = Today.Date
    Public dtPrescription As New DataTable
    Public BSPrescription As New BindingSource
    Public bMustPrintAll As Boolean = False
    ''' <summary>
    ''' Set in the constructor from DefaultSetting. When true, printing reveals btnCloseWindow, and
    ''' in both sales-document paths only category "002" rows start ticked.
    ''' </summary>
    Public bPrintthenclose As Boolean = False
    Public dtPrintingPrescription As New DataTable


    ''' <summary>
    ''' AddNewRecord writes this to the "No" column and then increments it, so rows are numbered 1,
    ''' 2, 3 in the order they are added. Nothing in this form resets it.
    ''' </summary>
    Public iCount As Integer = 1 'To Manage Serial Number

    Public TAPrescriptionIndication As New LookUpDataSetTableAdapters.AcStockPoisonPrescriptionIndicationTableAdapter
    Public TAPrescriptionFrequency As New LookUpDataSetTableAdapters.AcStockPoisonPrescriptionFrequencyTableAdapter

    Public bIsAfterPayment As Boolean = False
    ''' <summary>
    ''' When not Nothing, Load builds rows from its Code, Description and Uom columns instead of
    ''' from a sales document. Each row gets quantity "1" and starts ticked.
    ''' </summary>
    Public dtSelectedStock As DataTable = Nothing

    ''' <summary>
    ''' The column names, spelled as they stand, are the keys that AddNewRecord and GenPrescription
    ''' read and write, so renaming a column means changing those lines too.
    ''' </summary>
    Sub New(ByVal paramDocumentno As String, Optional bIsAfterPay As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        sDocumentno = paramDocumentno
        ' GenPrescription clones this table and keeps the name "Prescription" for the data it
        ' registers with the report.
        dtPrescription.TableName = "Prescription"
        dtPrescription.Columns.Add("IsPrint", GetType(Boolean))
        dtPrescription.Columns.Add("No", GetType(String))
        dtPrescription.Columns.Add("Name", GetType(String))
        dtPrescription.Columns.Add("Desription", GetType(String))
        dtPrescription.Columns.Add("ActicleNo", GetType(String))
        dtPrescription.Columns.Add("PoisonCategory", GetType(String))
        dtPrescription.Columns.Add("PoisonCategoryDescription", GetType(String))
        dtPrescription.Columns.Add("IntakeInstruction", GetType(String))
        dtPrescription.Columns.Add("SpecialInstruction", GetType(String))
        dtPrescription.Columns.Add("IntakeMethod", GetType(String))
        dtPrescription.Columns.Add("Dosage", GetType(Decimal))
        dtPrescription.Columns.Add("DosageForm", GetType(String))
        dtPrescription.Columns.Add("Frequency", GetType(String))
        dtPrescription.Columns.Add("Route", GetType(String))
        dtPrescription.Columns.Add("StockID", GetType(String))
        dtPrescription.Columns.Add("UOM", GetType(String))
        dtPrescription.Columns.Add("UomQty", GetType(String))
        dtPrescription.Columns.Add("DistributionDate", GetType(Date))

        'Add New Column here
        dtPrescription.Columns.Add("PrintQTY", GetType(String))
        dtPrescription.Columns.Add("Indication", GetType(String))

        If DefaultSetting.sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
        End If
        If DefaultSetting.bPrescriptionIsAbleCloseAfterPrint = True Then
            bPrintthenclose = True
        End If
        bIsAfterPayment = bIsAfterPay
    End Sub

    ''' <summary>
    ''' The mode codes are "2" to print, "1" to open the designer and "0" to preview.
    ''' </summary>
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        GenPrescription(CStr(2))
    End Sub

    Private Sub btnDesign_Click(sender As Object, e As EventArgs) Handles btnDesign.Click
        ' Without access right "10259" the button silently does nothing.
        If Not CheckUserAccess("10259") Then
            Return
        End If
        GenPrescription(CStr(1))
    End Sub
    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        GenPrescription(CStr(0))
    End Sub

    Private Sub btnCloseWindow_Click(sender As Object, e As EventArgs) Handles btnCloseWindow.Click
        ' Disposing closes the form. The Escape key also reaches this handler.
        Me.Dispose()
    End Sub

    Private Sub frmPrintPrescription_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The prescription defaults must be filled before any rows are added, because each item's
        ' Select below searches AcStkPoisonPrescription by ArticleCode.
        Me.AcStkPoisonPrescriptionTableAdapter.Fill(Me.LookUpDataSet.AcStkPoisonPrescription)
        TAPrescriptionIndication.Fill(LookUpDataSet.AcStockPoisonPrescriptionIndication)
        TAPrescriptionFrequency.Fill(LookUpDataSet.AcStockPoisonPrescriptionFrequency)

        Dim TAFormSetting As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            ' The grid layout is stored under "<form name>.gvPrescription". The Finally block
            ' disposes the adapter even if loading the layout fails.
            TAFormSetting.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & ".gvPrescription")
            LoadGridSetting(gvPrescription, Me.FNBDataSet.AcFormSetting)
        Finally
            TAFormSetting.Dispose()
        End Try

        'Get the Indication Item.
        For Each dRow As DataRow In LookUpDataSet.AcStockPoisonPrescriptionIndication.Rows
            ' The combo boxes hold only the IDs, not descriptions.
            cboIndicationMulti.Items.Add(dRow("IndicationID").ToString)
        Next

        'Get Frequency
        For Each dRow As DataRow In LookUpDataSet.AcStockPoisonPrescriptionFrequency.Rows
            cboFrequency.Items.Add(dRow("FrequencyID").ToString)
        Next

        ' Sources are checked in this order: a selected-stock table wins over bIsAfterPayment, and
        ' the current record in frmMain is the fallback.
        If dtSelectedStock IsNot Nothing Then 'In Stock Onhand
            txtName.Text = sCustomerName
            txtDate.Text = dDocumentDate.ToString("yyyy-MM-dd")
            For Each dRow As DataRow In dtSelectedStock.Rows
                Dim sPoisonCCategoryID As String = ""
                Dim sPoisonCCategoryDesc As String = ""

                ' Runs one query per selected item. Because of the left join, the description can
                ' be blank while the ID is set, and both stay "" when the code is not in AcStkAll.
                Dim dtStk As DataTable = FuncLib.OpenSql("Select Top 1 stk.AcStockPoisonCCategoryID, stkPC.AcStockPoisonCCategoryDesc from AcStkAll stk left join AcStkPoisonCCategory stkPC on stk.AcStockPoisonCCategoryID = stkPC.AcStockPoisonCCategoryID where stk.Code = " & stQuotedStr(dRow("Code").ToString))
                If dtStk.Rows.Count > 0 Then
                    sPoisonCCategoryID = dtStk.Rows(0)("AcStockPoisonCCategoryID").ToString
                    sPoisonCCategoryDesc = dtStk.Rows(0)("AcStockPoisonCCategoryDesc").ToString
                End If

                ' The first matching default row supplies the instructions. Otherwise every
                ' instruction is blank and the dose is 0. A blank Dosage is sent as 0, and any
                ' other text is converted to Decimal by AddNewRecord's parameter.
                Dim drs() As DataRow = LookUpDataSet.AcStkPoisonPrescription.Select("ArticleCode = " & stQuotedStr(dRow("Code").ToString))
                If drs.Length > 0 Then
                    'Need To Add New Row Here
                    AddNewRecord(sCustomerName, dRow("Description").ToString, dRow("Code").ToString,
                             sPoisonCCategoryID, sPoisonCCategoryDesc, drs(0)("IntakeInstruction").ToString, drs(0)("IntakeMethod").ToString, drs(0)("SpecialInstruction").ToString,
                             If(drs(0)("Dosage").ToString = "", 0, drs(0)("Dosage").ToString), drs(0)("DosageForm").ToString, drs(0)("Frequency").ToString, drs(0)("Route").ToString,
                             dDocumentDate, dRow("Uom").ToString, "1", True)
                Else
                    'Need To Add New Row Here
                    AddNewRecord(sCustomerName, dRow("Description").ToString, dRow("Code").ToString,
                            sPoisonCCategoryID, sPoisonCCategoryDesc, "", "", "", 0, "", "", "", dDocumentDate, dRow("Uom").ToString, "1", True)

                End If
            Next

        ElseIf bIsAfterPayment Then 'print
            Dim dtPrint As New DataTable
            Dim dtAccsd As New DataTable
            Dim bPrintClose As Boolean = False
            ' With no document number or no accsm header, no rows are added, so the empty check at
            ' the end of Load disposes the form.
            If sDocumentno <> "" Then
                dtPrint = OpenSql("Select * from accsm where documentno= " & stQuotedStr(sDocumentno))
                If dtPrint.Rows.Count > 0 Then
                    sCustomerName = dtPrint.Rows(0)("CustomerName").ToString
                    txtName.Text = sCustomerName
                    dDocumentDate = dtPrint.Rows(0)("DocumentTime")
                    txtDate.Text = dDocumentDate.ToString("yyyy-MM-dd")

                    ' Testing stk columns in the WHERE clause drops any line whose stock code and
                    ' UOM do not match an AcStkAll base UOM, because its category is null. Only
                    ' categories 001 and 002 remain.
                    dtAccsd = OpenSql("Select d.* , stk.AcStockPoisonCCategoryID, stkPC.AcStockPoisonCCategoryDesc from accsd d left join acstkall stk on d.StockID = stk.Code  and d.UOM = stk.BaseUom left join AcStkPoisonCCategory stkPC on  stk.AcStockPoisonCCategoryID = stkPC.AcStockPoisonCCategoryID  where stk.AcStockPoisonCCategoryID in ('001','002')  and d.DocumentNo = " & stQuotedStr(sDocumentno))

                    For Each dRow As DataRow In dtAccsd.Rows


                        ' Lines with a quantity of zero or less get no label.
                        If CInt(dRow("UOMQty").ToString) > 0 Then
                            If bPrintthenclose Then
                                ' bPrintClose is declared outside the loop and is recomputed for
                                ' each row only when the setting is on. For example, lines in
                                ' categories 001 then 002 give an unticked row then a ticked row.
                                ' With the setting off, every row stays unticked.
                                bPrintClose = If(dRow("AcStockPoisonCCategoryID").ToString = "002", True, False)
                            End If

                            Dim drs() As DataRow = LookUpDataSet.AcStkPoisonPrescription.Select("ArticleCode = " & stQuotedStr(dRow("stockid")))
                            If drs.Length > 0 Then
                                'Need To Add New Row Here
                                AddNewRecord(sCustomerName, dRow("Notes").ToString, dRow("StockID").ToString,
                                         dRow("AcStockPoisonCCategoryID").ToString, dRow("AcStockPoisonCCategoryDesc").ToString, drs(0)("IntakeInstruction").ToString, drs(0)("IntakeMethod").ToString, drs(0)("SpecialInstruction").ToString,
                                         If(drs(0)("Dosage").ToString = "", 0, drs(0)("Dosage").ToString), drs(0)("DosageForm").ToString, drs(0)("Frequency").ToString, drs(0)("Route").ToString,
                                         dDocumentDate, dRow("UOM").ToString, dRow("UOMQty").ToString, bPrintClose)
                            Else
                                'Need To Add New Row Here
                                AddNewRecord(sCustomerName, dRow("Notes").ToString, dRow("StockID").ToString,
                                        dRow("AcStockPoisonCCategoryID").ToString, dRow("AcStockPoisonCCategoryDesc").ToString, "", "", "", 0, "", "", "", dDocumentDate, dRow("UOM").ToString, dRow("UOMQty").ToString, bPrintClose)

                            End If
                        End If

                    Next
                End If
            End If

        Else
            Dim bPrintClose As Boolean = False
            ' Takes the sale currently selected in frmMain. Its detail table is copied, so adding
            ' the description column and writing the category values below do not change frmMain's
            ' data.
            Dim drMain As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
            Dim dtD As New DataTable
            dtD = frmMain.FNBDataSet.AcCSD.Copy

            dtD.Columns.Add("AcStockPoisonCCategoryDesc", GetType(String))

            sCustomerName = drMain("CustomerName").ToString
            txtName.Text = sCustomerName
            dDocumentDate = drMain("DocumentTime")
            txtDate.Text = dDocumentDate.ToString("yyyy-MM-dd")
            For Each dRow As DataRow In dtD.Rows

                ' Runs two queries per line: one for the stock by code and base UOM, then one for
                ' the category description. A UOM other than the base leaves the category blank,
                ' so the line is skipped below.
                Dim dtStock As DataTable = OpenSql(" Select * from AcStkAll where Code = " & stQuotedStr(dRow("StockID").ToString) & " AND BaseUom = " & stQuotedStr(dRow("UOM").ToString))
                Dim sCategoryId As String = ""
                Dim sCategoryName As String = ""
                If dtStock.Rows.Count > 0 Then
                    sCategoryId = dtStock.Rows(0)("AcStockPoisonCCategoryID").ToString

                    Dim dtCategory As DataTable = OpenSql(" Select * from AcStkPoisonCCategory where AcStockPoisonCCategoryID = " & stQuotedStr(sCategoryId))
                    If dtCategory.Rows.Count > 0 Then
                        sCategoryName = dtCategory.Rows(0)("AcStockPoisonCCategoryDesc").ToString
                    End If
                End If
                ' The category is written onto the copied row, not onto frmMain's table.
                dRow("AcStockPoisonCCategoryID") = sCategoryId
                dRow("AcStockPoisonCCategoryDesc") = sCategoryName

                ' Uses the same 001/002 filter that the SQL path applies in its query.
                If sCategoryId = "001" Or sCategoryId = "002" Then

                    If CInt(dRow("UOMQty").ToString) > 0 Then


                        If bPrintthenclose Then
                            ' Same rule as the after-payment path: category "002" starts ticked
                            ' only when the close-after-print setting is on.
                            bPrintClose = sCategoryId = "002"
                        End If

                        Dim drs() As DataRow = LookUpDataSet.AcStkPoisonPrescription.Select("ArticleCode = " & stQuotedStr(dRow("stockid")))
                        If drs.Length > 0 Then
                            'Need To Add New Row Here
                            AddNewRecord(sCustomerName, dRow("Notes").ToString, dRow("StockID").ToString,
                                     sCategoryId, sCategoryName, drs(0)("IntakeInstruction").ToString, drs(0)("IntakeMethod").ToString, drs(0)("SpecialInstruction").ToString,
                                     If(drs(0)("Dosage").ToString = "", 0, drs(0)("Dosage").ToString), drs(0)("DosageForm").ToString, drs(0)("Frequency").ToString, drs(0)("Route").ToString,
                                     dDocumentDate, dRow("UOM").ToString, dRow("UOMQty").ToString, bPrintClose)
                        Else
                            'Need To Add New Row Here
                            AddNewRecord(sCustomerName, dRow("Notes").ToString, dRow("StockID").ToString,
                                    sCategoryId, sCategoryName, "", "", "", 0, "", "", "", dDocumentDate, dRow("UOM").ToString, dRow("UOMQty").ToString, bPrintClose)

                        End If
                    End If
                End If
            Next
        End If

        ' Disposing inside Load closes the form before it is seen, after the message.
        If dtPrescription.Rows.Count = 0 Then
            'There is nothing to print
            ShowWaitDialog("No Prescription found for Item Purchased.", True, "")
            Me.Dispose()
        Else
            ' The grid edits dtPrescription directly through the binding source. The IsPrint and
            ' PrintQTY values changed there are what GenPrescription reads.
            BSPrescription.DataSource = dtPrescription
            gcPrescription.DataSource = BSPrescription
        End If

    End Sub

    ''' <summary>
    ''' Uppercases every text field except the stock ID and UOM. Each row starts with a print
    ''' quantity of 1 and a blank Indication, and the row number comes from iCount.
    ''' </summary>
    Public Sub AddNewRecord(ByVal paramName As String, ByVal paramDescription As String, ByVal paramStockid As String, ByVal paramPoisonCategory As String, ByVal paramPoisonCategoryDescription As String, ByVal paramIntakeInstruction As String, ByVal paramIntakeMethod As String, ByVal paramSpecialInstruction As String, ByVal paramDose As Decimal, ByVal paramDoseForm As String, ByVal paramFrequency As String, ByVal paramRoute As String, paramDistributionDate As Date, ByVal paramUOM As String, ByVal paramUOMQTY As String, ByVal paramDefaultPrint As Boolean)

        Dim dRow As DataRow = dtPrescription.NewRow
        dRow("IsPrint") = paramDefaultPrint
        dRow("No") = iCount
        dRow("Name") = paramName.ToUpper
        dRow("Desription") = paramDescription.ToUpper
        dRow("ActicleNo") = paramStockid
        dRow("PoisonCategory") = paramPoisonCategory.ToUpper
        dRow("PoisonCategoryDescription") = paramPoisonCategoryDescription.ToUpper
        dRow("IntakeInstruction") = paramIntakeInstruction.ToUpper
        dRow("SpecialInstruction") = paramSpecialInstruction.ToUpper
        dRow("IntakeMethod") = paramIntakeMethod.ToUpper
        dRow("Dosage") = paramDose
        dRow("DosageForm") = paramDoseForm.ToUpper
        dRow("Frequency") = paramFrequency.ToUpper
        dRow("Route") = paramRoute.ToUpper
        dRow("DistributionDate") = paramDistributionDate
        dRow("UOM") = paramUOM
        dRow("UOMQTY") = paramUOMQTY
        dRow("PrintQTY") = 1
        dRow("Indication") = ""
        dtPrescription.Rows.Add(dRow)
        iCount += 1
    End Sub

    Private Sub txtName_KeyPress(sender As Object, e As KeyPressEventArgs)

    End Sub

    Private Sub btnKeyboard_Click(sender As Object, e As EventArgs) Handles btnKeyboard.Click
        txtName.Select()
        ShowKeyboard("Prescription Info", False)
    End Sub

    Sub GenPrescription(PrintType As String)
        Try
            '=== Filter to print what's to be printed only
            '=== Get the Printed Table Only
            dtPrintingPrescription.Clear()
            ' Clone copies only the schema, giving a new table each run. The previous table stays
            ' inside the earlier run's DataSet, and a DataTable can belong to only one DataSet.
            dtPrintingPrescription = dtPrescription.Clone
            dtPrintingPrescription.TableName = "Prescription"
            For Each dRow As DataRow In dtPrescription.Rows
                ' Each ticked row is imported PrintQTY times. For example, a PrintQTY of 3 yields
                ' three identical rows, so three labels are printed.
                If CBool(dRow("IsPrint").ToString) Then
                    Dim iPrintQty As Integer = CType(dRow("PrintQTY"), Integer)
                    For q As Integer = 1 To iPrintQty
                        dtPrintingPrescription.ImportRow(dRow)
                    Next
                End If
            Next

            Dim resultSet As New DataSet
            resultSet.Tables.Add(dtPrintingPrescription)
            ' If nothing is ticked, no report is produced, but the close button is still revealed
            ' when the setting is on.
            If dtPrintingPrescription.Rows.Count = 0 Then
                If bPrintthenclose = True Then
                    btnCloseWindow.Visible = True
                End If
                Exit Sub
            End If

            Dim sSQLCompanyProfile As String = "Select top 1 * from syscompanyProfile"
            ' The company profile becomes a second table, "SysCompanyProfile", in the same DataSet
            ' registered with the report.
            Dim dACmpny As SqlDataAdapter = New SqlDataAdapter(sSQLCompanyProfile, frmLogin.ConnectionString)
            dACmpny.Fill(resultSet, "SysCompanyProfile")
            dACmpny.Dispose()

            ' Clearing the data store before loading the template and registering the data keeps
            ' an earlier run's sources out of this render.
            rptPrescription.Dictionary.DataStore.Clear()

            rptPrescription.Load(Application.StartupPath & "\Report\Prescription.mrt")
            rptPrescription.RegData(resultSet)

            ' The report is rendered once here, before any of the three modes uses it.
            rptPrescription.Render(False)
            Select Case PrintType
                Case CStr(0)
                    rptPrescription.Show()

                Case CStr(1)
                    rptPrescription.Design()

                Case CStr(2)
                    rptPrescription.Print(False, 1)
                    ' The close button is revealed only after an actual print, not after a preview
                    ' or design.
                    If bPrintthenclose = True Then
                        btnCloseWindow.Visible = True
                    End If
            End Select
        Catch ex As Exception

            ' ==== To Handle Exception Error
            CatchError(30001, "Error Generating Report", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites Name on every row without uppercasing it, unlike AddNewRecord. KeyDown fires
    ''' before the text changes, so TextChanged below carries the final value.
    ''' </summary>
    Private Sub txtName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtName.KeyDown
        For Each dRow As DataRow In dtPrescription.Rows
            dRow.BeginEdit()
            dRow("Name") = txtName.Text
            dRow.EndEdit()
        Next
    End Sub

    Private Sub txtName_TextChanged(sender As Object, e As EventArgs) Handles txtName.TextChanged
        For Each dRow As DataRow In dtPrescription.Rows
            dRow.BeginEdit()
            dRow("Name") = txtName.Text
            dRow.EndEdit()
        Next
    End Sub

    Private Sub SaveLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            SaveGridSetting(gvPrescription, FNBDataSet.AcFormSetting, Me.Name & ".gvPrescription", True)
        End If
    End Sub

    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ' Deleting the saved layout does not reset the grid that is open, which is why the
            ' user is told to log in again.
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & ".gvPrescription"))
            ShowWaitDialog("Please Logout and Login the System to Reflect the Default Grid Layout", True, "")
            gvPrescription.RefreshData()
        End If
    End Sub


    Private Sub chkEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chkEnable.CheckedChanged

    End Sub
    Private Sub frmPrintPrescription_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form and F9 prints, by reusing the button handlers.
        Select Case e.KeyCode
            Case Keys.Escape
                btnCloseWindow_Click(sender, e)
            Case Keys.F9
                btnPrint_Click(sender, e)
        End Select
    End Sub
End Class
