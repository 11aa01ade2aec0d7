Imports Newtonsoft.Json

''' <summary>Collects named values and writes them as one JSON text.</summary>
Public Class VbJsonLogger
    Public ReadOnly Property LogInfoDictionary As New Dictionary(Of String, Object)

    Public Function WriteToLog() As String
        Return JsonConvert.SerializeObject(LogInfoDictionary, New JsonSerializerSettings With {.ReferenceLoopHandling = ReferenceLoopHandling.Ignore})
    End Function
End Class
