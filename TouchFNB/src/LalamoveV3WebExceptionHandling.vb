' Turns an AggregateException from Lalamove V3 calls into error reports under code 97200. Both
' routines flatten the aggregate and walk its inner exceptions. A LalamoveAPIWebException adds its
' numeric status, its reason phrase and its serialized error object to the report, while any other
' exception reports the whole aggregate text. The change-driver variant first passes a fixed
' explanation to ShowWaitDialog and also records each API error through InsertError.
Imports System.Net.WebExceptionStatus
Imports TouchFNB.SmartLalamoveAPI.V3
Imports System.Net.Http
Public Module LalamoveV3WebExceptionHandling

	Public Sub HandleAggregateException(aggreEx As AggregateException, errorHeaderMessage As String)
		' Flatten unwraps nested aggregates, so each leaf exception is handled on its own and may
		' produce its own report.
		For Each exFlattened In aggreEx.Flatten().InnerExceptions
			If TypeOf exFlattened Is LalamoveAPIWebException Then
				Dim lalamoveEx As LalamoveAPIWebException = CType(exFlattened, LalamoveAPIWebException)
				Dim errPoco = lalamoveEx.GetLalamoveErrorPOCO()
				Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(errPoco)
				' CInt writes the status as a number, e.g. 422 rather than its enum name.
				Dim statusReason As String = $"Status/Reason: {CInt(lalamoveEx.StatusCode)}/{lalamoveEx.ReasonPhrase}"
				Dim jsonErr = $"ErrorJson: {json}"
				CatchError(97200, errorHeaderMessage, $"{errorHeaderMessage}{vbCrLf}{vbCrLf}{statusReason}{vbCrLf}{jsonErr}{vbCrLf}{exFlattened.ToString}")
			Else
				' Reports the full aggregate text once for every inner exception that is not a
				' Lalamove API error.
				CatchError(97200, errorHeaderMessage, aggreEx.ToString)
			End If
		Next
	End Sub
    Public Sub HandleAggregateException_ChangeDriver(aggreEx As AggregateException, errorHeaderMessage As String)
        Dim msg1 As String = "Failed to change driver."
        Dim msg2 As String = "You can only change driver after 15 minutes of matching and before order is picked up."
        ' This is passed before any inner exception is read, so the fixed message goes out
        ' whatever the cause.
        ShowWaitDialog($"{msg1 + vbCrLf + msg2}", True, "")
        For Each exFlattened In aggreEx.Flatten().InnerExceptions
            If TypeOf exFlattened Is LalamoveAPIWebException Then
                Dim lalamoveEx As LalamoveAPIWebException = CType(exFlattened, LalamoveAPIWebException)
                Dim errPoco = lalamoveEx.GetLalamoveErrorPOCO()
                Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(errPoco)
                Dim statusReason As String = $"Status/Reason: {CInt(lalamoveEx.StatusCode)}/{lalamoveEx.ReasonPhrase}"
                Dim jsonErr = $"ErrorJson: {json}"
                InsertError(97200, errorHeaderMessage, $"{errorHeaderMessage}{vbCrLf}{vbCrLf}{statusReason}{vbCrLf}{jsonErr}{vbCrLf}{exFlattened.ToString}")
                CatchError(97200, errorHeaderMessage, $"{errorHeaderMessage}{vbCrLf}{vbCrLf}{statusReason}{vbCrLf}{jsonErr}{vbCrLf}{vbCrLf}{exFlattened.ToString}")
            Else
                CatchError(97200, errorHeaderMessage, aggreEx.ToString)
            End If
        Next
    End Sub

End Module
