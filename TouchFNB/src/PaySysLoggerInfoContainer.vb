''' <summary>
''' Keeps a document number, cashier name and terminal ID in one lazily created shared instance;
''' Reset swaps in a fresh, empty instance, so earlier references keep the old values.
''' </summary>
Public Class PaySysLoggerInfoContainer
    Public Property DocumentNo As String
    Public Property CashierName As String
    Public Property TerminalID As String
    Private Shared _instance As PaySysLoggerInfoContainer


    Public Shared Function GetInstance() As PaySysLoggerInfoContainer
        If _instance Is Nothing Then
            _instance = New PaySysLoggerInfoContainer
        End If

        Return _instance
    End Function

    Public Shared Sub Reset()
        _instance = New PaySysLoggerInfoContainer
    End Sub
End Class
