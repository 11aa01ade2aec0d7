' Marks a quoted delivery total up by a fixed percent, rounds it up to a whole unit, splits it
' across a set of sales documents as editable fees, and on save writes each fee into its sale as a
' shipping line item. The constructor loads each document's master and detail rows into the form's
' own dataset and builds a fee list parallel to the grid rows, which the unbound DeliveryFee
' column reads and writes. Saving works through the main form's shared dataset, one document at a
' time, and clears that dataset before and after. Cancelling or a failed save also clears it.
' TotalDeliveryFee, DocNo_CustomerFee_Dictionary and IsSaveAcCSDRecord are public for reading
' after the form closes.
Imports System.ComponentModel

Public Class frmPopupLalamoveInsertDeliveryFee
	''' <summary>
	''' Applied to the quoted fee before rounding up, and also shown in the mark-up label caption.
	''' </summary>
	Private Const MARK_UP_PERCENT As Integer = 5

	''' <summary>
	''' Must be set before Init_ImportDataRowsIntoAcCSM runs, because the fee split divides this
	''' value.
	''' </summary>
	Private _markupRoundedUpCost As Decimal
	Private _DocumentNoDataRows() As DataRow
	''' <summary>
	''' Holds one Decimal per grid row, indexed by list source row index, and backs both the unbound
	''' DeliveryFee column and the displayed total.
	''' </summary>
	Private unboundDeliveryFeeArrayList As ArrayList = New ArrayList()
	Private _TotalQuotedFee As Decimal
	''' <summary>
	''' Becomes True only at the end of CommitDeliveryFeeRecord, so it stays False on cancel, a
	''' declined confirmation or a failed save.
	''' </summary>
	Public Property IsSaveAcCSDRecord As Boolean

	Private _totalDeliveryFee As Decimal
	''' <summary>
	''' Sums only the rows actually saved, skipping "C" rows, so it can be lower than the total
	''' label shown while editing.
	''' </summary>
	Public ReadOnly Property TotalDeliveryFee As Decimal
		Get
			Return _totalDeliveryFee
		End Get
	End Property

	''' <summary>
	''' Rebuilt on each save with every saved document number and its fee; Dictionary.Add throws if
	''' the same document number appears twice.
	''' </summary>
	Public Property DocNo_CustomerFee_Dictionary As Generic.Dictionary(Of String, Decimal)

	Public Sub New(ByVal DocumentNoDataRows() As DataRow, TotalQuotedFee As Decimal)
		' This call is required by the designer.
		InitializeComponent()

		Dim deliveryCostMarkupCalculator = New LalamoveDeliveryCostMarkup_Calculator()
		' For example, a quote of 47.30 becomes 47.30 × 1.05 = 49.665, rounded up to 50.
		Dim MarkupRoundedUp = deliveryCostMarkupCalculator.Calculate_RoundedUp_MarkUpCost(TotalQuotedFee, MARK_UP_PERCENT)
		_markupRoundedUpCost = MarkupRoundedUp

		Me._DocumentNoDataRows = DocumentNoDataRows
		' Runs after the mark-up is computed, since the per-bill fee split inside depends on it.
		Init_ImportDataRowsIntoAcCSM(DocumentNoDataRows)
		Me._TotalQuotedFee = TotalQuotedFee

		If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
	End Sub
	Sub LoadCustomTheme()
		Me.pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
		Me.btn_SaveRecord.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
		Me.btnCancel.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
	End Sub
	Public Sub form_Shown() Handles Me.Shown
		Dim MoneyFormat = "RM {0}"
		lbl_TotalQuotationFeeAmount.Text = String.Format(MoneyFormat, _TotalQuotedFee.ToString())
		lbl_DeliveryCostMarkedUp.Text = String.Format(MoneyFormat, _markupRoundedUpCost.ToString())

		Me.lbl_MarkUpLabel.Text = String.Format("Total after marked up ({0}%):", MARK_UP_PERCENT.ToString())
		DisplayTotalDeliveryFee()
	End Sub

	Private Sub Init_ImportDataRowsIntoAcCSM(ByVal documentNoDataRows() As DataRow)
		For Each dataRow In documentNoDataRows
			Dim documentNo As String = dataRow("DocumentNo").ToString()

			Dim acCSMTA As New LalamoveDataSetTableAdapters.AcCSMTableAdapter
			Dim acCSMTable As LalamoveDataSet.AcCSMDataTable = acCSMTA.GetDataByDocNo(documentNo)

			Dim acCSDTA As New LalamoveDataSetTableAdapters.AcCSDTableAdapter
			Dim acCSDTable = acCSDTA.GetDataByDocNo(documentNo)

			acCSMTable.CopyToDataTable(Me.LalamoveDS.AcCSM, LoadOption.OverwriteChanges)
			acCSDTable.CopyToDataTable(Me.LalamoveDS.AcCSD, LoadOption.OverwriteChanges)


			' Every bill starts with an even share of the marked-up total, rounded to the cent,
			' and the last bill takes the remainder so the starting total matches. The list must get
			' exactly one entry per AcCSM row copied, in the same order, or fees land on the wrong
			' bill.
			Dim billCount As Integer = documentNoDataRows.Length
			' For example, 10 over 3 bills gives 3.33, 3.33 and then 10 − 6.66 = 3.34. Decimal
			' Math.Round rounds exact midpoints to even. With no rows the loop never runs, so
			' there is no division by zero.
			Dim feeShare As Decimal = Math.Round(_markupRoundedUpCost / billCount, 2)
			' The list grows by one each pass, so this holds only on the final pass.
			If unboundDeliveryFeeArrayList.Count = billCount - 1 Then feeShare = _markupRoundedUpCost - feeShare * (billCount - 1)
			unboundDeliveryFeeArrayList.Add(feeShare)
		Next
	End Sub
#Region "Events"
	Private Sub frm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		Select Case e.KeyCode
			Case Keys.Escape : Me.Close()
		End Select
	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

		' Discards whatever the main form's sale currently holds.
		UndoDeliveryFeeRecord()

		Me.Close()
	End Sub

	Private Sub gridView1_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GV_AcCSM.CustomUnboundColumnData
		If e.Column.FieldName = "DeliveryFee" Then
			If e.IsGetData Then
				' The fee is looked up by list source row rather than by visible row, so sorting
				' the grid keeps each fee on its own document.
				e.Value = unboundDeliveryFeeArrayList(e.ListSourceRowIndex)
			End If
			If e.IsSetData Then
				' Stores the edited value and refreshes the total label at once.
				unboundDeliveryFeeArrayList(e.ListSourceRowIndex) = CDec(e.Value)
				DisplayTotalDeliveryFee()

			End If
		End If
	End Sub


	''' <summary>
	''' Avoid enable delivery fee input when status = 'C'
	''' </summary>
	Private Sub GV_AcCSM_ShowingEditor(sender As Object, e As CancelEventArgs) Handles GV_AcCSM.ShowingEditor
		Dim focusedRowHandle = Me.GV_AcCSM.FocusedRowHandle
		Dim rowStatus = GV_AcCSM.GetRowCellValue(focusedRowHandle, "Status").ToString()
		' Blocks only the DeliveryFee cell of "C" rows. Those rows keep their starting share in
		' the list and in the label total, but the save skips them.
		If Me.GV_AcCSM.FocusedColumn.FieldName = "DeliveryFee" AndAlso rowStatus = "C" Then
			e.Cancel = True
		End If

	End Sub

	Private Sub btn_SaveRecord_Click(sender As Object, e As EventArgs) Handles btn_SaveRecord.Click
		FuncLib.ShowWaitDialog("Saving detail record into databaase...", False, "")

		' If the save returns early because the user declined, Close still runs, so the form
		' closes with nothing saved.
		Try
			SaveRecordIntoAcCSD()
			Me.Close()

		Catch ex As Exception
			Dim ErrMsg As String = "Unable to Save detail record.Unable to save shipping record into detail record." & vbNewLine & vbNewLine & ex.ToString
			FuncLib.CatchError("97200", "Unable to Save detail record.", ex.ToString)
			' Clears main-form tables that a failed save left partly filled.
			UndoDeliveryFeeRecord()
		Finally
			FuncLib.CloseWaitDialog(Me)
		End Try

	End Sub

