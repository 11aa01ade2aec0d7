' Works out which promotion types are switched on by reading the active rows of AcPromotionSetting
' into one public Boolean per type. GetPromotionSetting must run before the flags are read, and
' can be rerun to refresh them.
Namespace Promotion
Public Class PromotionSetting
    Public IsStockPromo As Boolean
    Public IsBuyNFree As Boolean
    Public IsMixNMatch As Boolean
    Public IsPWP As Boolean
    Public IsAddOn As Boolean
    Public IsCashRebate As Boolean
    Public IsRangeQtyDisc As Boolean
    Public IsMemberGroupPromo As Boolean

    Public Sub GetPromotionSetting()
        Dim dt As DataTable = FuncLib.OpenSql("Select AcPromotionSettingID, Active from AcPromotionSetting Where Active ='Y'")

        ' All flags are reset first, so a type with no active row, or an empty table, is False
        ' after the call.
        IsStockPromo = False
        IsBuyNFree = False
        IsMixNMatch = False
        IsPWP = False
        IsAddOn = False
        IsCashRebate = False
        IsRangeQtyDisc = False
        IsMemberGroupPromo = False

        If dt.Rows.Count > 0 Then



            For Each dtr As DataRow In dt.Rows

                ' IDs are matched exactly, case and spaces included; an unknown ID is ignored, and
                ' a repeated one just sets the same flag again.
                Select Case dtr("AcPromotionSettingID").ToString
                    Case "STOCK"
                        IsStockPromo = True
                    Case "BUY AND FREE"

                        IsBuyNFree = True
                    Case "MIX AND MATCH"
                        IsMixNMatch = True
                    Case "PURCHASE WITH PURCHASE"

                        IsPWP = True
                    Case "ADD ON"
                        IsAddOn = True
                    Case "CASH REBATE"
                        IsCashRebate = True
                    Case "RANGE QUANTITY DISCOUNT"
                        IsRangeQtyDisc = True
                    Case "MEMBER GROUP"
                        IsMemberGroupPromo = True
                End Select

            Next
        End If
        ' Cash rebate stays on only when the range table has at least one row, even if its setting
        ' is active.
        Dim dt1 As DataTable = FuncLib.OpenSql("Select 1 as rCount From AcPromotionCashRebatePlanSchPromoRange")
        If dt1.Rows.Count = 0 Then
            IsCashRebate = False
        End If
    End Sub
End Class
End Namespace
