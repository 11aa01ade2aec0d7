' Two dispatcher classes turn incoming approval event messages into calls on handlers: one class
' for approval requests, one for approval responses. Each shared Invoke_ method reads a
' transaction ID and a user ID from the message by name. It then passes them to the same-named
' interface method on every handler in the list, first to last.
Imports RemObjects.SDK

Namespace SmartIMSLibrary
<System.Reflection.Obfuscation(Exclude:=True)> Public Class SmartIMSApprovalEvents_EventSinkInvoker
    Inherits RemObjects.SDK.EventSinkInvoker

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnRequestApproval(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aTransactionID As String = Message.ReadWideString("aTransactionID")
		Dim aApproverUserID As String = Message.ReadWideString("aApproverUserID")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				' With an empty handler list the loop body never runs, so the event is read but
				' reaches no one.
				DirectCast(___Handlers(__Index), ISmartIMSApprovalEvents).OnRequestApproval(aTransactionID, aApproverUserID)
			Next
	End Sub

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnRequestApprovalForSupplierCreditLimit(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aTransactionID As String = Message.ReadWideString("aTransactionID")
		Dim aApproverUserID As String = Message.ReadWideString("aApproverUserID")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), ISmartIMSApprovalEvents).OnRequestApprovalForSupplierCreditLimit(aTransactionID, aApproverUserID)
			Next
	End Sub
End Class
<System.Reflection.Obfuscation(Exclude:=True)> Public Class SmartIMSApprovalRespondEvents_EventSinkInvoker
    Inherits RemObjects.SDK.EventSinkInvoker

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnRespondApproval(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aTransactionID As String = Message.ReadWideString("aTransactionID")
		Dim aRequestorID As String = Message.ReadWideString("aRequestorID")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				' DirectCast throws if a registered handler doesn't implement
				' ISmartIMSApprovalRespondEvents, and the handlers after it are then skipped.
				DirectCast(___Handlers(__Index), ISmartIMSApprovalRespondEvents).OnRespondApproval(aTransactionID, aRequestorID)
			Next
	End Sub

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnRespondApprovalForSupplierCreditLimit(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			' Unlike the other methods here, this one reads its parameters as ANSI rather than
			' wide strings, so the read type has to agree with the encoding the message carries.
			Dim aTransactionID As String = Message.ReadAnsiString("aTransactionID")
		Dim aRequestorID As String = Message.ReadAnsiString("aRequestorID")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), ISmartIMSApprovalRespondEvents).OnRespondApprovalForSupplierCreditLimit(aTransactionID, aRequestorID)
			Next
	End Sub
End Class
End Namespace
