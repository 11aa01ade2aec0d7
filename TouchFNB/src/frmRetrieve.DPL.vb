' Gathers open, deposit and quotation sales into one table, then pairs their document numbers with
' locally stored payment-link records and with callback records fetched through
' GalsaroDirectPaymentLinkCallbackPaymentStatusRepo. The public fetch functions build the combined
' sales table through GetAllOpenSalesDataTable, extract document numbers with GetDocumentNos and
' keep one record per document. AddDirectPaymentLinkResult takes a sales table and callback
' records, possibly from FetchOpenSalesWithDPLGalsaroRecords. It writes a display status into each
' row that has a local record. The status text comes from AcCSMRazerDirectPaymentLinkRepo, and
' every repository is built on frmLogin.ConnectionString.
Imports System.Windows.Forms
Imports SmartAccLibrary
Imports System.Data.SqlClient
Imports System.Drawing
Imports DevExpress.XtraGrid.Columns
''' <summary>
''' Collects open, deposit and quotation sales and matches them with local
''' AcCSMRazerDirectPaymentLink records and Galsaro callback records to show a payment-link status.
''' </summary>
Public Class frmRetrieve_DirectPaymentLinkHelper
    ''' <summary>
    ''' Must match the column name in LookUpDataSet.OpenSales, because AddDirectPaymentLinkResult
    ''' reads and writes cells by this name.
    ''' </summary>
    Const DPL_STATUS_COL_NAME As String = "DirectPaymentLinkStatus"
    Public Const ERROR_MESSAGE As String = "Unable to fetch PaymentLink Status."


