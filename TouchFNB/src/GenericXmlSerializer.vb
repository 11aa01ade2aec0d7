Imports System.IO
Imports System.Xml.Serialization

''' <summary>
''' Turns an object into XML text and back, as the form and grid settings are stored.
''' </summary>
Public Class GenericXmlSerializer

    Public Shared Function SerializeObject(Of T)(ByVal obj As T) As String
        Using writer As New StringWriter()
            Dim serializer As New XmlSerializer(GetType(T))
            serializer.Serialize(writer, obj)
            Return writer.ToString()
        End Using
    End Function

    Public Shared Function DeserializeObject(Of T)(ByVal sXml As String) As T
        Using reader As New StringReader(sXml)
            Dim serializer As New XmlSerializer(GetType(T))
            Return CType(serializer.Deserialize(reader), T)
        End Using
    End Function

End Class
