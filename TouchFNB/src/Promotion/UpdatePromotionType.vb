' Keeps the AcCSDPromotionType table of frmMain.FNBDataSet in step with the promotions applied to
' sale lines. The promotion classes call DeletePromotionType and then InsertPromotionType, so each
' item's records are replaced rather than duplicated.
Namespace Promotion
Public Class UpdatePromotionType
    ''' <summary>
    ''' To insert promotion type based on promo item barcode in varible sBarcodePromo 
    ''' </summary>
    ''' <param name="sDocumentno"></param>
    ''' <param name="iItemNo"></param>
    ''' <param name="dDiscountValue"></param>
    ''' <param name="sPromotionType"></param>
    ''' <param name="sPlanId"></param>
    ''' <param name="sScheduleId"></param>
    ''' <param name="sBatchID"></param>
    ''' <remarks></remarks>
    Sub InsertPromotionType(ByVal sDocumentno As String, ByVal iItemNo As Integer, ByVal dDiscountValue As Decimal,
                          ByVal sPromotionType As String, ByVal sPlanId As String, ByVal sScheduleId As String, ByVal sBatchID As String)


        Dim drDetail As DataRow
        drDetail = frmMain.FNBDataSet.AcCSDPromotionType.NewRow

        ' Every record gets a new GUID string as its key.
        drDetail("AcCSDPromotionType") = Guid.NewGuid.ToString
        drDetail("DocumentNo") = sDocumentno
        drDetail("ItemNo") = iItemNo
        drDetail("DiscountValue") = dDiscountValue
        drDetail("AcPromotionSettingID") = sPromotionType
        drDetail("PromotionPlanID") = sPlanId
        drDetail("PromotionSchID") = sScheduleId
        drDetail("PromotionBatchID") = sBatchID

        frmMain.FNBDataSet.AcCSDPromotionType.Rows.Add(drDetail)
    End Sub

    ''' <summary>
    ''' Delete 
    ''' </summary>
    ''' <param name="iItemNo"></param>
    ''' <remarks></remarks>
    Sub DeletePromotionType(ByVal iItemNo As Integer, ByVal PromotionType As String)
        Dim drSelect() As DataRow
        Dim selection As String
        ' An empty type selects all records of the item number; otherwise only records of that
        ' setting ID are selected. Document number is not part of the filter.
        If PromotionType <> "" Then
            selection = "ItemNo= " & iItemNo.ToString & " and AcPromotionSettingId = " & stQuotedStr(PromotionType)
        Else
            selection = "ItemNo= " & iItemNo.ToString
        End If
        drSelect = frmMain.FNBDataSet.AcCSDPromotionType.Select(selection)
        For Each Row In drSelect
            Row.BeginEdit()
            ' Delete removes a row added since the last AcceptChanges outright and marks a loaded
            ' row as Deleted.
            Row.Delete()
            Row.EndEdit()
        Next
    End Sub
End Class
End Namespace