#Region "Fetch CallBack Record Array Function"
    Public Function FetchOpenSalesWithDPLGalsaroRecords() As AcRazerDirectPaymentLinkCallback()
        ' Callback records are looked up only for document numbers present in the combined open,
        ' deposit and quotation sales.
        Dim allOpenSalesDT As LookUpDataSet.OpenSalesDataTable = GetAllOpenSalesDataTable()
        Return FetchGalsaroRecordAndAddintoList(allOpenSalesDT)
    End Function

    Public Function FetchOpenSalesWithLocalCSMRecords() As AcCSMRazerDirectPaymentLink()
        Dim currentList As New List(Of AcCSMRazerDirectPaymentLink)

        Dim allOpenSalesDT As LookUpDataSet.OpenSalesDataTable = GetAllOpenSalesDataTable()
        Return FetchAcCSMRazerRecordAndAddintoList(allOpenSalesDT)
    End Function

    ''' <summary>
    ''' Based on OpenSales Criteria
    ''' </summary>
    ''' <returns></returns>
    Private Function GetAllOpenSalesDataTable() As LookUpDataSet.OpenSalesDataTable
        ' Accumulates rows from all three queries; openSales is only a reusable staging table that
        ' is refilled for each query.
        Dim returnValDT As New LookUpDataSet.OpenSalesDataTable
        Dim tblAdapt As New LookUpDataSetTableAdapters.OpenSalesTableAdapter
        Dim openSales As New LookUpDataSet.OpenSalesDataTable

        tblAdapt.Fill(openSales)
        For Each row In openSales
            returnValDT.ImportRow(row)
        Next row
        ' Clearing before the next Fill keeps rows from the previous query from being imported a
        ' second time into the result.
        openSales.Clear()
        tblAdapt.FillByDeposit(openSales)
        For Each row In openSales
            returnValDT.ImportRow(row)
        Next row
        openSales.Clear()
        tblAdapt.FillByQuotation(openSales)
        For Each row In openSales
            returnValDT.ImportRow(row)
        Next

        Return returnValDT

    End Function

    ''' <summary>
    ''' When the repository returns Nothing, this gives an empty array rather than Nothing, so
    ''' callers can always loop over the result.
    ''' </summary>
    Private Function FetchGalsaroRecordAndAddintoList(openSales As LookUpDataSet.OpenSalesDataTable) As AcRazerDirectPaymentLinkCallback()
        Dim currentList As New List(Of AcRazerDirectPaymentLinkCallback)
        Dim DocumentNoArray() As String = GetDocumentNos(openSales)
        Dim dplRepo As New GalsaroDirectPaymentLinkCallbackPaymentStatusRepo

        Dim GalsaroRecords() As AcRazerDirectPaymentLinkCallback = dplRepo.GetCallbackRecordsFromGalsaroByOrderIDArray(DocumentNoArray)

        If GalsaroRecords Is Nothing Then
            Return currentList.ToArray
        End If

        ' Keeps only the first callback per orderid in repository order; for callbacks ordered A,
        ' A, B the result is A (the first one) and B.
        For Each currentGalsaroRecord In GalsaroRecords
            If currentList.Exists(Function(match) match.orderid = currentGalsaroRecord.orderid) Then
                Continue For
            End If
            currentList.Add(currentGalsaroRecord)
        Next
        Return currentList.ToArray
    End Function

    ''' <summary>
    ''' Fetch Latest Records of local AcCSMRazerDirectPaymentLink Table
    ''' </summary>
    ''' <param name="openSales"></param>
    ''' <returns></returns>
    Private Function FetchAcCSMRazerRecordAndAddintoList(openSales As LookUpDataSet.OpenSalesDataTable) As AcCSMRazerDirectPaymentLink()
        Dim currentList As New List(Of AcCSMRazerDirectPaymentLink)
        Dim DocumentNoArray() As String = GetDocumentNos(openSales)
        Dim csmRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)

        Dim csmRecords() As AcCSMRazerDirectPaymentLink = csmRepo.GetLatestRecordsByDocumentNoArray(DocumentNoArray)

        ' Keeps the first record returned for each DocumentNo, so any ordering the repository
        ' applies decides which record is kept.
        For Each currentCSMRecord In csmRecords
            If currentList.Exists(Function(match) match.DocumentNo = currentCSMRecord.DocumentNo) Then
                Continue For
            End If
            currentList.Add(currentCSMRecord)
        Next
        Return currentList.ToArray
    End Function
#End Region

    ''' <summary>
    ''' Add PaymentLinkResult to OpenSales Datatable
    ''' </summary>
    ''' <param name="OpenSalesDT">Current OpenSales DataTable</param>
    ''' <param name="_GalsaroDPLRecords">Array of Callback Records of Galsaro DirectPaymentLink</param>
    ''' <returns>DataTable with Added new Column for PaymentLink Result</returns>
    Public Function AddDirectPaymentLinkResult(ByVal OpenSalesDT As LookUpDataSet.OpenSalesDataTable,
                                               ByVal _GalsaroDPLRecords() As AcRazerDirectPaymentLinkCallback) As LookUpDataSet.OpenSalesDataTable
        ' This is the same table object the caller passed in, so the status column is changed in
        ' place and the return value is that same table.
        Dim currentDT As LookUpDataSet.OpenSalesDataTable = OpenSalesDT
        Dim DocNoArray() As String = GetDocumentNos(currentDT)
        Dim AcCSMRazerDPL() As AcCSMRazerDirectPaymentLink = GetCsmDplRecords(DocNoArray)
        Dim AcCSMDPLDocNoList() As String = (From dpl In AcCSMRazerDPL
                                             Select dpl.invoiceId).ToArray '.ToArray() to change IEnumerable to Array

        'Initialize Values to Empty String
        For Each currentDataRow As LookUpDataSet.OpenSalesRow In currentDT.Rows
            currentDataRow.Item(DPL_STATUS_COL_NAME) = ""
        Next

        'Loop through AcCSMRazerDPL
        For Each AcCSMDPL In AcCSMRazerDPL
            ' Each local record is mapped back to its sales row by DocumentNo, and only these rows
            ' receive a non-empty status.
            Dim dRow As LookUpDataSet.OpenSalesRow = (From d In currentDT
                                                      Where d.DocumentNo = AcCSMDPL.DocumentNo
                                                      ).FirstOrDefault
            Dim documentNo As String = dRow.DocumentNo
            'Get Galsaro DPL-Callback record if Exists
            Dim galsaroDPLRecord As AcRazerDirectPaymentLinkCallback = Nothing
            If _GalsaroDPLRecords IsNot Nothing AndAlso _GalsaroDPLRecords.Length > 0 Then
                ' Galsaro callbacks are keyed by orderid, which holds the document number; with no
                ' match, Nothing is passed on and the repository works without a callback.
                galsaroDPLRecord = (From dpl In _GalsaroDPLRecords
                                    Where dpl.orderid = documentNo
                                    ).FirstOrDefault
            End If

            Dim csmDPLRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
            Dim paymentLinkResult As String = csmDPLRepo.GetPaymentLinkStatusDisplay(documentNo, galsaroDPLRecord)

            'Update cell
            dRow.Item(DPL_STATUS_COL_NAME) = paymentLinkResult
        Next

        Return currentDT
    End Function

    Private Shared Function GetCsmDplRecords(ByVal DocNoArray() As String) As AcCSMRazerDirectPaymentLink()
        Dim csmRepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)

        Return csmRepo.GetLatestRecordsByDocumentNoArray(DocNoArray)
    End Function

    ''' <summary>
    ''' Returns one entry per row in table order, without removing duplicates, so a document present
    ''' in two source queries appears twice.
    ''' </summary>
    Private Shared Function GetDocumentNos(currentOpenSalesDT As LookUpDataSet.OpenSalesDataTable) As String()
        Dim openSalesRows As EnumerableRowCollection(Of String) = From row In currentOpenSalesDT
                                                                  Select row.DocumentNo
        Return openSalesRows.ToArray()
    End Function

End Class
