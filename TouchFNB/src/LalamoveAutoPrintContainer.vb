' Polls orders stored as ASSIGNING_DRIVER on a timer and refreshes each one from the Lalamove API.
' It writes changed status and driver details back to the database, then prints a delivery slip
' when LalamoveAutoPrintSlipHelper says the change calls for one. The timer's Elapsed event calls
' RunAsyncTask, which stops the timer, runs one pass on a background task and re-arms the timer
' from a continuation, so the next interval counts from the end of the pass. Timer settings are
' re-read from DefaultSetting on each restart, and GetInstance returns one shared instance.
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Public Class LalamoveAutoPrintContainer
    Implements IDisposable
    Dim Logger As ISmartLogger
    Public CashierName As String = String.Empty
    ''' <summary>
    ''' Created when the class is first used; GetInstance hands back this same object every time.
    ''' </summary>
    Private Shared _instance As LalamoveAutoPrintContainer = New LalamoveAutoPrintContainer
    ''' <summary>
    ''' Replaced by RestartTimer; because it is declared WithEvents, assigning a new timer moves the
    ''' Elapsed handler to the new object.
    ''' </summary>
    Dim WithEvents _AutoRefreshTimer As New Timers.Timer
    ''' <summary>
    ''' Seconds between passes; it stays 10 until SetTimerSetting finds a positive configured span.
    ''' </summary>
    Dim _autoRefreshInterval As Integer = 10
    Public Sub New()
        Logger = New LalamoveAutoPrintLogger
        ' Leaves the timer built but stopped, so nothing polls until StartTimer or RunAsyncTask is
        ' called.
        RestartTimer()
    End Sub

    Private Sub RestartTimer()
        ' Settings are read first so the new timer gets the current interval.
        SetTimerSetting()
        _AutoRefreshTimer.Dispose()
        _AutoRefreshTimer = New Timers.Timer
        ' Interval is in milliseconds: 2 Minutes gives 120 seconds, which is 120000 ms.
        _AutoRefreshTimer.Interval = _autoRefreshInterval * 1000
        ' The new timer is left stopped for StartTimer to start; the seconds-to-milliseconds
        ' product above is Integer arithmetic, so it fits only up to 2,147,483 seconds.
        _AutoRefreshTimer.Stop()
    End Sub

    Private Sub SetTimerSetting()
        Dim timeFormat As String = DefaultSetting.sHomeDeliveryAutoRefreshTimeFormat
        Dim intervalInTimeFormat As Integer = DefaultSetting.fHomeDeliveryAutoRefreshIn

        Dim timerSpan As TimeSpan

        ' An unmatched unit leaves timerSpan at zero, so the previous interval is kept.
        Select Case timeFormat
            ' Each case compares against the enum member's name, so the setting must spell
            ' Seconds, Minutes or Hours exactly, including casing.
            Case frmLalamoveDeliveryOrder.AutoRefreshTimeFormatList.Seconds.ToString
                timerSpan = TimeSpan.FromSeconds(intervalInTimeFormat)
            Case frmLalamoveDeliveryOrder.AutoRefreshTimeFormatList.Minutes.ToString
                timerSpan = TimeSpan.FromMinutes(intervalInTimeFormat)
            Case frmLalamoveDeliveryOrder.AutoRefreshTimeFormatList.Hours.ToString
                timerSpan = TimeSpan.FromHours(intervalInTimeFormat)
        End Select

        ' Example: Hours with 3 gives 10800 seconds, so RestartTimer sets 10,800,000 ms; a zero or
        ' negative amount keeps the previous value.
        If timerSpan.TotalSeconds > 0 Then
            _autoRefreshInterval = Convert.ToInt32(timerSpan.TotalSeconds)
        End If
    End Sub

    Public Shared Function GetInstance() As LalamoveAutoPrintContainer
        Return _instance
    End Function

    Public Sub RunAsyncTask()
        ' Stopping first keeps further ticks from starting a second pass while this one runs.
        StopRefreshTimer()
        Dim tsk As New Task(New Action(AddressOf CheckLalamoveAssigningDriverIsPrint))
        ' Runs only when the pass ran to completion, re-arming the timer.
        tsk.ContinueWith(New Action(Of Task)(AddressOf StartTimerTask), TaskContinuationOptions.NotOnFaulted Or
                                       TaskContinuationOptions.NotOnCanceled Or
                                       TaskContinuationOptions.ExecuteSynchronously)

        ' Runs only when the pass faulted, so after a finished or failed pass exactly one
        ' continuation restarts the timer.
        tsk.ContinueWith(New Action(Of Task)(AddressOf CatchExceptionAndRestart), TaskContinuationOptions.NotOnRanToCompletion Or
                                       TaskContinuationOptions.NotOnCanceled Or
                                       TaskContinuationOptions.ExecuteSynchronously)
        ' Started only after both continuations are attached.
        tsk.Start()
    End Sub

    Public Sub StartTimer()
        ' Only the exact value Y enables polling; any other value leaves the timer off, so the
        ' continuation after a pass does not restart it either.
        If DefaultSetting.sHomeDeliveryIsAutoRefresh = "Y" Then
            ' Rebuilds the timer so a changed refresh setting takes effect on every restart.
            RestartTimer()
            _AutoRefreshTimer.Enabled = True
            _AutoRefreshTimer.Start()
            Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer.StartTimer", "Starting Lalalmove Auto Print")
        Else
            _AutoRefreshTimer.Stop()
            _AutoRefreshTimer.Enabled = False
            Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer.StartTimer", "sHomeDeliveryIsAutoRefresh is disabled")
        End If
    End Sub

    ''' <summary>
    ''' The task argument is ignored; it exists only to fit the Action(Of Task) continuation
    ''' signature.
    ''' </summary>
    Public Sub StartTimerTask(Task As Task)
        StartTimer()
    End Sub

    Public Sub StopRefreshTimer()
        _AutoRefreshTimer.Stop()
        _AutoRefreshTimer.Enabled = False
        Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer.StopRefreshTimer", "Stop Lalalmove Auto Print")
    End Sub

    Public Sub AutoRefreshTimerInterval() Handles _AutoRefreshTimer.Elapsed
        RunAsyncTask()
    End Sub

    Public Sub CatchExceptionAndRestart(task As Task)
        Dim Exception = task.Exception
        If task.IsFaulted AndAlso Exception Is Nothing Then
            Dim Jsn = JsonConvert.SerializeObject(task)
            Dim msg As String = String.Format("Task failed but no exception, TaskJson:{0}", Jsn)
            Logger.LogData(LoggingInfoLevel.FATAL_ERROR, "LalamoveAutoPrintContainer.CatchExceptionAndRestart", msg)
        Else
            Logger.LogData(LoggingInfoLevel.FATAL_ERROR, "LalamoveAutoPrintContainer.CatchExceptionAndRestart", "Exception:" & Exception.ToString())
        End If
        ' Polling resumes after a failed pass, still subject to the Y setting.
        StartTimer()
    End Sub

    Private Sub CheckLalamoveAssigningDriverIsPrint()
        Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer.StartTimer", "CheckLalamoveAssigningDriverIsPrint")
        ' Each pass checks only rows whose stored status is ASSIGNING_DRIVER.
        Dim Adpt As New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
        Dim Dt As LalamoveDataSet.AcvwLalmoveDeliveryOrderMDataTable = Adpt.GetDataByDeliveryStatus("ASSIGNING_DRIVER")
        For Each R As LalamoveDataSet.AcvwLalmoveDeliveryOrderMRow In Dt.Rows
            Dim LalamoveGuid As Guid = R.AcLalamoveGUID
            Dim OrderRef As String = R.LalamoveOrderRef
            ' Status as stored before any update; it is compared with the API status below to
            ' detect a change.
            Dim Currentstatus As String = R.DeliveryStatus
            Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", String.Format("Process orderRef:{0}", OrderRef))

            Dim GetDetailResp As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response = Nothing
            Dim LalamoveController As New LalamoveV3GetDetailController
            Try
                GetDetailResp = LalamoveController.GetOrderDetail(OrderRef)
            Catch ex As Exception
                Dim Msg As String = String.Format("orderRef:{0},{1}", OrderRef, ex.ToString)
                Logger.LogData(LoggingInfoLevel.FATAL_ERROR, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", Msg)
                ' An API failure skips just this order, so the rest of the pass continues.
                Continue For
            End Try

            If GetDetailResp Is Nothing Then
                Continue For
            End If

            Dim DeliveryData As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response.DataResponse = GetDetailResp.data

            ' Database writes happen only on a status change; an exception from them or from the
            ' print step is not caught here, so it faults the task and ends the pass for the
            ' remaining rows.
            If Currentstatus <> GetDetailResp.data.status.ToString Then
                Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", String.Format("DB Updating orderRef:{0}", OrderRef))
                LalamoveDBRepo.UpdateOrderDetailIntoDB(LalamoveGuid, GetDetailResp)
                UpdateDriverIntoDB(OrderRef, DeliveryData.driverId)
            End If

            Dim AutoPrintHelper As New LalamoveAutoPrintSlipHelper
            ' Passes the pre-update stored status, so a move from ASSIGNING_DRIVER to PICKED_UP or
            ' COMPLETED triggers a print.
            Dim IsRequiredPrintSlip As Boolean = AutoPrintHelper.IsRequiredPrintDeliverySlip(OrderRef, Currentstatus, DeliveryData.status.ToString)


            If IsRequiredPrintSlip Then
                Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", String.Format("Printing orderRef:{0}", OrderRef))
                Dim LalamoveController1 As New LalamoveDeliveryOrderPrintSlip_Controller
                LalamoveController1.PrintSlip(OrderRef)
            End If
            Logger.LogData(LoggingInfoLevel.DEBUG, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", String.Format("End Process orderRef:{0}", OrderRef))
        Next
    End Sub

    ''' <summary>
    ''' Task body for SetupLalamoveDetailResponseTask: it reads OrderRef from the anonymous state
    ''' object by late binding, and it logs and rethrows any API failure so the task faults.
    ''' </summary>
    Private Function GetLalamoveAssigningDriverDetailResponse(objectState As Object) As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response
        Dim OrderRef As String = objectState.OrderRef
        Dim GetDetailResp As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response = Nothing
        Dim LalamoveController As New LalamoveV3GetDetailController
        Try
            GetDetailResp = LalamoveController.GetOrderDetail(OrderRef)
        Catch ex As Exception
            Dim Msg As String = String.Format("orderRef:{0},{1}", OrderRef, ex.ToString)
            Logger.LogData(LoggingInfoLevel.FATAL_ERROR, "LalamoveAutoPrintContainer - CheckLalamoveAssigningDriverIsPrint", Msg)
            Throw ex
        End Try
        Return GetDetailResp
    End Function

    Private Sub UpdateDriverIntoDB(orderRef As String, driverId As String)
        Dim LalamoveController As New LalamoveV3DriverController
        ' No driver response means nothing is written for this driver.
        Dim GetDetailResp As SmartLalamoveAPI.V3.POCO.GetDriverDetail_Response = LalamoveController.DoGetDriverDetail(orderRef, driverId)
        If GetDetailResp Is Nothing Then
            Exit Sub
        End If

        Dim DriverParam As Lalamove_AcLalamoveDriver_DBParam = New Lalamove_AcLalamoveDriver_DBParam(driverId, GetDetailResp)

        ' Stores the driver details from the API response together with the driver id.
        LalamoveDBRepo.InsertNewUpdateExistLalamoveDriver(DriverParam)
    End Sub

    ''' <summary>
    ''' Fetches details for every ASSIGNING_DRIVER order in parallel and returns them keyed by each
    ''' order's GUID.
    ''' </summary>
    Private Function SetupLalamoveDetailResponseTask() As Dictionary(Of Guid, SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response)
        Dim creditTaskList As New List(Of Task(Of SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response))()

        Dim Adpt As New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
        Dim Dt As LalamoveDataSet.AcvwLalmoveDeliveryOrderMDataTable = Adpt.GetDataByDeliveryStatus("ASSIGNING_DRIVER")
        Dim LalamoveGuid As Guid
        Dim OrderRef As String
        Dim Currentstatus As String
        For Each R As LalamoveDataSet.AcvwLalmoveDeliveryOrderMRow In Dt.Rows
            LalamoveGuid = R.AcLalamoveGUID
            OrderRef = R.LalamoveOrderRef
            Currentstatus = R.DeliveryStatus
            Dim creditParam = New With {OrderRef, LalamoveGuid}
            ' Each task carries its reference and GUID as AsyncState so results can be matched
            ' back after waiting.
            Dim task As Task(Of SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response) = Threading.Tasks.Task.Factory.StartNew(Of SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response)(AddressOf GetLalamoveAssigningDriverDetailResponse, creditParam)
            creditTaskList.Add(task)
        Next
        Dim allCreditTasks As Task(Of SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response)() = creditTaskList.ToArray()
        Try
            ' WaitAll throws if any task faulted; the exception is logged and the results are
            ' still collected below.
            Task.WaitAll(allCreditTasks)
        Catch ex As Exception
            Logger.LogData(LoggingInfoLevel.FATAL_ERROR, "LalamoveAutoPrintContainer.SetupLalamoveDetailResponseTask.WaitAll", ex.ToString)
        End Try
        Dim AllResponse As New Dictionary(Of Guid, SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response)
        For Each Task As Task(Of SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response) In creditTaskList
            Dim ResponseGuid As Guid = Task.AsyncState.LalamoveGuid
            Dim Result As SmartLalamoveAPI.V3.POCO.GetOrderDetail_Response = Nothing
            If Task.IsCompleted Then
                Result = Task.Result
            End If
            ' Dictionary.Add throws if two rows share the same GUID.
            AllResponse.Add(ResponseGuid, Result)
        Next
        Return AllResponse
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Releases the timer; a later StartTimer builds a fresh one through RestartTimer.
                _AutoRefreshTimer.Dispose()
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
    End Sub
#End Region

End Class
