Imports System.Configuration

Namespace Global.SmartAccLibrary

    ''' <summary>The POS program's own database on this machine, as its config file names it.</summary>
    Public Class SmartClientEmbeddedDB
        Private Shared FInstance As SmartClientEmbeddedDB

        Public Shared Function Instance() As SmartClientEmbeddedDB
            If FInstance Is Nothing Then
                FInstance = New SmartClientEmbeddedDB
            End If
            Return FInstance
        End Function

        Public Function retrievePOSConnectionString() As String
            Return ConfigurationManager.ConnectionStrings("TouchFNB.My.MySettings.FNBConnectionString")?.ConnectionString
        End Function
    End Class

End Namespace
