' Fetches one order's detail through LalamoveServiceV3, which is built from the database settings
' on each call; missing settings raise DataException.
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveV3GetDetailController

    Public Function GetOrderDetail(ByVal orderRefNo As String) As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response
        Dim setting As New LalamoveSetting
        setting.GetSettingFromDatabase()

        Dim service As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)

        Return service.GetOrderDetail(orderRefNo)
    End Function
End Class
