''' <summary>
''' Plain data holder for eight Double prices: manufacturer, sale, employee, wholesale, custom, web
''' and web dealer prices, plus cost.
''' </summary>
Public Class Response_Priceschemes
            Public Property manufacturerPrice As Double
            Public Property salePrice As Double
            Public Property employeePrice As Double
            Public Property wholesalePrice As Double
            Public Property customPrice As Double
            Public Property webPrice As Double
            Public Property webDealerPrice As Double
            Public Property cost As Double
        End Class
