' Reopens the new-delivery-order dialog for a Lalamove delivery whose status allows a reorder, and
' rebuilds a quotation request-and-response pair from a stored quotation row. The dialog is modal,
' so ReorderDelivery returns only after it closes.
Imports System.Configuration 'add ref [System.Configuration]
Imports System.Drawing.Printing
Imports System.Net.Http.Headers
Imports System.Runtime.Remoting.Messaging
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraRichEdit.Import.Rtf
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Schema
Imports SalesItems

Public Class LalamoveReorderController

    ''' <summary>
    ''' Status is matched against enum member names as text; any other status opens no dialog.
    ''' </summary>
    Public Sub ReorderDelivery(lalamoveGUID As Guid, deliveryStatus As String)
        Select Case deliveryStatus

            Case LalamoveDeliveryStatusEnum.CANCELED.ToString
                ' Only a canceled delivery passes True to the dialog; expired and rejected ones
                ' pass False.
                Dim frmNew = New frmLalamoveNewDeliveryOrder(lalamoveGUID, True)
                frmNew.ShowDialog()
            Case LalamoveDeliveryStatusEnum.EXPIRED.ToString, LalamoveDeliveryStatusEnum.REJECTED.ToString
                Dim frmNew = New frmLalamoveNewDeliveryOrder(lalamoveGUID, False)
                frmNew.ShowDialog()
        End Select
    End Sub

    Private Function TransformIntoParamRequest(quoatationDT As LalamoveDataSet.AcLalamoveDoQuotationDataTable) As LalamoveAPI.GetQuotationParamAndResponse
        ' Only the first row is read; an empty table throws here.
        Dim quoatationRow As LalamoveDataSet.AcLalamoveDoQuotationRow = quoatationDT.Rows(0)
        Dim quotationJSON As String = quoatationRow(quoatationDT.QuotationJSONColumn)
        Dim paramRequest As LalamoveAPI.GetQuotationRequestParam = JsonConvert.DeserializeObject(Of LalamoveAPI.GetQuotationRequestParam)(quotationJSON)

        Dim totalFee As Decimal = quoatationRow(quoatationDT.TotalFeeColumn)
        Dim totalFeeCurrency As String = quoatationRow(quoatationDT.TotalFeeCurrencyColumn).ToString

        ' Only the stored fee and currency are set; other response members keep their defaults.
        Dim response As New LalamoveAPI.GetQuotationResponse With {.totalFee = totalFee, .totalFeeCurrency = totalFeeCurrency}


        Dim quotParams As New LalamoveAPI.GetQuotationParamAndResponse(response, paramRequest)


        Return quotParams
    End Function

End Class
