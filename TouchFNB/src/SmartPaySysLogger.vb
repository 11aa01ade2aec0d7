''' <summary>
''' Writes each terminal message as one row through the SysLogCreditCardTerminal table adapter,
''' tagged with source "PaySysECR", a direction code of "S", "R" or "N" and the fixed flag "N".
''' Blank document numbers and user codes fall back to the shared PaySysLoggerInfoContainer values,
''' so that container must be filled before logging for such rows to carry them.
''' </summary>
Public Class SmartPaySysLogger : Implements ICreditCardTerminalLogger
    Public Sub LogData(DocumentNo As String, MessageData As String, MessageDataType As LogTerminalMessageModeEnum, UserCode As String) Implements ICreditCardTerminalLogger.LogData
        Dim logTerminalMessageMode As String = CStr(GetLogTerminalMessageModeString(MessageDataType))
        Dim infoContainer As PaySysLoggerInfoContainer = PaySysLoggerInfoContainer.GetInstance
        Dim finalDocumentNo As String = If(String.IsNullOrWhiteSpace(DocumentNo), infoContainer.DocumentNo, DocumentNo)
        Dim finalTID As String = DefaultSetting.sTerminal
        ' The terminal ID prefers DefaultSetting.sTerminal and uses the container's TerminalID
        ' only when that setting is blank or whitespace.
        Dim finalTerminalID As String = If(String.IsNullOrWhiteSpace(finalTID), infoContainer.TerminalID, finalTID)
        Dim finalCashier As String = If(String.IsNullOrWhiteSpace(UserCode), infoContainer.CashierName, UserCode)
        Dim logDateTime As Date = Now
        Using creditCardTerminalLogAdapter As New FNBDataSetTableAdapters.SysLogCreditCardTerminalTableAdapter
            creditCardTerminalLogAdapter.Insert("PaySysECR", finalDocumentNo, MessageData, logTerminalMessageMode, finalCashier, logDateTime, "N", finalTerminalID)
        End Using
    End Sub

    Private Function GetLogTerminalMessageModeString(MessageDataType As LogTerminalMessageModeEnum) As Object
        Select Case MessageDataType
            Case LogTerminalMessageModeEnum.RECEIVE
                Return "R"
            Case LogTerminalMessageModeEnum.SEND
                Return "S"
            Case Else
                Return "N"
        End Select
    End Function
End Class
