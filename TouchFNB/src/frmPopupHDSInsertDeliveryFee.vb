Imports DevExpress.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports TouchFNB.LalamoveDataSetTableAdapters
Imports TouchFNB.HomeDeliveryServiceDataSetTableAdapters

Public Class frmPopupHDSInsertDeliveryFee
    Private _DocumentNoDataRows As DataRow()

    Public Sub New(ByVal DocumentNoDataRows As DataRow())
        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        ' --- save accessible data rows ---
        _DocumentNoDataRows = DocumentNoDataRows

        ' Adds one 0D fee per document, so the fee list stays aligned with LalamoveDS.AcCSM only
        ' while each document number brings exactly one master row and no number repeats.
        Init_ImportDataRowsIntoAcCSM(DocumentNoDataRows)
    End Sub

    Private Sub Init_ImportDataRowsIntoAcCSM(ByVal documentNoDataRows As DataRow())
        For Each docRow As DataRow In documentNoDataRows
            Dim documentNo As String = docRow("DocumentNo").ToString

            '   PUT THEM INTO DATASET
            '   => AcCSM Dataset
            Dim fAcCSMTableAdapter As New LalamoveDataSetTableAdapters.AcCSMTableAdapter
            Dim ACCSM = fAcCSMTableAdapter.GetDataByDocNo(documentNo)

            '   => AcCSD Dataset
            Dim fAcCSDTableAdapter As New AcCSDTableAdapter
            Dim AcCSD = fAcCSDTableAdapter.GetDataByDocNo(documentNo)

            ' --- import the datarow ---
            ACCSM.CopyToDataTable(LalamoveDS.AcCSM, LoadOption.OverwriteChanges)
            ' OverwriteChanges makes an imported row replace one with the same primary key, so a
            ' repeated document number replaces its master row but still adds another fee entry.
            AcCSD.CopyToDataTable(LalamoveDS.AcCSD, LoadOption.OverwriteChanges)

            ' --- add empty delivery fee in backing array list ---
            unboundDeliveryFeeArrayList.Add(0D)

        Next
    End Sub

    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape closes without undoing the current sale, unlike Cancel.
                Close()
        End Select
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        UndoDeliveryFeeRecord()
        Close()
    End Sub

    Private unboundDeliveryFeeArrayList As New ArrayList
    Private Sub gridView1_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GV_AcCSM.CustomUnboundColumnData
        ' --- only process specific column ---
        If (e.Column.FieldName <> "DeliveryFee") Then Exit Sub
        If e.IsGetData Then
            ' e.ListSourceRowIndex is the row's position in the data source, not in the
            ' Amount-sorted view, so the backing list must follow the order the master rows were
            ' imported in.
            e.Value = unboundDeliveryFeeArrayList(e.ListSourceRowIndex)
        End If

        ' --- data post ---
        If e.IsSetData Then
            ' --- save into backing list ---
            unboundDeliveryFeeArrayList(e.ListSourceRowIndex) = e.Value

            ' --- calculate and update label ---
            Dim totalFee As Decimal = CalculateTotalDeliveryFee()
            lbl_TotalDeliveryFee.Text = "RM " & totalFee.ToString("F")
        End If
    End Sub

    Private Function CalculateTotalDeliveryFee() As Decimal
        ' Every element must be a boxed Decimal, or the typed ToArray throws; fees of 5.50, 0 and
        ' 3.20 sum to 8.70 and show as "RM 8.70".
        Dim numericList() As Decimal = unboundDeliveryFeeArrayList.ToArray(GetType(Decimal))
        Return numericList.Sum()
    End Function

    Private Sub GV_AcCSM_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles GV_AcCSM.ShowingEditor
        ' --- setting parameters ---
        Dim focusedRowHandle As Integer = GV_AcCSM.FocusedRowHandle

        Dim documentStatus As String = GV_AcCSM.GetRowCellValue(focusedRowHandle, "Status").ToString

        ' --- delivery fee column only allows change if the document is not completed ---
        If (GV_AcCSM.FocusedColumn.FieldName = "DeliveryFee") AndAlso documentStatus = "C" Then e.Cancel = True
    End Sub

    Private Sub btn_SaveRecord_Click(sender As Object, e As EventArgs) Handles btn_SaveRecord.Click
        ' ---------------------------------------------
        '  NOTE: NOW THE DATASET IS SENDING TO SERVER
        ' ---------------------------------------------
        FuncLib.ShowWaitDialog("Saving detail record into database...", False, "")
        Try
            SaveRecordIntoAcCSD()
        Catch ex As Exception
            FuncLib.CatchError("97200", "Unable to Save detail record.", ex.ToString)
        End Try
        FuncLib.CloseWaitDialog(Me)
        ' Runs after a failure too, leaving IsSaveAcCSDRecord False and TotalDeliveryFee at
        ' whatever was set before the error.
        Close()
    End Sub

    Private Sub SaveRecordIntoAcCSD()
        ' --- create and send into controller to insert record into sales (accsd datatable) ---
        Dim insertIntoAcCSDController As New InsertIntoAcCSD_Controller

        ' --- checking if frmMain is idle and can process add record ---
        ' undo (if frmMain is not IDLE)
        If Not insertIntoAcCSDController.CheckIfFrmMainHasSales Then
            ' frmMain already holds detail rows, so nothing is added, IsSaveAcCSDRecord stays
            ' False and the caller closes the form.
            Exit Sub
        End If

        ' --- processing on GRID datarow ---
        Dim i As Integer = 0
        Dim totalFee As Decimal = 0
        ' Row handles 0, 1, 2... follow the sorted view, and the loop ends at the first handle
        ' that is not a valid row.
        Do While GV_AcCSM.IsValidRowHandle(i)
            Dim colStatus As GridColumn = GV_AcCSM.Columns("Status")
            Dim documentStatus As String = GV_AcCSM.GetRowCellValue(i, colStatus)

            ' --- only hold bill can insert delivery fee ---
            If documentStatus = "C" Then
                i += 1
                Continue Do
            End If

            ' --- extract information ---
            Dim colDocumentNo As GridColumn = GV_AcCSM.Columns("DocumentNo")
            Dim documentNo As String = GV_AcCSM.GetRowCellValue(i, colDocumentNo)

            Dim colDeliveryFee As GridColumn = GV_AcCSM.Columns("DeliveryFee")
            ' Reading the unbound column goes through CustomUnboundColumnData, so a held bill
            ' whose fee was never edited comes back as 0 and still gets a shipping line.
            Dim deliveryFee As Decimal = GV_AcCSM.GetRowCellValue(i, colDeliveryFee)

            ' --- add delivery fee to running total ---
            totalFee += deliveryFee

            ' --- save record into AcCSM and AcCSD - the master tables ---
            insertIntoAcCSDController.AddAcCSDRecord(documentNo, deliveryFee)

            i += 1
        Loop

        ' --- set record ---
        _totalDeliveryFee = totalFee

        ' --- commit ---
        CommitDeliveryFeeRecord()

        ' --- completed ---
        FuncLib.ShowWaitDialog("Delivery Detail Record inserted", True, "")
    End Sub

    ''' <summary>
    ''' Set only by CommitDeliveryFeeRecord, so a caller can tell whether the fees were stored.
    ''' </summary>
    Private _IsSaveAcCSDRecord As Boolean
    Public Property IsSaveAcCSDRecord As Boolean
        Get
            Return _IsSaveAcCSDRecord
        End Get
        Set(value As Boolean)
            _IsSaveAcCSDRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Sum of the fees for held bills only, and 0 until a save gets through the loop.
    ''' </summary>
    Private _totalDeliveryFee As Decimal
    Public ReadOnly Property TotalDeliveryFee As Decimal
        Get
            Return _totalDeliveryFee
        End Get
    End Property

    ''' <summary>
    ''' Saves frmMain's tables once more, then clears them through UndoNewSales so frmMain is left
    ''' with no sale.
    ''' </summary>
    Public Sub CommitDeliveryFeeRecord()
        Dim insertIntoAcCSDController As New InsertIntoAcCSD_Controller
        ' --- save into database - the database in frmMain ---
        insertIntoAcCSDController.SaveMainAcCSMCSD_RecordToDatabase()

        ' --- cleaning ---
        insertIntoAcCSDController.ClearMainDataTables()

        ' --- set flag ---
        IsSaveAcCSDRecord = True
    End Sub

    Public Sub UndoDeliveryFeeRecord()
        frmMain.UndoNewSales()
    End Sub

    Private Class InsertIntoAcCSD_Controller
        Public Sub AddAcCSDRecord(documentNo As String, deliveryFee As Decimal)
            '   1) insert into AcCSD, AcCSM
            '   2) create new sales
            '   3) save into database

            ' --- set parent frmMain datatables "documentNo" ---
            SetFrmMainDataTables(documentNo)

            ' --- add delivery record ---
            AddShippingRecord(documentNo, deliveryFee)
        End Sub

        Private Sub AddShippingRecord(documentNo As String, deliveryFee As Decimal)
            ' ----------------------------------------------------------------------------------------------
            '   reference from frmPopupDeliveryShippingSetting - function: SetShippingOrderLineIntoAcCSD
            ' ----------------------------------------------------------------------------------------------

            ' --- extracting shipping item information ---
            Dim shippingItemBarCode As String = GetShippingBarcode()

            ' --- create promotion manager ---
            If frmMain.FPOSPromotionManager Is Nothing Then
                frmMain.FPOSPromotionManager = New POSPromotionManager(Date.Now, False, "'")
            End If

            ' --- adding shipping line item into grid ---
            ' ref: SetShippingOrderLineIntoAcCSD
            frmMainSetItem(shippingItemBarCode)

            ' --- getting row ---
            Dim shippingDetailRow As DataRow = GetLalamoveShippingDetailRow(shippingItemBarCode)
            ' The fee is written to both price fields before CalAllDetail, so the recalculated
            ' line uses it.
            shippingDetailRow("PriceInput") = deliveryFee
            shippingDetailRow("PromoPrice") = deliveryFee

            ' --- update (ref: AddNewDetail, ModifyDetailAtRow) ----
            frmMain.CalAllDetail()

            ' --- save record ---
            SaveMainAcCSMCSD_RecordToDatabase()
        End Sub

        Private Shared Sub frmMainSetItem(lalamoveShippingBarcode As String)
            frmMain.bIsLalamoveSetItem = True       ' --- IMPORTANT because somehow frmMain.SetItem will check the boolean and set DeliveryFee accordingly to it.
            frmMain.SetItem(lalamoveShippingBarcode, 1D)
            ' Reset straight away so that later SetItem calls elsewhere do not take the
            ' delivery-fee path.
            frmMain.bIsLalamoveSetItem = False
        End Sub

        Public Sub SaveMainAcCSMCSD_RecordToDatabase()
            ' --- saving frmMain dataset table ---
            frmMain.AcCSMTableAdapter.Update(frmMain.FNBDataSet.AcCSM)
            frmMain.AcCSDTableAdapter.Update(frmMain.FNBDataSet.AcCSD)
        End Sub

        Private Function GetLalamoveShippingDetailRow(shippingBarcode As String) As DataRow
            ' --- extract from the accsd (frmMain) where the accsd barcode is the lalamove's ---
            Dim AcCSD As FNBDataSet.AcCSDDataTable = frmMain.FNBDataSet.AcCSD
            ' Stays Nothing when no frmMain detail row has the barcode.
            Dim lalamoveShippingDetailRow As DataRow = Nothing
            For Each detailRow As FNBDataSet.AcCSDRow In AcCSD
                ' If more than one detail row carries the shipping barcode, the last one in table
                ' order is returned and gets the fee.
                If detailRow(AcCSD.BarCodeColumn).Equals(shippingBarcode) Then
                    lalamoveShippingDetailRow = detailRow
                End If
            Next
            Return lalamoveShippingDetailRow
        End Function

        Private Function GetShippingBarcode() As String
            Dim sysSettingTableAdapter As New SysSettingTableAdapter
            Dim sysSettingDT As HomeDeliveryServiceDataSet.SysSettingDataTable = sysSettingTableAdapter.GetData
            Dim shippingBarcode As String = String.Empty
            If sysSettingDT.Rows.Count > 0 Then
                Dim sysSettingRow As HomeDeliveryServiceDataSet.SysSettingRow = sysSettingDT.Rows(0)
                Dim acStockIDShipping As String = sysSettingRow(sysSettingDT.AcStockIDShippingColumn)
                Dim acStockUOMIDShipping As String = sysSettingRow(sysSettingDT.AcStockUOMIDShippingColumn)

                ' --- fetching barcode ---
                Dim acStkAllTA As New AcStkAllTableAdapter
                Dim acStkAll As LalamoveDataSet.AcStkAllDataTable = acStkAllTA.GetDataByStockIDByUOM(acStockIDShipping, acStockUOMIDShipping)
                If acStkAll.Rows.Count > 0 Then
                    Dim shippingBarcodeTmp As String = acStkAll.Rows(0)(acStkAll.BarCodeColumn).ToString
                    shippingBarcode = shippingBarcodeTmp
                End If
            Else
                ' A missing settings row throws, but a shipping stock with no barcode returns an
                ' empty string.
                Throw New Data.DataException("No shipping setting exist. Rows count 0.")
            End If

            Return shippingBarcode
        End Function

        Private Shared Sub SetFrmMainDataTables(documentNo As String)

            ' --- fetch and transfer data ---
            frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, documentNo)
            frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, documentNo)
            frmMain.TAAccsdStockRemark.Fill(frmMain.FNBDataSet.AcCSDStockRemark, documentNo)
            frmMain.TAAccsdSerial.Fill(frmMain.FNBDataSet.AcCSDSerial, documentNo)

        End Sub

        Public Sub ClearMainDataTables()
            ' --- clean up ---
            frmMain.UndoNewSales()
        End Sub

        Public Function CheckIfFrmMainHasSales() As Boolean
            ' Any detail row in frmMain means a transaction is in progress, and it would be mixed
            ' with the bill being loaded.
            If frmMain.FNBDataSet.AcCSD.Count > 0 Then
                FuncLib.ShowWaitDialog("Please Hold or Undo the Current Transaction before Retrieve Sale.", True, "")
                Return False
            Else
                Return True
            End If
        End Function
    End Class

End Class
