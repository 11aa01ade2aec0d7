' Writes Lalamove auto-print log lines through FuncLib.WriteLog and drops DEBUG entries unless the
' LalamoveAutoPrintIsDebug app setting turns them on. The setting is read once, when the logger is
' constructed.
Imports System.Configuration

Public Class LalamoveAutoPrintLogger
    Implements ISmartLogger
    Public Property LogInfo As String Implements ISmartLogger.LogInfo
    Public Property LogLevel As LoggingInfoLevel Implements ISmartLogger.LogLevel
    Public Property IsDebugLog As Boolean = False
    Public Sub New()
        Dim IsDebug As String = System.Configuration.ConfigurationManager.AppSettings("LalamoveAutoPrintIsDebug")
        If String.IsNullOrWhiteSpace(IsDebug) Then
            IsDebug = String.Empty
        End If

        ' Comparison ignores case, so true, TRUE, y or Y enable debug output; a missing setting
        ' becomes empty and leaves it off.
        If IsDebug.ToLower = "true" Or IsDebug.ToLower = "y" Then
            IsDebugLog = True
        End If
    End Sub
    Public Sub LogData(LogLevel As LoggingInfoLevel, LogInfo As String, message As String) Implements ISmartLogger.LogData
        If LogLevel = LoggingInfoLevel.DEBUG And IsDebugLog = False Then
            Exit Sub
        End If
        ' Example: FATAL_ERROR with A and b is written as
        ' LalamoveAutoPrintLogger,LogLevel:FATAL_ERROR,LogInfo:A,message:b.
        Dim newMsg = String.Format("LalamoveAutoPrintLogger,LogLevel:{0},LogInfo:{1},message:{2}", LogLevel, LogInfo, message)
        FuncLib.WriteLog(newMsg)
    End Sub
End Class
