' Types, proxy and event invoker of the SmartIMS services.
Imports RemObjects.SDK

Namespace SmartIMSLibrary

    ''' <summary>The session user that a multi-database login gives back.</summary>
    Public Class UserInfo
        Public UserID As String
        Public SessionID As String
    End Class

    Public Class TUserInfo
    End Class

    Public Class TFileInfo
    End Class

    ''' <summary>
    ''' Type of the value that GetGalsaroLicenseInfo returns. The proxy casts the reply to it with
    ''' CType, so a Nothing reply stays Nothing.
    ''' </summary>
    Public Class TGalsaroLicenseInfo
    End Class

    ''' <summary>Login to one of the server's databases by its name.</summary>
    Public Interface IMultiDbLoginServiceV5
        Inherits IROService
        ''' <summary>
        ''' Gives the login result as a Boolean and returns the session user through aUserInfo, so a
        ''' caller must pass a variable to receive it.
        ''' </summary>
        Function MultiDbLogin(ByVal aUserID As String, ByVal aPassword As String, ByVal aConnectionName As String, ByRef aUserInfo As UserInfo) As Boolean
    End Interface

    Public Interface IMultiDbLoginServiceV5_Async
        Inherits IROService_Async
    End Interface

    ''' <summary>
    ''' Sends the "SmartMultiDBLoginService" name to the base Proxy with every call, so this string
    ''' must match the service name the server exposes.
    ''' </summary>
    Public Class SmartMultiDBLoginService_Proxy
        Inherits RemObjects.SDK.Proxy
        Implements ISmartMultiDBLoginService

        Public Sub New(ByVal message As IMessage, ByVal clientChannel As IClientChannel)
            MyBase.New(message, clientChannel, "SmartMultiDBLoginService")
        End Sub

        Public Function MultiDbLogin(ByVal aUserID As String, ByVal aPassword As String, ByVal aConnectionName As String, ByRef aUserInfo As UserInfo) As Boolean Implements IMultiDbLoginServiceV5.MultiDbLogin
            ' aUserInfo goes into slot 3, the same slot read back after the call, so the array
            ' order and the index below must stay in step with the parameter list.
            Dim ___Args As Object() = New Object() {aUserID, aPassword, aConnectionName, aUserInfo}
            Dim ___Result = Invoke("MultiDbLogin", ___Args)
            ' Copying slot 3 back is what makes the ByRef parameter work: whatever Invoke leaves
            ' in the array reaches the caller, and without this line the caller keeps its original
            ' object.
            aUserInfo = CType(___Args(3), UserInfo)
            ' CType turns a Nothing reply into False, so a missing result reads the same as a
            ' refused login.
            Return CType(___Result, Boolean)
        End Function

        Public Function GetConnectionString(ByVal aConnectionName As String) As String Implements ISmartMultiDBLoginService.GetConnectionString
            Return CType(Invoke("GetConnectionString", New Object() {aConnectionName}), String)
        End Function
    End Class

    Public Class CoSmartMultiDBLoginService
        ''' <summary>
        ''' Declares the return as the interface, so callers depend only on
        ''' ISmartMultiDBLoginService and not on the proxy class.
        ''' </summary>
        Public Shared Function Create(ByVal message As RemObjects.SDK.IMessage, ByVal clientChannel As RemObjects.SDK.IClientChannel) As ISmartMultiDBLoginService
            Return New SmartMultiDBLoginService_Proxy(message, clientChannel)
        End Function
    End Class

<System.Reflection.Obfuscation(Exclude:=True)> Public Class HTTPChatEvents_EventSinkInvoker
    Inherits RemObjects.SDK.EventSinkInvoker

''' <summary>
''' Reads the parameter once, before the loop, so every handler gets the same object. With zero
''' handlers the message is still read and nothing is called. DirectCast throws if a handler does
''' not implement IHTTPChatEvents.
''' </summary>
<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnLogin(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aUserInfo As TUserInfo = DirectCast(Message.ReadVariant("aUserInfo"), TUserInfo)
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), IHTTPChatEvents).OnLogin(aUserInfo)
			Next
	End Sub

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnLogout(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			Dim aUserID As String = Message.ReadWideString("aUserID")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), IHTTPChatEvents).OnLogout(aUserID)
			Next
	End Sub

<System.Reflection.Obfuscation(Exclude:=True)> Public Shared Sub Invoke_OnSendMessage(ByVal ___Handlers As IROEventSinkHandlers, ByVal Message As IMessage)
			' All three fields are read before any handler runs, so a failed read stops the
			' dispatch before the first handler is called.
			Dim aSenderUserID As String = Message.ReadWideString("aSenderUserID")
		Dim aMessage As String = Message.ReadWideString("aMessage")
		Dim aIsPrivateMessage As Boolean = Message.ReadBoolean("aIsPrivateMessage")
			For __Index As Integer = 0 To ___Handlers.Count - 1
				DirectCast(___Handlers(__Index), IHTTPChatEvents).OnSendMessage(aSenderUserID, aMessage, aIsPrivateMessage)
			Next
	End Sub
End Class

End Namespace
