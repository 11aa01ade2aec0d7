''' <summary>
''' Holds seven Double price figures and a cost for one record; each stays zero until assigned.
''' </summary>
Public Class GetSalesID_Priceschemes

    Public Property manufacturerPrice As Double

    Public Property salePrice As Double

    Public Property employeePrice As Double

    Public Property wholesalePrice As Double

    Public Property customPrice As Double

    Public Property webPrice As Double

    Public Property webDealerPrice As Double

    Public Property cost As Double

End Class
