''' <summary>
''' Replaces placeholders of the form {key} with dictionary values, one key at a time in enumeration
''' order; for example, key Total with value 12.50 turns "Due {Total}" into "Due 12.50". Unknown
''' placeholders stay as written, and a dictionary set to Nothing throws ArgumentNullException.
''' </summary>
Public Class MailBeeMailTextMerger

    Public Property TextMergeDictionary As Dictionary(Of String, String)

    Public Sub New()
        Me.TextMergeDictionary = New Dictionary(Of String, String)
    End Sub

    Public Function MergeTextWithDictionary(ByVal textContent As String) As String
        If (Me.TextMergeDictionary Is Nothing) Then
            Throw New ArgumentNullException("MailBBee Merger Dictionary is not initailized.")
        End If

        Dim result As String = textContent
        For Each mailFieldKeyValuePair As KeyValuePair(Of String, String) In Me.TextMergeDictionary
            Dim mailFieldKey = String.Format("{{{0}}}", mailFieldKeyValuePair.Key.ToString)
            Dim mailFieldValue = mailFieldKeyValuePair.Value
            result = result.Replace(mailFieldKey, mailFieldValue)
        Next

        Return result
    End Function
End Class
