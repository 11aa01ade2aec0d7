' Fetches a stored quotation's detail by ID through LalamoveServiceV3, built from the database
' settings on each call; missing settings raise DataException.
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveV3_GetQuotationDetail_Controller

    Public Function GetQuotationDetail(ByVal quotationID As String) As SmartLalamoveAPI.V3.POCO.GetQuotationDetail_Response

        Dim setting As New LalamoveSetting
        setting.GetSettingFromDatabase()
        Dim service As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)

        Return service.GetQuotationDetail(quotationID)
    End Function
End Class