#End Region

	Private Sub DisplayTotalDeliveryFee()
		Dim totalDeliveryFee = Me.CalculateTotalDeliveryFee()

		Me.lbl_TotalDeliveryFee.Text = "RM " + totalDeliveryFee.ToString("F")
	End Sub

	Private Function CalculateTotalDeliveryFee() As Decimal
		' The cast requires every element to be Decimal; the list only receives Decimals from the
		' initial split and CDec.
		Dim Decimals As Decimal() = DirectCast(unboundDeliveryFeeArrayList.ToArray(GetType(Decimal)), Decimal())
		Return Decimals.Sum()
	End Function

	Private Sub SaveRecordIntoAcCSD()
		Dim insertIntoAcCSD_Controller = New InsertIntoAcCSD_Controller()

		If insertIntoAcCSD_Controller.CheckIfFrmMainHasSalesAndWantedToContinue() = False Then Exit Sub

		' Clears the main sale so that each document's Fill starts from that document's own data.
		frmMain.UndoNewSales()

		DocNo_CustomerFee_Dictionary = New Generic.Dictionary(Of String, Decimal)
		Dim rowIndex = 0

		Dim totalDeliveryFee As Decimal = 0
		' Walks row handles from 0 upward until the grid reports an invalid handle.
		While Me.GV_AcCSM.IsValidRowHandle(rowIndex)
			Dim statusColumn = GV_AcCSM.Columns("Status")
			Dim rowStatus As String = GV_AcCSM.GetRowCellValue(rowIndex, statusColumn)
			If rowStatus = "C" Then
				rowIndex += 1
				Continue While
			End If
			Dim colDocumentNo = GV_AcCSM.Columns("DocumentNo")
			Dim RowDocNo As String = GV_AcCSM.GetRowCellValue(rowIndex, colDocumentNo)

			Dim colDeliveryFee = GV_AcCSM.Columns("DeliveryFee")
			Dim deliveryFee As Decimal = GV_AcCSM.GetRowCellValue(rowIndex, colDeliveryFee)
			totalDeliveryFee = Decimal.Add(totalDeliveryFee, deliveryFee)

			' Each call loads the document into the main form, prices its shipping line and writes
			' it to the database, so earlier documents stay saved if a later one throws.
			insertIntoAcCSD_Controller.AddAcCSDRecord(RowDocNo, deliveryFee)

			'DOC NO Lookup by Dictionary
			DocNo_CustomerFee_Dictionary.Add(RowDocNo, deliveryFee)

			rowIndex += 1
		End While

		_totalDeliveryFee = totalDeliveryFee
		CommitDeliveryFeeRecord()

		FuncLib.ShowWaitDialog("Delivery Detail Record inserted", True, "")
	End Sub

	Public Sub CommitDeliveryFeeRecord()
		Dim insertIntoAcCSD_Controller = New InsertIntoAcCSD_Controller()
		insertIntoAcCSD_Controller.SaveMainAcCSMCSD_RecordToDatabase()
		insertIntoAcCSD_Controller.ClearMainDataTables()

		IsSaveAcCSDRecord = True
	End Sub

	Public Sub UndoDeliveryFeeRecord()
		frmMain.UndoNewSales()
	End Sub

	Private Class InsertIntoAcCSD_Controller
		Public Sub AddAcCSDRecord(ByVal documentNo As String, ByVal deliveryFee As Decimal)
			SetFrmMainDataTables(documentNo)
			AddLalamoveShippingRecord(documentNo, deliveryFee)

		End Sub

		Private Sub AddLalamoveShippingRecord(ByVal documentNo As String, ByVal deliveryFee As Decimal)
			Dim lalamoveShippingBarcode As String = GetLalamoveShippingBarcode()

			If frmMain.FPOSPromotionManager Is Nothing Then frmMain.FPOSPromotionManager = New POSPromotionManager(DateTime.Now, False, "'")

			Dim standardRow As DataRow = GetLalamoveShippingDetailRow(lalamoveShippingBarcode)

			' Reuses an existing shipping line, so saving again updates its price instead of
			' adding a second line.
			If standardRow Is Nothing Then
				frmMainSetItem(lalamoveShippingBarcode)
				standardRow = GetLalamoveShippingDetailRow(lalamoveShippingBarcode)
			End If

			' If SetItem could not add the item, standardRow is still Nothing and this line
			' throws; the save handler catches the exception and undoes.
			standardRow.Item("PriceInput") = deliveryFee
			standardRow.Item("PromoPrice") = deliveryFee
			standardRow.Item("ItemPriceDefault") = deliveryFee
			standardRow.Item("POSPrice") = deliveryFee

			' Recalculates the main form's detail totals after the price change, before the rows
			' are written.
			frmMain.CalAllDetail()
			SaveMainAcCSMCSD_RecordToDatabase()
		End Sub

		'If the POS doesn't exist the LalamoveShippingBarcode then the item won't set success.
		Private Shared Sub frmMainSetItem(ByVal lalamoveShippingBarcode As String)
			' The flag is raised only around this SetItem call and lowered right after.
			frmMain.bIsLalamoveSetItem = True
			frmMain.SetItem(lalamoveShippingBarcode, 1)
			frmMain.bIsLalamoveSetItem = False
		End Sub

		Public Sub SaveMainAcCSMCSD_RecordToDatabase()
			frmMain.AcCSMTableAdapter.Update(frmMain.FNBDataSet.AcCSM)
			frmMain.AcCSDTableAdapter.Update(frmMain.FNBDataSet.AcCSD)
		End Sub

		Private Function GetLalamoveShippingDetailRow(ByVal lalamoveShippingBarcode As String) As DataRow
			Dim acCSDTable As FNBDataSet.AcCSDDataTable = frmMain.FNBDataSet.AcCSD

			Dim standardRow As DataRow = Nothing

			For Each acCSDRow As FNBDataSet.AcCSDRow In acCSDTable

				' Equals on the boxed cell value matches only an identical string; a DBNull or
				' differently cased barcode does not match.
				If acCSDRow.Item(acCSDTable.BarCodeColumn).Equals(lalamoveShippingBarcode) Then
					standardRow = acCSDRow
					Exit For
				End If
			Next
			Return standardRow
		End Function

		Private Function GetLalamoveShippingBarcode() As String
			Dim acLalamoveAPISettingTA = New TouchFNB.LalamoveDataSetTableAdapters.AcLalamoveAPISettingTableAdapter

			'Get Lalamove API Setting to get the Lalamove API
			Dim acLalamoveAPISettingTable As TouchFNB.LalamoveDataSet.AcLalamoveAPISettingDataTable = acLalamoveAPISettingTA.GetData

			Dim lalamoveShippingBarcode As String = String.Empty
			' With no settings row a DataException is thrown. When the stock lookup finds nothing,
			' the barcode is returned empty and no detail row will match it.
			If acLalamoveAPISettingTable.Rows.Count > 0 Then
				Dim acLalamoveAPISettingRow As TouchFNB.LalamoveDataSet.AcLalamoveAPISettingRow = acLalamoveAPISettingTable.Rows(0)

				Dim acStockIDShipping As String = acLalamoveAPISettingRow(acLalamoveAPISettingTable.AcStockIDShippingColumn)
				Dim acStockUOMIDShipping As String = acLalamoveAPISettingRow(acLalamoveAPISettingTable.AcStockUOMIDShippingColumn)

				Dim acStkAllTA As New TouchFNB.LalamoveDataSetTableAdapters.AcStkAllTableAdapter
				Dim acStkAllTable As TouchFNB.LalamoveDataSet.AcStkAllDataTable = acStkAllTA.GetDataByStockIDByUOM(acStockIDShipping, acStockUOMIDShipping)

				If acStkAllTable.Rows.Count > 0 Then
					Dim lalamoveShippingBarcodeValue As String = acStkAllTable.Rows(0).Item(acStkAllTable.BarCodeColumn).ToString
					lalamoveShippingBarcode = lalamoveShippingBarcodeValue
				End If
			Else
				Throw New DataException("No lalamove setting exist. Rows count 0.")
			End If

			Return lalamoveShippingBarcode
		End Function

		Private Shared Sub SetFrmMainDataTables(ByVal documentNo As String)
			' Loads the master, detail, stock remark and serial tables for this one document.
			frmMain.AcCSMTableAdapter.Fill(frmMain.FNBDataSet.AcCSM, documentNo)
			frmMain.AcCSDTableAdapter.Fill(frmMain.FNBDataSet.AcCSD, documentNo)
			frmMain.TAAccsdStockRemark.Fill(frmMain.FNBDataSet.AcCSDStockRemark, documentNo)
			frmMain.TAAccsdSerial.Fill(frmMain.FNBDataSet.AcCSDSerial, documentNo)
		End Sub

		Public Sub ClearMainDataTables()
			frmMain.UndoNewSales()
		End Sub

		Public Function CheckIfFrmMainHasSalesAndWantedToContinue() As Boolean
			' An empty detail table means nothing would be lost, so no prompt is shown.
			If frmMain.FNBDataSet.AcCSD.Count <= 0 Then Return True

			Dim continueDialogLogic As System.Windows.Forms.DialogResult = FuncLib.ShowConfirmDialog("There is sales in main sales, continue will undo the sales. Do you wish to continue?")

			' Only Yes continues; No or closing the dialog returns False.
			Return continueDialogLogic = System.Windows.Forms.DialogResult.Yes
		End Function
	End Class
	Public Class LalamoveDeliveryCostMarkup_Calculator
		Public Function Calculate_RoundedUp_MarkUpCost(ByVal originalQuotedDeliveryCost As Decimal, ByVal markUpPercent As Integer) As Decimal
			Dim originalCost As Decimal = originalQuotedDeliveryCost
			' Integer division with / gives the Double 0.05, which is then converted to Decimal.
			Dim markUpDecimal As Decimal = markUpPercent / 100
			Dim markupCost As Decimal = originalCost * (1 + markUpDecimal)
			' Rounds up to the next whole unit, e.g. 20 × 1.05 = 21.00 stays 21, while 49.665
			' becomes 50.
			Return Math.Ceiling(markupCost)
		End Function
	End Class

	Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub
End Class
