' Stand-in for the back-office application server (SmartIMS). It answers the SmartIMSService and
' SmartMultiDBLoginService calls of SmartIMSConnectionLib over the RemObjects stand-in by running
' them on the back-office SQL Server database through System.Data.SqlClient.
' Start: mono SmartIMSServer.exe <port> "<connection string>"; without arguments it takes appSettings
' Port and connectionStrings BackOffice from SmartIMSServer.exe.config.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Threading
Imports RemObjects.SDK

Public Module Program

    Sub Main(args As String())
        Dim port = CInt(If(args.Length > 0, args(0), ConfigurationManager.AppSettings("Port")))
        Dim connectionString = If(args.Length > 1, args(1), ConfigurationManager.ConnectionStrings("BackOffice")?.ConnectionString)
        Start(port, connectionString)
        Console.WriteLine("SmartIMSServer: http://localhost:{0}/bin on {1}", port, New SqlConnectionStringBuilder(connectionString).DataSource)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Listens on port; each client works on the database of connectionString until it
    ''' logs in to another one.</summary>
    Public Function Start(port As Integer, connectionString As String) As IpHttpServerChannel
        Dim sessions As New Dictionary(Of Guid, Session)
        Dim sessionOf = Function(clientID As Guid)
                            SyncLock sessions
                                If Not sessions.ContainsKey(clientID) Then sessions(clientID) = New Session With {.ClientID = clientID, .ConnectionString = connectionString}
                                Return sessions(clientID)
                            End SyncLock
                        End Function
        Dim channel As New IpHttpServerChannel With {.Port = port}
        channel.Services("SmartIMSService") = Function(clientID) New SmartIMSService(sessionOf(clientID))
        channel.Services("SmartMultiDBLoginService") = Function(clientID) New SmartMultiDBLoginService(sessionOf(clientID), connectionString)
        channel.Activate()
        Return channel
    End Function

End Module

Public Class Session
    Public ClientID As Guid
    Public ConnectionString As String
End Class
