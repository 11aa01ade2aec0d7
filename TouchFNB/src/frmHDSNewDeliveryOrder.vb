' A form for building a delivery order: the user picks documents from a grid, chooses a vendor,
' enters a reference and a remark, and saves. On load, the AcCSM table is filled through a
' stored-procedure query and trimmed of rows whose Status starts with "O". Place Order passes the
' form to a nested controller. The controller reads the selected document numbers and the editor
' values, then inserts a master row followed by one row per document, all under a single new GUID.
' If any step throws, it deletes the rows carrying that GUID and rethrows the error as a
' DataException, which the button handler reports.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

Public Class frmHDSNewDeliveryOrder
    ''' <summary>
    ''' This list is the lookup's DataSource itself, so entries appended in ProcessNewValue appear
    ''' in the dropdown for the life of the form.
    ''' </summary>
    Private _VendorList As New List(Of String)
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' This must follow InitializeComponent because it uses LookUpEdit_VendorList.
        InitializedVendorList()
        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then LoadCustomTheme()
    End Sub
    Sub LoadCustomTheme()
        pnlTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        TableLayout_MainRoot.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        ToolStripWait.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub
    Private Sub InitializedVendorList()
        _VendorList.AddRange(New String() {"Borzo", "City-Link", "DHL", "GDex", "Grab", "Morefun", "MXpress", "Setel Express", "SF Express", "Staff", "Others"})
        LookUpEdit_VendorList.Properties.DataSource = _VendorList
        LookUpEdit_VendorList.Properties.PopulateColumns()
    End Sub
    Sub form_Load() Handles MyBase.Load
        Dim adaptor As New LalamoveDataSetTableAdapters.AcCSMTableAdapter
        ' The "%" argument goes straight to the query as its parameter value.
        adaptor.FillBy_SP_pfDeliveryGetDocumentNoDeliverySelection(LalamoveDS.AcCSM, "%")

        'Remove the orders whose Status begins with O (Ordered)
        Dim drDeliverOrderArray = LalamoveDS.AcCSM.Where(Function(dr)
                                                             Dim sStatus = dr.Item("Status").ToString()
                                                             Return sStatus.Length > 0 AndAlso sStatus(0) = "O"
                                                         End Function).ToArray()

        ' Rows are removed from a materialized array, not from the live table query, because
        ' removing rows while enumerating the table would break the enumeration.
        For Each drToRemove In drDeliverOrderArray
            LalamoveDS.AcCSM.Rows.Remove(drToRemove)
        Next

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frm_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.[Escape]
                Me.Close()
                Return
        End Select
    End Sub

    Private Sub LookUpEdit_VendorList_ProcessNewValue(sender As Object, e As ProcessNewValueEventArgs) Handles LookUpEdit_VendorList.ProcessNewValue
        ' Empty text is ignored, and e.Handled is set only when the user answers Yes.
        If CStr(e.DisplayValue) <> String.Empty Then
            Dim btn As DialogResult = MessageBox.Show(Me, ("Add the '" + e.DisplayValue.ToString() + "' entry to the list?"), "Confirm",
                                                          MessageBoxButtons.YesNo)
            If btn = Windows.Forms.DialogResult.Yes Then
                ' The cast returns the same _VendorList instance, so the added vendor is not saved
                ' anywhere beyond this form.
                Dim items As List(Of String) = TryCast(TryCast(sender, LookUpEdit).Properties.DataSource, List(Of String))
                items.Add(CStr(e.DisplayValue))
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Finally block closes the wait dialog on both success and failure. Only DataException is
    ''' caught here, which is the type the controller wraps its failures in.
    ''' </summary>
    Private Sub btnPlaceOrder_Click(sender As Object, e As EventArgs) Handles btnPlaceOrder.Click
        Dim poCon As New frmHDSNewDeliveryOrder_PlaceOrder_Controller()
        Try
            ShowWaitDialog("Saving into Database...", False, "")
            poCon.InsertRecordIntoDatabase(Me)

            ShowWaitDialog("Delivery saved.", True, "")
            Me.Close()
        Catch ex As DataException
            CatchError(97300, "Failed to save record", ex.ToString())
        Finally
            CloseWaitDialog(Me)
        End Try
    End Sub

    ''' <summary>
    ''' Selected grid row handles are mapped back to data rows to read DocumentNo. With nothing
    ''' selected the array is empty, and no document rows are inserted.
    ''' </summary>
    Private Function GetGridViewSelectedDocNoArray() As String()
        Dim result As New List(Of String)()
        Dim selectedDocRowIndexArray = Me.GV_AcCSM.GetSelectedRows()
        For Each docRowIndex In selectedDocRowIndexArray
            Dim DoRow = Me.GV_AcCSM.GetDataRow(docRowIndex)
            result.Add(CStr(DoRow("DocumentNo")))
        Next
        Return result.ToArray()
    End Function


    ''' <summary>
    ''' It is nested so it can reach the form's private members and controls.
    ''' </summary>
    Private Class frmHDSNewDeliveryOrder_PlaceOrder_Controller
        Public Sub New()

        End Sub

        Public Sub InsertRecordIntoDatabase(frm As frmHDSNewDeliveryOrder)
            ' This GUID links the master row to its document rows and is the key
            ' DeleteDirtyRecords uses.
            Dim newGUID = Guid.NewGuid()
            Dim docNoArray As String() = frm.GetGridViewSelectedDocNoArray()
            ' Convert.ToString turns a Nothing EditValue into an empty string, so Trim does not
            ' fail when no vendor is chosen.
            Dim vendorName = Convert.ToString(frm.LookUpEdit_VendorList.EditValue).Trim()
            Dim refNo = frm.txt_RefNo.Text.Trim()
            Dim remark = frm.memo_Remark.Text.Trim()
            Try
                InsertIntoOrderM(newGUID, vendorName, refNo, remark)
                InsertIntoDocNo(newGUID, docNoArray)
                UpdateMovedInLalamove(docNoArray)
            Catch ex As Exception
                DeleteDirtyRecords(newGUID)
                Throw New DataException("Failed to insert record into database, see detail.", ex)
            End Try
        End Sub
        Private Sub UpdateMovedInLalamove(docNoArray As String())
        End Sub
        ''' <summary>
        ''' The deletes match by GUID, so they apply whether the failure came after the master
        ''' insert or partway through the document rows.
        ''' </summary>
        Private Sub DeleteDirtyRecords(newGUID As Guid)
            Dim poAdapt As New NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceOrderMTableAdapter
            poAdapt.DeleteByGUID(newGUID)
            Dim docAdapt As New NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceDocNoTableAdapter
            docAdapt.DeleteByGUID(newGUID)
        End Sub
        Private Sub InsertIntoDocNo(newGUID As Guid, docNoArray As String())
            Dim adapt As New NewHomeDeliveryServiceDataSetTableAdapters.AcHomeDeliveryServiceDocNoTableAdapter
            For Each docNo In docNoArray
                ' Insert returns the affected row count. A value below 1 aborts the loop, and the
                ' caller's catch then removes the partial rows.
                Dim count = adapt.Insert(newGUID, docNo)
                If count < 1 Then Throw New DataException("Failed to insert Home Delivery Service's Document No record.")
            Next
        End Sub
        Public Sub InsertIntoOrderM(newGUID As Guid, vendorName As String, refNo As String, remark As String)
            Dim ds As New NewHomeDeliveryServiceDataSet
            ' The master insert goes through a dataset method rather than a table adapter, with
            ' the same rule that a count below 1 counts as failure.
            Dim count = ds.InsertHDSOrderM(newGUID, vendorName, refNo, remark)
            If count < 1 Then Throw New DataException("Failed to insert Home Delivery Service's master record.")
        End Sub


    End Class

End Class
