Imports SmartIMSConnectionLib.SmartIMSLibrary

''' <summary>
''' The program's link to the back-office application server: points SmartConnectionLib (and with
''' it SmartCommand) at the server, and logs in to one of its databases.
''' </summary>
Public Class SmartIMSSocket
    Private Shared FInstance As SmartIMSSocket

    Public Shared Function Instance() As SmartIMSSocket
        If FInstance Is Nothing Then
            FInstance = New SmartIMSSocket
        End If
        Return FInstance
    End Function

    ''' <summary>sTargetURL is host:port/bin, with or without http://.</summary>
    Public Sub InitSocketInstance(ByVal sTargetURL As String)
        If Not sTargetURL.Contains("://") Then
            sTargetURL = "http://" & sTargetURL
        End If
        SmartConnectionLib.ResetInstance(sTargetURL, "SmartIMSService")
    End Sub

    ''' <summary>The password is sent as stored, already encrypted. Throws when the server refuses.</summary>
    Public Sub LoginWithEncryptPassword(ByVal sUserName As String, ByVal sEncryptPassword As String, ByVal sDBName As String)
        Dim aUserInfo As UserInfo = Nothing
        If Not SmartConnectionLib.Instance.SmartLoginService.MultiDbLogin(sUserName, sEncryptPassword, sDBName, aUserInfo) Then
            Throw New Exception(String.Format("Login of {0} to database {1} failed", sUserName, sDBName))
        End If
        SmartConnectionLib.Instance.SmartUserInfo = aUserInfo
    End Sub
End Class
