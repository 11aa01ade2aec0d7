' Declares a synchronous and an asynchronous service contract, each extending a multi-database
' login contract with a call that returns a connection string for a given connection name.
Imports RemObjects.SDK
Imports SmartAccLibrary
Imports RemObjects.DataAbstract.Server
Imports System.Data.Common

Namespace SmartIMSLibrary

    Public Interface ISmartMultiDBLoginService
        Inherits IMultiDbLoginServiceV5

        Function GetConnectionString(ByVal aConnectionName As String) As String


    End Interface

    Public Interface ISmartMultiDBLoginService_Async
        Inherits IMultiDbLoginServiceV5_Async

        ''' <summary>
        ''' Follows the .NET Begin/End pattern: EndGetConnectionString takes the IAsyncResult that
        ''' BeginGetConnectionString returned.
        ''' </summary>
        Function BeginGetConnectionString(ByVal aConnectionName As String, ByVal ___Callback As AsyncCallback, ByVal ___UserData As Object) As IAsyncResult
        Function EndGetConnectionString(ByVal ___AsyncResult As IAsyncResult) As String
        Function GetConnectionStringAsync(ByVal aConnectionName As String) As Task(Of String)

    End Interface

End Namespace
