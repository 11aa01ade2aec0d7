' Cancels a Lalamove order through LalamoveServiceV3, rebuilding the service from the database
' settings on every call; a DataException propagates when no setting row exists.
Imports TouchFNB.SmartLalamoveAPI.V3

Public Class LalamoveV3Cancel_Controller

    Public Function DoCancel(OrderRef As String) As Boolean

        Dim setting As New LalamoveSetting
        setting.GetSettingFromDatabase()

        Dim service As New LalamoveServiceV3(setting.baseUrl, setting.apiVersion, setting.apiKey, setting.secret, setting.UN_Locode)

        Return service.CancelOrder(OrderRef)
    End Function

End Class
