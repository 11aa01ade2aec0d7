' Builds a new settings object on each call that writes compact JSON and leaves out properties
' whose value is Nothing.
Imports Newtonsoft.Json
Namespace LalamoveAPIV3DotNet4
Public Class POST_JsonSerializerSettings

    Public Shared Function GetInstace() As JsonSerializerSettings
        Dim setting As New JsonSerializerSettings
        setting.Formatting = Formatting.None
        setting.NullValueHandling = NullValueHandling.Ignore
        Return setting
    End Function
End Class
End Namespace
