' Helpers for reporting failed Lalamove HTTP calls. ReadResponseContent buffers a response body as
' text, DeserializedErrorResponse parses that text into LalamoveErrorResponse, and
' HandleLalamoveWebException reports a WebException under code 97200 and then passes it to
' LalamoveLogger.
Imports System.Net
Imports System.Net.Http
Imports System.Net.HttpStatusCode
Imports System.Net.WebExceptionStatus
Imports Newtonsoft.Json

Public Module LalamoveWebExceptionHandling

	Public Function ReadResponseContent(webResponse As WebResponse) As String
		Dim responseContent As String = String.Empty

		' A missing response and a read failure both give an empty string, and the failure is
		' logged under code 99999.
		If webResponse Is Nothing Then Return responseContent

		Try
			Dim mem = New IO.MemoryStream
			webResponse.GetResponseStream.CopyTo(mem)
			mem.Seek(0, IO.SeekOrigin.Begin)
			Using sr = New IO.StreamReader(mem)
				responseContent = sr.ReadToEnd
			End Using
			mem.Dispose()

		Catch ex As Exception
			InsertError(99999, ex.Message, ex.ToString)
		End Try

		Return responseContent
	End Function

	Public Function DeserializedErrorResponse(responseContent As String) As LalamoveErrorResponse
		' Malformed JSON throws from Newtonsoft and is not caught here.
		Return JsonConvert.DeserializeObject(Of LalamoveErrorResponse)(responseContent)
	End Function

	Public Sub HandleLalamoveWebException(webEx As WebException)
        Dim calculatedResult = LalamoveAPI.HandleGenericWebException.GenericHandleLalamoveWebException(webEx)
        Dim errDetail As String = String.Empty
        Dim errTitle As String = String.Empty
        ' When the generic handler returns no result, the exception's own message and text are
        ' used instead.
        If calculatedResult Is Nothing Then
            errDetail = webEx.ToString
            errTitle = webEx.Message
        Else
            errDetail = calculatedResult.errorDetail
            errTitle = calculatedResult.errorTitle
        End If
        ' A DNS failure replaces whichever title and detail were chosen above with a connection
        ' hint.
        If errDetail.Contains("The remote name could not be resolved") Then
            errTitle = "Internet connection issue."
            errDetail = "Please check your internet connection and ensure your connection is stable." + vbCrLf + vbCrLf +
                        "Message: " + webEx.Message + vbCrLf + vbCrLf +
                        webEx.ToString
        End If
        CatchError(97200, errTitle, errDetail)

        Dim lalaLogger As New LalamoveLogger
        lalaLogger.LogWebException(webEx, calculatedResult)

    End Sub

End Module
