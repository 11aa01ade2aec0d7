''' <summary>
''' Writes one log entry per call into the Lalamove system-log table. Each LoggingData call builds a
''' new dataset row from the LogLevel, LogModule and LogInfo properties, the current time and the
''' given message, then saves it through the table adapter. Both constructors set LogModule to
''' "LALAMOVE"; the two-argument one chains to the parameterless one first. Any failure is reported
''' through FuncLib.CatchError and not rethrown.
''' </summary>
Public Class LalamoveDBLogger

    Public Property LogLevel As LoggingInfoLevel
    Public Property LogInfo As String
    Public Property LogModule As String

    Private Shared _instance As EWalletDBLogging

    Public Sub New()
        Me.LogModule = "LALAMOVE"
    End Sub

    Public Sub New(ByVal LogLevel As LoggingInfoLevel, ByVal LogInfo As String)
        Me.New()
        Me.LogLevel = LogLevel
        Me.LogInfo = LogInfo
    End Sub

    Public Sub LoggingData(ByVal message As String)
        Try
            Dim lalaSysLogDS As New LalamoveDataSet
            Dim lalasysTrx_DT As LalamoveDataSet.SysLogAPITrxRowDataTable = lalaSysLogDS.SysLogAPITrxRow
            Dim rowsysTrx As LalamoveDataSet.SysLogAPITrxRowRow = lalaSysLogDS.SysLogAPITrxRow.NewSysLogAPITrxRowRow
            rowsysTrx.BeginEdit()
            rowsysTrx(lalasysTrx_DT.LogLevelColumn) = Me.LogLevel.ToString()
            rowsysTrx(lalasysTrx_DT.LogModuleColumn) = Me.LogModule.ToString()
            ' If LogInfo was never set, ToString throws here; the Catch reports it and no row is
            ' written.
            rowsysTrx(lalasysTrx_DT.LogInfoColumn) = Me.LogInfo.ToString()
            ' The date is stored as text in the current culture's format, not as a DateTime.
            rowsysTrx(lalasysTrx_DT.TrxDateColumn) = Now().ToString()
            rowsysTrx(lalasysTrx_DT.LogDataColumn) = message
            rowsysTrx.EndEdit()
            ' The row must be added to the table before Update, because Update only saves rows the
            ' table holds.
            lalaSysLogDS.SysLogAPITrxRow.Rows.Add(rowsysTrx)
            Dim ta As New TouchFNB.LalamoveDataSetTableAdapters.SysLogAPITrxRowTableAdapter()
            ta.Update(lalaSysLogDS.SysLogAPITrxRow)
        Catch ex As Exception
            FuncLib.CatchError("97200", "Error Logging EWallet Information. See error details.", ex.Message)
        End Try
    End Sub

End Class
