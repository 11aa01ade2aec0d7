' Dispatches chat-server events that arrive as RemObjects SDK messages. Each shared Invoke_ method
' reads the event's parameters from the message by name, then calls the same-named
' IHTTPChatServerEvents method on every registered handler, first to last.
Imports RemObjects.SDK

Namespace SmartIMSLibrary
<System.Reflection.Obfuscation(Exclude:=True)> Public Class HTTPChatServerEvents_EventSinkInvoker
    Inherits RemObjects.SDK.EventSinkInvoker

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnMandatoryClose(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aClientID As String = Message.ReadWideString("aClientID")
		Dim aReason As String = Message.ReadWideString("aReason")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), IHTTPChatServerEvents).OnMandatoryClose(aClientID, aReason)
			Next
	End Sub

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnSystemShutdown(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aShutdownDelay As Int32 = Message.ReadInt32("aShutdownDelay")
		Dim aReason As String = Message.ReadWideString("aReason")
			' The values are read once, before the loop, so all handlers get identical arguments.
			' A handler that doesn't implement IHTTPChatServerEvents makes DirectCast throw, which
			' skips the handlers after it.
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), IHTTPChatServerEvents).OnSystemShutdown(aShutdownDelay, aReason)
			Next
	End Sub
End Class
End Namespace
