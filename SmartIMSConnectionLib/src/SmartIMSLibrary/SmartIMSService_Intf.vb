' Shared Create overloads build a SmartIMSService_Proxy from a message and channel, a remote
' service, a Uri or a URL string, and return it typed as the partial ISmartIMSService interface.
Imports RemObjects.SDK
 
Namespace SmartIMSLibrary
  Partial Public Interface ISmartIMSService 

    End Interface
  
  Public Class CoSmartIMSService

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Both arguments go straight to the proxy constructor, and this method checks neither of them.
    ''' </summary>
    Public Shared Function Create(ByVal message As RemObjects.SDK.IMessage, ByVal clientChannel As RemObjects.SDK.IClientChannel) As ISmartIMSService
      Return New SmartIMSService_Proxy(message, clientChannel)
    End Function

    Public Shared Function Create(ByVal remoteService As RemObjects.SDK.IRemoteService) As ISmartIMSService
      Return New SmartIMSService_Proxy(remoteService)
    End Function

    Public Shared Function Create(ByVal uri As System.Uri) As ISmartIMSService
      Return New SmartIMSService_Proxy(uri)
    End Function

    Public Shared Function Create(ByVal url As String) As ISmartIMSService
      Return New SmartIMSService_Proxy(url)
    End Function
  End Class
  
End Namespace
