' Builds readable error text for exceptions. HandleExceptionMessage starts from the full exception
' text and its message, then lets HandleWebException add web details. For a WebException, that
' means the status and, when the response reports a positive length, the response body. One shared
' instance is handed out by GetInstance.
Imports System.Text
Imports System.Net
Imports System.IO

Public Class GivadoException
    'Singleton 
    Private Shared _instance As GivadoException

    Public Function HandleExceptionMessage(ex As Exception) As String
        ' ex.ToString() already includes type, message and stack trace, so the message appears
        ' twice in the output.
        Dim sb As StringBuilder = New StringBuilder(ex.ToString())
        sb.AppendLine()
        sb.AppendLine(ex.Message)
        ' The returned string is ignored here because sb is filled in place.
        HandleWebException(ex, sb)
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' For anything that is not a WebException, sb is returned unchanged.
    ''' </summary>
    Public Function HandleWebException(ex As Exception, sb As StringBuilder) As String
        Dim wex As WebException = TryCast(ex, WebException)
        Dim isWebException As Boolean = wex IsNot Nothing
        Dim hasResponse As Boolean = isWebException AndAlso wex.Response IsNot Nothing
        If isWebException Then
            sb.AppendLine()
            sb.AppendLine("Status: " & wex.Status.ToString())
            If hasResponse Then
                ' A length of -1 (unknown) or 0 skips the body, so chunked replies without a
                ' Content-Length are not read.
                If wex.Response.ContentLength > 0 Then
                    Dim responseBodyObject = ""
                    Using stream As StreamReader = New StreamReader(wex.Response.GetResponseStream())
                        responseBodyObject = stream.ReadToEnd()
                    End Using
                    sb.AppendLine("Response body: " + responseBodyObject)
                End If
            End If
        End If
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Creates the instance on the first call and returns that same object on every later call.
    ''' </summary>
    Public Shared Function GetInstance() As GivadoException
        If _instance Is Nothing Then
            _instance = New GivadoException()
        End If
        Return _instance
    End Function
End Class
