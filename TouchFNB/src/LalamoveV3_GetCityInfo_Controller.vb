' Fetches Lalamove city information through LalamoveServiceV3 and selects the entry for the
' configured location.
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveV3_GetCityInfo_Controller

    Public Function GetCityInfo() As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response

        Dim setting As New LalamoveSetting
        setting.GetSettingFromDatabase()

        Dim service As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)

        Return service.GetCityInfo()
    End Function

    ''' <summary>
    ''' The configured UN_Locode is mapped to a city code through Country_UN_LOCODE_EnumHelper, not
    ''' through the Enum.Parse and MY fallback that LalamoveServiceV3 uses. The result is the first
    ''' data entry whose locode equals that code, or Nothing when none match.
    ''' </summary>
    Public Function GetCityServiceInfoByLOCODE(ByVal getCityInfoResponse As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response) As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response.DataResponse
        Dim data As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response.DataResponse() = getCityInfoResponse.data
        Dim setting As New LalamoveSetting
        setting.GetSettingFromDatabase()

        Dim _unLocode As String = setting.UN_Locode

        Dim _country_UN_LOCODE_Enum As LalamoveEnum.Country_UN_LOCODE_Enum = LalamoveEnum.Country_UN_LOCODE_EnumHelper.ParseStringToEnum(_unLocode)
        Dim cityLocode As String = LalamoveEnum.Country_UN_LOCODE_EnumHelper.GetCityLocode(_country_UN_LOCODE_Enum)

        Dim _cityDataResponse As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response.DataResponse =
            (From data1 As SmartLalamoveAPI.V3.POCO.GetCityInfo_Response.DataResponse In data
             Where data1.locode.Equals(cityLocode)
             Select data1).FirstOrDefault()

        Return _cityDataResponse
    End Function

End Class
