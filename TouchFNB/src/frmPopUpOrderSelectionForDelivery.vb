' Shows a full-screen-sized popup where the user picks delivery documents from a grid filled from
' the AcCSM and AcCSD tables. Documents passed to the constructor are copied into
' LalamoveDS_Selected and ticked in the grid once the form is shown. Confirming puts the selected
' grid rows in ConfirmedSelectedDocumentDataRows. Cancelling sets that property to Nothing.
Imports LalamoveAPI

Public Class frmPopUpOrderSelectionForDelivery

    '==================================== >> Properties Area << ==============================================================

    Property ConfirmedSelectedDocumentDataRows As DataRow()

#Region "Constructor"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            Call LoadCustomTheme()
        End If

    End Sub

    ''' <summary>
    ''' Each passed row goes in through ImportRow, so rows that belong to another table can still be
    ''' added. Passing Nothing leaves the selection empty. These rows are matched to grid rows by
    ''' DocumentNo only when the form is shown.
    ''' </summary>
    Sub New(initializedWithSelectedDocumentNo As DataRow())

        ' This call is required by the designer.
        InitializeComponent()

        If initializedWithSelectedDocumentNo IsNot Nothing Then
            For Each row In initializedWithSelectedDocumentNo
                LalamoveDS_Selected.AcCSM.ImportRow(row)
            Next
        End If

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            Call LoadCustomTheme()
        End If

    End Sub
#End Region

    Dim _SelectedDocumentNoList As New List(Of DataRow)

    Sub LoadCustomTheme()
        pnlTop.BackColor = GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btn_ConfirmOrder.Appearance.BackColor = GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCancel.Appearance.BackColor = GetThemeColor(ThemeLibrary.Coloring.CancelButton)

    End Sub

    Private Sub frmPopUpOrderSelectionForDelivery_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim screenWidth As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Dim screenHeight As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height

        'SetResponsive Popup
        Dim popupWidth As Integer = screenWidth * 0.9
        ' Each side is 90% of the primary screen; for example, 1920x1080 gives 1728x972. The
        ' Double is converted implicitly back to Integer.
        Dim popupHeight As Integer = screenHeight * 0.9
        Me.Size = New Size(popupWidth, popupHeight)

        'Center the form
        Me.CenterToScreen()

        ' The exception is rethrown unchanged, and Finally still closes the wait dialog, so a
        ' failed load never leaves it open.
        Try

            'Show loading message and fill data
            ShowWaitDialog("Loading Document selection...", False, "")

            Call FillDataByDocNo()
            ' This must run after the fill, because ticking looks up rows that are already in the
            ' grid.
            Call TickSelectedDocumentInLalamoveDS_Selected()

        Catch ex As Exception
            Throw

        Finally
            CloseWaitDialog(Me)
        End Try

        GV_AcCSM.BestFitColumns()

    End Sub

    ''' <summary>
    ''' For each preselected document, the visible grid rows are scanned and the first row with the
    ''' same DocumentNo is selected. A document with no match in the grid is silently skipped.
    ''' </summary>
    Private Sub TickSelectedDocumentInLalamoveDS_Selected()
        For Each row As LalamoveDataSet.AcCSMRow In LalamoveDS_Selected.AcCSM.Rows
            Dim documentNo As String = row.DocumentNo
            For i As Integer = 0 To GV_AcCSM.DataRowCount - 1
                If GV_AcCSM.GetRowCellValue(i, "DocumentNo").ToString = documentNo Then
                    GV_AcCSM.SelectRow(i)
                    Exit For
                End If
            Next
        Next
    End Sub

    Private Sub frmOnlineOrderPopup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Call CancelSelectionDialog()
        End Select

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Call CancelSelectionDialog()

    End Sub

    ''' <summary>
    ''' Choosing No returns and keeps the dialog open with the current selection.
    ''' </summary>
    Private Sub CancelSelectionDialog()

        Dim dr = ShowConfirmDialog("Are you sure you want to cancel?")
        If dr = DialogResult.Yes Then
            ConfirmedSelectedDocumentDataRows = Nothing
            Me.Close()
        Else
            Return
        End If

    End Sub

    ''' <summary>
    ''' With no rows selected, this stores an empty array rather than Nothing. That lets the caller
    ''' tell an empty confirm apart from a cancel.
    ''' </summary>
    Private Sub btn_ConfirmOrder_Click() Handles btn_ConfirmOrder.Click

        Dim selectedDR() As DataRow = GetSelectedSearchDataRowInGV_AcCSM()

        Dim tempList As List(Of DataRow) = New List(Of DataRow)
        For Each dr As DataRow In selectedDR
            tempList.Add(dr)
        Next
        ConfirmedSelectedDocumentDataRows = tempList.ToArray
        Me.Close()

    End Sub

    Private Function GetSelectedSearchDataRowInGV_AcCSM() As DataRow()

        Dim listDR As New List(Of DataRow)
        ' GetSelectedRows returns grid row handles, and GetDataRow maps each handle back to its
        ' underlying DataRow.
        Dim selectedRowsIndex As Integer() = GV_AcCSM.GetSelectedRows()
        For Each i In selectedRowsIndex
            Dim dr As DataRow = GV_AcCSM.GetDataRow(i)
            listDR.Add(dr)
        Next
        Return listDR.ToArray

    End Function

#Region "Populate"
    'Populate -------------------------------------------------

    Dim _QuotationParamAndResponse As GetQuotationParamAndResponse

    Private Sub FillDataByDocNo(Optional DocumentNoSearch As String = "")

        ' The search text is wrapped for a LIKE match; for example, "ABC" becomes "%ABC%". The
        ' same pattern is sent to both the header and detail adapters.
        DocumentNoSearch = String.Format("%{0}%", DocumentNoSearch)
        AcCSMTableAdapter.FillBy_SP_pfDeliveryGetDocumentNoDeliverySelection(LalamoveDS.AcCSM, DocumentNoSearch)
        AcCSDTableAdapter.FillByLikeDocNo_DocumentNoDeliverySelection(LalamoveDS.AcCSD, DocumentNoSearch)

    End Sub

#End Region

End Class
