Option Strict Off
Option Explicit On

Namespace FNBDataSetTableAdapters
    
    Partial Public Class AcStkTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal IsBaseUom As String,  _
                    ByVal BaseUom As String,  _
                    ByVal _Operator As String,  _
                    ByVal Conversion_Rate As Global.System.Nullable(Of Decimal),  _
                    ByVal UomPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal BarCode As String,  _
                    ByVal POSPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Description As String,  _
                    ByVal Description1 As String,  _
                    ByVal Category As String,  _
                    ByVal Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Price1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Price2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Price3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Price4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Price5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Margin As Global.System.Nullable(Of Decimal),  _
                    ByVal MinimumQty As Global.System.Nullable(Of Decimal),  _
                    ByVal ReOrderQty As Global.System.Nullable(Of Decimal),  _
                    ByVal BalanceQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Notes As String,  _
                    ByVal Grp As String,  _
                    ByVal Brand As String,  _
                    ByVal SalesAccount As String,  _
                    ByVal SalesReturn As String,  _
                    ByVal Colour As String,  _
                    ByVal Sizes As String,  _
                    ByVal MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal UomPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal UomRedeemPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal POSPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal POSRedeemPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal ISBN As String,  _
                    ByVal Pwp As String,  _
                    ByVal PwpDate As Global.System.Nullable(Of Date),  _
                    ByVal UomPwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal UomPwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal POSPwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal POSPwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal MixID As String,  _
                    ByVal DiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal DownloadBal As Global.System.Nullable(Of Decimal),  _
                    ByVal CalcBal As Global.System.Nullable(Of Decimal),  _
                    ByVal UomIsFreeOne As String,  _
                    ByVal POSIsFreeOne As String,  _
                    ByVal PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal PromoStaTime As Global.System.Nullable(Of Date),  _
                    ByVal PromoEndTime As Global.System.Nullable(Of Date),  _
                    ByVal IsSerial As String,  _
                    ByVal IsWeightItem As String,  _
                    ByVal StkStaDate As Global.System.Nullable(Of Date),  _
                    ByVal PwpEndDate As Global.System.Nullable(Of Date),  _
                    ByVal FreeStaDate As Global.System.Nullable(Of Date),  _
                    ByVal FreeEndDate As Global.System.Nullable(Of Date),  _
                    ByVal ChPriceExc As String,  _
                    ByVal Counter As String,  _
                    ByVal EditDate As Global.System.Nullable(Of Date),  _
                    ByVal MixStaDate As Global.System.Nullable(Of Date),  _
                    ByVal MixEndDate As Global.System.Nullable(Of Date),  _
                    ByVal MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal PicturePath As String,  _
                    ByVal Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal ArticleNo As String,  _
                    ByVal DiscQtyIsValue As String,  _
                    ByVal Active As String,  _
                    ByVal NextModifierGroup As String,  _
                    ByVal CreateBy As String,  _
                    ByVal EditBy As String,  _
                    ByVal CreateDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_Code As String,  _
                    ByVal Original_Uom As String,  _
                    ByVal Original_IsBaseUom As String,  _
                    ByVal Original_BaseUom As String,  _
                    ByVal Original_Operator As String,  _
                    ByVal Original_Conversion_Rate As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BarCode As String,  _
                    ByVal Original_POSPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Description As String,  _
                    ByVal Original_Description1 As String,  _
                    ByVal Original_Category As String,  _
                    ByVal Original_Cost As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Price5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Margin As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MinimumQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ReOrderQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_BalanceQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Grp As String,  _
                    ByVal Original_Brand As String,  _
                    ByVal Original_SalesAccount As String,  _
                    ByVal Original_SalesReturn As String,  _
                    ByVal Original_Colour As String,  _
                    ByVal Original_Sizes As String,  _
                    ByVal Original_MinimumPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomRedeemPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_POSPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_POSRedeemPoints As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ISBN As String,  _
                    ByVal Original_Pwp As String,  _
                    ByVal Original_PwpDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_UomPwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomPwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_POSPwpAmount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_POSPwpPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_MixID As String,  _
                    ByVal Original_DiscQty As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_Discount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_DownloadBal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_CalcBal As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_UomIsFreeOne As String,  _
                    ByVal Original_POSIsFreeOne As String,  _
                    ByVal Original_PromoPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PromoStaTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_PromoEndTime As Global.System.Nullable(Of Date),  _
                    ByVal Original_IsSerial As String,  _
                    ByVal Original_IsWeightItem As String,  _
                    ByVal Original_StkStaDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_PwpEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_FreeStaDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_FreeEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ChPriceExc As String,  _
                    ByVal Original_Counter As String,  _
                    ByVal Original_EditDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MixStaDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MixEndDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MixNoOfItem As Global.System.Nullable(Of Integer),  _
                    ByVal Original_MixDiscount As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PicturePath As String,  _
                    ByVal Original_Tax As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_ArticleNo As String,  _
                    ByVal Original_DiscQtyIsValue As String,  _
                    ByVal Original_Active As String,  _
                    ByVal Original_NextModifierGroup As String,  _
                    ByVal Original_CreateBy As String,  _
                    ByVal Original_EditBy As String,  _
                    ByVal Original_CreateDate As Global.System.Nullable(Of Date)) As Integer
            Return Me.Update(Original_Code, Original_Uom, IsBaseUom, BaseUom, _Operator, Conversion_Rate, UomPrice, BarCode, POSPrice, Description, Description1, Category, Cost, Price1, Price2, Price3, Price4, Price5, Margin, MinimumQty, ReOrderQty, BalanceQty, Notes, Grp, Brand, SalesAccount, SalesReturn, Colour, Sizes, MinimumPrice, UomPoints, UomRedeemPoints, POSPoints, POSRedeemPoints, ISBN, Pwp, PwpDate, UomPwpAmount, UomPwpPrice, POSPwpAmount, POSPwpPrice, MixID, DiscQty, Discount, DownloadBal, CalcBal, UomIsFreeOne, POSIsFreeOne, PromoPrice, PromoStaTime, PromoEndTime, IsSerial, IsWeightItem, StkStaDate, PwpEndDate, FreeStaDate, FreeEndDate, ChPriceExc, Counter, EditDate, MixStaDate, MixEndDate, MixNoOfItem, MixDiscount, PicturePath, Tax, ArticleNo, DiscQtyIsValue, Active, NextModifierGroup, CreateBy, EditBy, CreateDate, Original_Code, Original_Uom, Original_IsBaseUom, Original_BaseUom, Original_Operator, Original_Conversion_Rate, Original_UomPrice, Original_BarCode, Original_POSPrice, Original_Description, Original_Description1, Original_Category, Original_Cost, Original_Price1, Original_Price2, Original_Price3, Original_Price4, Original_Price5, Original_Margin, Original_MinimumQty, Original_ReOrderQty, Original_BalanceQty, Original_Grp, Original_Brand, Original_SalesAccount, Original_SalesReturn, Original_Colour, Original_Sizes, Original_MinimumPrice, Original_UomPoints, Original_UomRedeemPoints, Original_POSPoints, Original_POSRedeemPoints, Original_ISBN, Original_Pwp, Original_PwpDate, Original_UomPwpAmount, Original_UomPwpPrice, Original_POSPwpAmount, Original_POSPwpPrice, Original_MixID, Original_DiscQty, Original_Discount, Original_DownloadBal, Original_CalcBal, Original_UomIsFreeOne, Original_POSIsFreeOne, Original_PromoPrice, Original_PromoStaTime, Original_PromoEndTime, Original_IsSerial, Original_IsWeightItem, Original_StkStaDate, Original_PwpEndDate, Original_FreeStaDate, Original_FreeEndDate, Original_ChPriceExc, Original_Counter, Original_EditDate, Original_MixStaDate, Original_MixEndDate, Original_MixNoOfItem, Original_MixDiscount, Original_PicturePath, Original_Tax, Original_ArticleNo, Original_DiscQtyIsValue, Original_Active, Original_NextModifierGroup, Original_CreateBy, Original_EditBy, Original_CreateDate)
        End Function
    End Class
    
End Namespace
