Imports System.Data.SqlClient

''' <summary>Writes e-wallet request and answer logs to SysLogEWalletTrx, with the level and label set before each write.</summary>
Public Class EWalletDBLogging
    Implements IEWalletLogging

    Private Shared _instance As EWalletDBLogging

    Public Shared Function GetInstance() As EWalletDBLogging
        If _instance Is Nothing Then _instance = New EWalletDBLogging()
        Return _instance
    End Function

    Public Property LogInfo As String Implements IEWalletLogging.LogInfo
    Public Property LogLevel As LoggingInfoLevel Implements IEWalletLogging.LogLevel

    ''' <summary>A log that cannot be written is reported and the payment goes on.</summary>
    Public Sub LoggingData(message As String) Implements IEWalletLogging.LoggingData
        Try
            Using conn As New SqlConnection(frmLogin.ConnectionString),
                  cmd As New SqlCommand("Insert Into SysLogEWalletTrx (LogLevel, LogInfo, TrxDate, LogData) Values (@LogLevel, @LogInfo, GetDate(), @LogData)", conn)
                cmd.Parameters.AddWithValue("@LogLevel", LogLevel.ToString())
                cmd.Parameters.AddWithValue("@LogInfo", If(LogInfo, ""))
                cmd.Parameters.AddWithValue("@LogData", If(message, ""))
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            FuncLib.WriteLog("EWalletDBLogging: " & ex.Message)
        End Try
    End Sub
End Class
