''' <summary>
''' Records each payment terminal message as a row in the credit card terminal log table. Blank
''' document number, terminal and cashier values are filled from the shared
''' PaySysLoggerInfoContainer instance.
''' </summary>
Public Class PaySysLogger
    Implements ICreditCardTerminalLogger
    Public Sub LogData(DocumentNo As String, MessageData As String, MessageDataType As LogTerminalMessageModeEnum, UserCode As String) Implements ICreditCardTerminalLogger.LogData
        Dim strMessageDataTypeEnum As String = GetLogTerminalMessageModeString(MessageDataType)

        Dim infoContainer As PaySysLoggerInfoContainer = PaySysLoggerInfoContainer.GetInstance()

        Dim strDocNo As String = If(String.IsNullOrWhiteSpace(DocumentNo), infoContainer.DocumentNo, DocumentNo)
        Dim strDefaultTerminal As String = DefaultSetting.sTerminal
        ' Unlike the document number, the configured terminal takes priority here, and the
        ' container's terminal ID is used only when that setting is blank.
        Dim strTerminalID As String = If(String.IsNullOrWhiteSpace(strDefaultTerminal), infoContainer.TerminalID, strDefaultTerminal)
        ' A non-blank UserCode is not stored itself; it only selects the cashier from frmLogin
        ' instead of the container's name.
        Dim strCashierName As String = If(String.IsNullOrWhiteSpace(UserCode), infoContainer.CashierName, frmLogin.sCashier)

        Dim paysysTableAdapter As New FNBDataSetTableAdapters.SysLogCreditCardTerminalTableAdapter()

        paysysTableAdapter.Insert("PaySysECR", strDocNo, MessageData, strMessageDataTypeEnum, strCashierName, Date.Now, "N", strTerminalID)
    End Sub
    Private Function GetLogTerminalMessageModeString(MessageDataType As LogTerminalMessageModeEnum)
        Select Case MessageDataType
            Case LogTerminalMessageModeEnum.RECEIVE
                Return "R"
            Case LogTerminalMessageModeEnum.SEND
                Return "S"
        End Select
        ' Any direction other than RECEIVE or SEND is logged with an empty code.
        Return ""
    End Function
End Class
