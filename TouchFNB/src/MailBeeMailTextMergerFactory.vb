''' <summary>
''' Hands out one lazily created shared factory whose CreateTextMergerByDictionary builds a merger
''' that uses the caller's dictionary object itself, so later changes to that dictionary affect
''' merges.
''' </summary>
Public Class MailBeeMailTextMergerFactory
    Private Shared _instance As MailBeeMailTextMergerFactory

    Public Shared Function GetInstance() As MailBeeMailTextMergerFactory
        If _instance Is Nothing Then
            _instance = New MailBeeMailTextMergerFactory()
        End If
        Return _instance
    End Function

    Public Function CreateTextMergerByDictionary(ByVal MergerDictionary As Dictionary(Of String, String)) As MailBeeMailTextMerger
        Dim merger = New MailBeeMailTextMerger
        merger.TextMergeDictionary = MergerDictionary
        Return merger
    End Function
End Class
