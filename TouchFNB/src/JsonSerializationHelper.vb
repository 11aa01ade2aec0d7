' Wraps Newtonsoft.Json serialization and deserialization so that both directions use the same
' settings, which GetJsonSetting builds fresh on every call.
Imports Newtonsoft.Json

Public Module JsonSerializationHelper

    Public Function SerializeJsonObject(ByVal obj As Object) As String
        Return JsonConvert.SerializeObject(obj, GetJsonSetting)
    End Function

    Public Function DerializeJsonObject(Of TObject)(ByVal jsonString As String) As TObject
        Return JsonConvert.DeserializeObject(Of TObject)(jsonString, GetJsonSetting)
    End Function
    ''' <summary>
    ''' Null properties are left out when writing, and JSON members with no matching property are
    ''' skipped when reading instead of raising an error.
    ''' </summary>
    Private Function GetJsonSetting() As JsonSerializerSettings
        Return New JsonSerializerSettings With {
            .NullValueHandling = NullValueHandling.Ignore,
            .MissingMemberHandling = MissingMemberHandling.Ignore
        }
    End Function
End Module
