''' <summary>
''' Sets the ad-hoc scheduled promotion price on one stock line at a time. DoCalculation looks up
''' the line's barcode through FindBarcode, which fetches from the database with the line's
''' CreateDate on a miss. It then either applies the member or non-member price as a discount or
''' resets the line to its input price. Both branches delete the line's existing 'STOCK' records in
''' AcCsdPromotionType first, so a recalculated line never keeps two, and the cache is emptied after
''' each hit.
''' </summary>
Public Class POSPromotionStockAdhocSchedule
    Inherits POSPromotionBase
    Implements IPOSPromotion

    Public Property PromotionTable As DataTable
    Public Property PromotionTableCache As DataTable
    ''' <summary>
    ''' Chooses POSPromoMemberPrice over POSPromoPrice; it is not sent to the database.
    ''' </summary>
    Public Property TargetCustomerIsMember As Boolean

    Public Sub New()
        MyBase.New
        InitPromotionType()
        InitPromotionTableCache()
    End Sub

    Private Sub InitPromotionType() Implements IPOSPromotion.InitPromotionType
        PromotionType = PromotionTypes.Promotion_Stock_AdHoc
    End Sub

    Private Sub InitPromotionTableCache()
        With New SmartPOSCommand(String.Empty)
            ' The primary key on StockBarcode lets FindBarcode use Rows.Find and Merge update rows
            ' by barcode.
            .SQL = "Exec pfPromotionStockAdhSchedule '','3000-01-01' "
            PromotionTableCache = .ExecuteDataTable
            PromotionTableCache.PrimaryKey = New DataColumn() {PromotionTableCache.Columns("StockBarcode")}
        End With
    End Sub

    ''' <summary>
    ''' Uses the given date rather than TargetPromotionDate for the database fetch, and returns
    ''' Nothing when no promotion exists for the barcode.
    ''' </summary>
    Public Function FindBarcode(strBarcode As String, dtCreateDate As Date) As DataRow
        Dim oRow As DataRow = PromotionTableCache.Rows.Find(strBarcode)

        If oRow Is Nothing Then
            PromotionTableCache.Merge(GetPromotionFromDB(strBarcode, dtCreateDate))
            oRow = PromotionTableCache.Rows.Find(strBarcode)
        End If
        Return oRow
    End Function

    Private Function GetPromotionFromDB(strBarcode As String, dDate As DateTime) As DataTable
        With New SmartPOSCommand(String.Empty)
            .SQL = "Exec pfPromotionStockAdhSchedule @StockBarcode#s, @TargetPromotionDate#t"
            .SetParameter("StockBarcode", strBarcode, True)
            .SetParameter("TargetPromotionDate", dDate)
            Return .ExecuteDataTable
        End With
    End Function

    Public Sub DoCalculation(oRow As DataRow)
        Dim oArrPitem As DataRow = FindBarcode(oRow("Barcode").ToString, oRow("CreateDate"))
        If oArrPitem IsNot Nothing Then
            oRow.BeginEdit()
            Dim NewPrice As Decimal = 0
            If TargetCustomerIsMember Then
                NewPrice = oArrPitem("POSPromoMemberPrice")
            Else
                NewPrice = oArrPitem("POSPromoPrice")
            End If
            ' Example: a member price of 7.499 rounds to 7.50 before the comparison.
            NewPrice = Math.Round(NewPrice, 2)

            ' Applies only when the promotion lowers the price; for example, PriceInput 10 and
            ' NewPrice 7.50 give DiscountPromo 2.50. A promotion price equal to or above the input
            ' price takes the Else branch.
            If Convert.ToDecimal(oRow("PriceInput")) > NewPrice Then 'APPLY DISCOUNT
                ' Earlier 'STOCK' records for this ItemNo are deleted before the new one is added,
                ' so repeated calculation leaves exactly one.
                Dim acPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='STOCK'")
                For Each dr As DataRow In acPromotionTypeRow
                    If dr.RowState <> DataRowState.Deleted Then
                        dr.BeginEdit()
                        Dim oCurrentRow As DataRow = dr
                        oCurrentRow.Delete()
                        oCurrentRow.EndEdit()
                    End If
                Next

                oRow("DiscountPromo") = Convert.ToDecimal(oRow("PriceInput")) - NewPrice
                oRow("PromoPrice") = NewPrice
                oRow("CardGroupDiscount") = 0

                Dim oNewRow As DataRow = AcCsdPromotionType.NewRow
                oNewRow("DocumentNo") = oRow("DocumentNo").ToString
                oNewRow("ItemNo") = oRow("ItemNo").ToString
                oNewRow("DiscountValue") = oRow("DiscountPromo").ToString
                oNewRow("AcPromotionSettingID") = "STOCK"
                oNewRow("PromotionPlanID") = oArrPitem("AcPromotionPlanID").ToString
                oNewRow("PromotionSchID") = oArrPitem("AcPromotionPlanAdhPromoMID").ToString
                oNewRow("PromotionBatchID") = oArrPitem("AcPromotionPlanAdhPromoMBatchID").ToString
                AcCsdPromotionType.Rows.Add(oNewRow)
            Else
                ' Resets the line to its input price and drops any 'STOCK' record from an earlier
                ' calculation.
                oRow("DiscountPromo") = 0
                oRow("PromoPrice") = oRow("PriceInput")

                Dim acPromotionTypeRow() As DataRow = AcCsdPromotionType.Select("ItemNo='" & oRow("ItemNo").ToString & "' And AcPromotionSettingID='STOCK'")
                For Each dr As DataRow In acPromotionTypeRow
                    If dr.RowState <> DataRowState.Deleted Then
                        dr.BeginEdit()
                        Dim oCurrentRow As DataRow = dr
                        oCurrentRow.Delete()
                        oCurrentRow.EndEdit()
                    End If
                Next
            End If
            oRow.EndEdit()
            ' Clearing after each hit means the next call goes back to the database. A miss leaves
            ' both the line and the cache as they were.
            PromotionTableCache.Rows.Clear()
        End If
    End Sub

    Public Overrides Sub InitTargetLocationAndDate(tarLocation As String, tarDate As Date)
        TargetLocation = tarLocation
        TargetPromotionDate = tarDate
    End Sub
End Class
