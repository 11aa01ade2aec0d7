' Runs one card-terminal payment, either a sale or a void, for a fixed amount and shows its
' progress and outcome. Loading the form calls Process, which resets the labels, hides the
' buttons, hands the terminal call to a nested controller that runs it on a background task, and
' starts a one-second countdown that eventually reveals Cancel. Each controller attaches
' continuations on the UI thread: one interprets a completed response, the other handles cancelled
' or faulted tasks. Both controllers report through _IsTransactionSuccess and
' SmartPaysysECRResponse, and they share the form's _paySysERCManager.
Imports System.Threading
Imports Newtonsoft.Json
Imports TouchFNB.PayECRx32
Imports System.Text
Imports System.Timers

Public Class frmGHLPaySysECRPayment

	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Error code passed to FuncLib.InsertError and FuncLib.CatchError by the form and both nested
	''' controllers.
	''' </summary>
	Public Const CATCHERROR_PAYSYS = 95001

	''' <summary>
	''' The IsTransactionSuccess setter is empty, so this value changes only when the nested
	''' controllers write this field directly.
	''' </summary>
	Private _IsTransactionSuccess As Boolean = False
	''' <summary>
	''' Wraps the default ECR from PaysysECRFactory. The controllers call its sale and void methods
	''' from background tasks, and both btnCancel and the cancelled-sale path call CancelECRProcess
	''' on it.
	''' </summary>
	Private _paySysERCManager As SmartPaySysManager
	Private _transactionAmount As Decimal
	Private _operationType As PaySysOperationTypeEnum

	''' <summary>
	''' Used only by sales. It is converted to a host number by PaySysHostTypeEnumHelper and
	''' defaults to ALL unless the three-argument constructor supplies another value.
	''' </summary>
	Public Property PaySysHostType() As PaySysHostTypeEnum
	''' <summary>
	''' Used only by the void path, which passes it to DoVoidTransaction unchanged.
	''' </summary>
	Public Property VoidHostNo() As String
	Public Property IsTransactionSuccess() As Boolean
		Set(value As Boolean)

		End Set
		Get
			Return _IsTransactionSuccess
		End Get

	End Property

	''' <summary>
	''' Holds the terminal response after a successful sale or void. The void path sets it to
	''' Nothing on failure, while the sales path leaves any earlier value in place.
	''' </summary>
	Public Property SmartPaysysECRResponse As ISmartPaysysECRResponse

	''' <summary>
	''' Read inside the void background task when that task runs, so it must be set before the form
	''' loads.
	''' </summary>
	Public VoidTransactionNumber As String = String.Empty


	''' <summary>
	''' Amount and operation type are stored before InitializeComponent because Load, and with it
	''' the terminal call, reads them later.
	''' </summary>
	Public Sub New(transactionAmount As Decimal, operationType As PaySysOperationTypeEnum)
		_transactionAmount = transactionAmount
		_operationType = operationType
		PaySysHostType = PaySysHostTypeEnum.ALL

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		Dim ecr32 As ECR = PaysysECRFactory.GetInstance().CreateDefaultECR()
		_paySysERCManager = New SmartPaySysManager(ecr32)
		' Theme colours are applied only when the configured theme is not "Default".
		If DefaultSetting.sSysTheme <> "Default" Then
			LoadCustomTheme()
		End If

		' Shrinks the cancel icon to 66% of the button size. For a 90x60 button, 59.4 rounds to 59
		' and 39.6 rounds to 40, giving a 59x40 bitmap. The designer must have set an image for
		' this to work.
		Dim img As Image = btnCancel.Image
		Dim scale As Decimal = 0.66D
		Dim newWidth = Convert.ToInt32(btnCancel.Width * scale)
		Dim newHeight = Convert.ToInt32(btnCancel.Height * scale)
		Dim resized As Bitmap = New Bitmap(img, New Size(newWidth, newHeight))
		btnCancel.Image = resized
	End Sub

	''' <summary>
	''' Chains to the two-argument constructor, which sets the host type to ALL, and then replaces
	''' it with the host type given here.
	''' </summary>
	Public Sub New(transactionAmount As Decimal, operationType As PaySysOperationTypeEnum, HostNoType As PaySysHostTypeEnum)
		Me.New(transactionAmount, operationType)

		Me.PaySysHostType = HostNoType
	End Sub

	Public Sub LoadCustomTheme()
		Me.Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
		Me.Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
		btnRetry.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
		btnRetry.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
		btnCancel.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
	End Sub

	''' <summary>
	''' Runs on Load and on Retry. All three buttons are hidden so the user cannot act until the
	''' countdown ends or a result arrives.
	''' </summary>
	Private Sub Process()

		lblProcess.Text = "PROCESSING..."
		lblProcess.ForeColor = Color.White
		lblStatus.Text = String.Empty
		lblResponse.Text = String.Empty

		lbl_WaitTimer.Text = GetTimerDisplay()
		btnRetry.Visible = False
		btnCancel.Visible = False
		btnClose.Visible = False
		'starts process

		If _operationType = PaySysOperationTypeEnum.SALES Then
			DoSales()
		ElseIf _operationType = PaySysOperationTypeEnum.VOID Then
			DoVoid()
		End If

		' The controllers' continuations are queued to this same UI thread, so none of them can
		' run until Process returns. That means the timer created here exists before they call
		' StopCancelVisibleTimer.
		EnabledCancelVisibleTimer()
	End Sub

	''' <summary>
	''' Starts the sale in the background and returns at once. result is never assigned, so the
	''' return value is False and the real outcome arrives through the controller's continuations.
	''' </summary>
	Public Function DoSales() As Boolean
		Dim result As Boolean

		Dim initialMessage As String = "PROCESSING SALES..."
		lblProcess.Text = initialMessage
		WriteMessageToRTB(initialMessage)

		Dim _salesAsyncController As PaySys_SalesAsync_Controller
		_salesAsyncController = New PaySys_SalesAsync_Controller(Me)
		_salesAsyncController.DoSalesTaskAsync()
		Return result
	End Function

	''' <summary>
	''' Seconds left before Cancel is shown. It starts at 30 and each timer tick lowers it by one,
	''' down to a floor of 1.
	''' </summary>
	Dim _TimerLeft As Integer = 30

	''' <summary>
	''' The card type comes from PaySysContainer, which a successful sale fills in
	''' ProcessSales_Success.
	''' </summary>
	Private Sub DoVoid()
		Dim PaysysECRCardTypeEnumHelper As New PaySysCardTypeEnumHelper
		Dim cardType As String = PaySysContainer.GetInstance().PaySysPaymentResult_CardType
		Dim CardTypeEnum As PaySysCardTypeEnum = PaysysECRCardTypeEnumHelper.GetEnumByString(cardType)
		' A card type of NONE leaves lblStatus empty.
		If CardTypeEnum <> PaySysCardTypeEnum.NONE Then
			lblStatus.Text = "Card Type: " & PaysysECRCardTypeEnumHelper.GetNameByEnum(CardTypeEnum)
		End If
		Dim firstProcessMessage = "PROCESSING VOID..."
		WriteMessageToRTB(firstProcessMessage)
		Dim _PaysysVoidAsyncController As New PaySys_VoidAsync_Controller(Me)
		_PaysysVoidAsyncController.DoVoidTaskAsyc()
	End Sub

	''' <summary>
	''' Starts the terminal transaction as soon as the form loads.
	''' </summary>
	Private Sub frmGHLCreditCardPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Process()
	End Sub

	Private Sub frmGHLCreditCardPayment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		Me.Dispose()


	End Sub

	Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
		' Asks the terminal to abort, resets the payment-type combo on frmPayment to its first
		' entry, and closes without marking success.
		_paySysERCManager.CancelECRProcess()
		frmPayment.cboPaymentType.SelectedIndex = 0
		Me.Close()

	End Sub

	Private Sub btnRetry_Click(sender As Object, e As EventArgs) Handles btnRetry.Click
		Process()
	End Sub

	Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	''' <summary>
	''' Marshals the append through Invoke so background code can call this too. If the control
	''' cannot invoke, the InvalidOperationException is logged with InsertError rather than thrown.
	''' </summary>
	Private Sub WriteMessageToRTB(Msg As String)
		Try
			If Not rtbMessage Is Nothing Then
				rtbMessage.Invoke(Sub()
									  rtbMessage.AppendText(Msg)
									  rtbMessage.AppendText(Environment.NewLine)
								  End Sub)
			End If


		Catch exc As InvalidOperationException

			FuncLib.InsertError(CATCHERROR_PAYSYS, exc.Message, exc.ToString)

		End Try
	End Sub

	''' <summary>
	''' Toggles the message log and resizes the form by the log's height so the rest of the layout
	''' keeps its size. With a 120 px log, a 300 px form becomes 420 px and then returns to 300 px.
	''' </summary>
	Private Sub lblWait_Click(sender As Object, e As EventArgs) Handles lblWait.Click
		If rtbMessage.Visible = False Then
			rtbMessage.Visible = True
		Else
			rtbMessage.Visible = False
		End If


		If rtbMessage.Visible = True Then
			Me.Height += rtbMessage.Height
		Else
			Me.Height -= rtbMessage.Height
		End If


	End Sub

	''' <summary>
	''' A Nothing response produces a generic failure text only. A real response shows its status
	''' code and remark, marks the label FAILED in red, and reveals Cancel.
	''' </summary>
	Private Sub ProcessFailedCommunicationECR(ecrResponseData As ECRResponseData)
		If ecrResponseData Is Nothing Then
			Me.lblStatus.Text = "TASK FAILED."
			Me.lblResponse.Text = "Task result ecrResponseData is empty."
			Dim message = String.Format("Transaction Failed to Complete. Task failed.")
			WriteMessageToRTB(message)
			Return
		End If

		Dim TaskResult As ECRResponseData = ecrResponseData
		Dim StatusCode As String = TaskResult.StatusCode

		lblStatus.Text = "Status Code: " & StatusCode & vbCrLf & "**To Cancel Please Press Cancel Button on Credit Card Terminal"
		lblResponse.Text = TaskResult.StatusRemark
		lblProcess.Text = "FAILED"
		lblProcess.ForeColor = Color.Red
		btnCancel.Visible = True

		Dim failedMessage = String.Format("Transaction Failed to Complete. Status Code: {0}. Status remark: {1}", StatusCode, TaskResult.StatusRemark)
		WriteMessageToRTB(failedMessage)
	End Sub

	''' <summary>
	''' Used when the terminal answered but declined. The status code is looked up in
	''' X990ResponseCodeInfoFacade for advice and a description, and unknown codes fall back to
	''' "CANCEL AND TRY AGAIN." and "No description.".
	''' </summary>
	Private Sub ProcessFailedStatusCode(taskResultStatusCode As String)
		Me.lblProcess.Text = "FAILED"
		Me.lblProcess.ForeColor = Color.Red
		btnCancel.Visible = True
		Dim statusCode As String = taskResultStatusCode
		Try
			Dim X990ResponseCodeInfoFacade As New X990ResponseCodeInfoFacade()
			Dim X990ResponseInfo As IX990ResponseCodeInfo
			X990ResponseInfo = X990ResponseCodeInfoFacade.GetResponseInfoByStatusCode(statusCode)
			Dim statusCode_Display As String = taskResultStatusCode

			Dim advAction As String = "CANCEL AND TRY AGAIN."
			If X990ResponseInfo IsNot Nothing Then
				advAction = X990ResponseInfo.ActionAdvise
			End If

			Dim statustextformate As String = "Status Code: {0}" & vbCrLf & "{1}"
			Dim statusText As String = String.Format(statustextformate, statusCode_Display, advAction)
			Me.lblStatus.Text = statusText

			Dim description = "No description."
			If X990ResponseInfo IsNot Nothing Then
				description = X990ResponseInfo.Description
			End If
			Me.lblResponse.Text = description
			' Pumps pending messages so the new label texts repaint before the log line is
			' written.
			Application.DoEvents()
			Dim failedMessage = String.Format("Transaction Failed to Complete. Status Code: {0}. Advise Action: {1}", statusCode_Display, advAction)
			WriteMessageToRTB(failedMessage)

		Catch ex As Exception
			FuncLib.CatchError(CATCHERROR_PAYSYS, ex.Message, ex.ToString)
		End Try
	End Sub

	''' <summary>
	''' WithEvents wires the Elapsed handler below, and SynchronizingObject = Me makes Elapsed run
	''' on the UI thread so it can touch controls.
	''' </summary>
	Private WithEvents _cancelButtonVisibleTimer As Timers.Timer

	Private Sub EnabledCancelVisibleTimer()
		Const WriteCancelButtonDelay As Integer = 1000
		_cancelButtonVisibleTimer = New Timers.Timer(WriteCancelButtonDelay)
		_cancelButtonVisibleTimer.SynchronizingObject = Me
		_cancelButtonVisibleTimer.Enabled = True
		_cancelButtonVisibleTimer.Start()
	End Sub

	Private Sub CancelButtonVisibleTimer_Elapsed() Handles _cancelButtonVisibleTimer.Elapsed
		' Starting from 30, ticks 1 through 29 display 29s down to 1s. On tick 30 the value is 1,
		' so the timer stops and Cancel appears, about 30 seconds after Process started.
		If _TimerLeft > 1 Then
			_TimerLeft -= 1
			lbl_WaitTimer.Text = GetTimerDisplay()
			Return
		End If
		StopCancelVisibleTimer()
	End Sub

	''' <summary>
	''' Also called by the controllers as soon as the terminal responds, which reveals Cancel early
	''' and hides the countdown. The timer is disposed here, so each Process run creates a new one.
	''' </summary>
	Private Sub StopCancelVisibleTimer()
		btnCancel.Visible = True
		lbl_WaitTimer.Visible = False
		_cancelButtonVisibleTimer.Enabled = False
		_cancelButtonVisibleTimer.Dispose()
	End Sub


	Private Function GetTimerDisplay() As String
		Return _TimerLeft.ToString() & "s"
	End Function

	'New Async Controller
	Private Class PaySys_SalesAsync_Controller
		Implements IDisposable

		''' <summary>
		''' Its token is handed to the sales task, CancelOrFaultSalesProcess checks it for a
		''' requested cancellation, and Dispose releases it.
		''' </summary>
		Private taskCancellationSource As CancellationTokenSource
		Private _frm As frmGHLPaySysECRPayment
		Private _PaysysLogger As ICreditCardTerminalLogger = New SmartPaySysLogger
		Private disposedValue As Boolean

		Public Sub New(frm As frmGHLPaySysECRPayment)
			_frm = frm
		End Sub
		Public Sub DoSalesTaskAsync()
			Dim documentNo As String = PaySysLoggerInfoContainer.GetInstance().DocumentNo
			_PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller.DoSalesTaskAsync", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
			Dim hostTypeEnum As PaySysHostTypeEnum = _frm.PaySysHostType
			Dim hostNo As String = PaySysHostTypeEnumHelper.GetHostNoByEnum(hostTypeEnum)

			taskCancellationSource = New CancellationTokenSource

			' Created unstarted so that both continuations are attached before Start at the end of
			' this method. The body runs DoSalesTransaction off the UI thread with the form's
			' amount and the resolved host number.
			Dim _salesTask As Task(Of ECR_Sale_Response) = New Task(Of ECR_Sale_Response)(Function()
																							  _PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller._paySysERCManager.DoSalesTransaction", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
																							  Return _frm._paySysERCManager.DoSalesTransaction(_frm._transactionAmount, hostNo)
																						  End Function, taskCancellationSource.Token)


			' Captured here because this method is reached from Load or Retry on the UI thread, so
			' continuations scheduled on it can update the form's controls.
			Dim uiContext As TaskScheduler = TaskScheduler.FromCurrentSynchronizationContext()

			'uses ui thread
			_salesTask.ContinueWith(Sub(task As Task(Of ECR_Sale_Response))
										Try
											_PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller._paySysERCManager.DoSalesTransaction,ContinueWith.OnlyOnRanToCompletion", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
											_frm.StopCancelVisibleTimer()
											_frm.lblProcess.Text = "PROCESSING SALES RESULT..."
											Dim taskResult As ECR_Sale_Response = task.Result
											ProcessSalesTransactionResult(taskResult)
											_PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller._paySysERCManager.DoSalesTransaction,ContinueWith.OnlyOnRanToCompletion.END", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
										Catch ex As Exception
											HandleTaskException(task, ex)
										Finally
										End Try

									End Sub, CancellationToken.None, TaskContinuationOptions.OnlyOnRanToCompletion, uiContext)

			_salesTask.ContinueWith(AddressOf CancelOrFaultSalesProcess, CancellationToken.None, TaskContinuationOptions.NotOnRanToCompletion, uiContext)

			_salesTask.Start()
		End Sub

		Public Sub ProcessSalesTransactionResult(taskResult As ECR_Sale_Response)
			Dim documentNo As String = PaySysLoggerInfoContainer.GetInstance().DocumentNo
			_PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller._paySysERCManager.DoSalesTransaction,ContinueWith.OnlyOnRanToCompletion.ProcessSalesTransactionResult", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)

			Dim SalesSuccessful = False

			'Check Status Code
			Dim ECRResponseData As ECRResponseData = taskResult.ECRResponseData
			' Terminal status "0" with IsTransactionSuccess means approved. Status "0" without
			' success means the terminal answered but declined, and the response's own StatusCode
			' is then explained. Any other terminal status is treated as a communication failure.
			' For example, ECRResponseData.StatusCode "0" with IsTransactionSuccess False goes to
			' ProcessFailedStatusCode.
			If ECRResponseData.StatusCode = "0" And taskResult.IsTransactionSuccess Then
				SalesSuccessful = ProcessSales_Success(taskResult)
			ElseIf ECRResponseData.StatusCode = "0" Then
				_frm.ProcessFailedStatusCode(taskResult.StatusCode)
				SalesSuccessful = False
			Else
				_frm.ProcessFailedCommunicationECR(taskResult.ECRResponseData)
			End If

			_frm.btnClose.Visible = True
			_frm._IsTransactionSuccess = SalesSuccessful
			If SalesSuccessful Then
				' This runs inside a UI-thread continuation, so the captured context is the form's
				' and Close runs on the UI thread.
				Task.Delay(2000).ContinueWith(Sub(t) _frm.Close(), TaskScheduler.FromCurrentSynchronizationContext())
			End If
		End Sub

		Private Function ProcessSales_Success(taskResult As ECR_Sale_Response) As Boolean
			Dim cardHolderName As String = If(String.IsNullOrEmpty(taskResult.CardholderName), "", taskResult.CardholderName)
			_frm.lblStatus.Text = "Name: " & taskResult.CardholderName

			_frm.lblProcess.Text = "APPROVED"
			_frm.lblProcess.ForeColor = Color.Green
			_frm.WriteMessageToRTB("Transaction Successfully Completed. Status Code: " & taskResult.StatusCode)
			_frm.btnRetry.Visible = False
			_frm.btnCancel.Visible = False
			_frm.SmartPaysysECRResponse = taskResult
			' Stored in the shared container so a later void can show the card type.
			PaySysContainer.GetInstance().PaySysPaymentResult_CardType = taskResult.CardType

			' The form closes two seconds later, without blocking the UI thread.
			Return True
		End Function


		''' <summary>
		''' A requested cancellation tells the terminal to abort and then processes whatever
		''' response the task holds. A fault is logged and closes the form. Any remaining case
		''' processes the response and then shows the status-code explanation.
		''' </summary>
		Public Sub CancelOrFaultSalesProcess(task As Task(Of ECR_Sale_Response))
			Try
				Dim documentNo As String = PaySysLoggerInfoContainer.GetInstance().DocumentNo
				_PaysysLogger.LogData(documentNo, "PaySys_SalesAsync_Controller._paySysERCManager.DoSalesTransaction,ContinueWith.CancelOrFaultSalesProcess", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
				_frm.StopCancelVisibleTimer()
				_frm.btnClose.Visible = True

				'Prevent re-trigger Paysys.
				If taskCancellationSource IsNot Nothing And taskCancellationSource.IsCancellationRequested Then
					_frm.lblProcess.Text = "CANCELLED PROCESS."
					_frm.WriteMessageToRTB("Please wait until machine is ready and try again.")
					_frm._paySysERCManager.CancelECRProcess()

					Dim taskResult As ECR_Sale_Response = task.Result
					ProcessSalesTransactionResult(taskResult)

				ElseIf task.IsFaulted Then
					Dim ex As Exception = task.Exception
					FuncLib.CatchError(CATCHERROR_PAYSYS, ex.Message, ex.ToString)

					_frm.Close()
				Else
					Dim taskResult As ECR_Sale_Response = task.Result
					ProcessSalesTransactionResult(taskResult)
					_frm.ProcessFailedStatusCode(taskResult.StatusCode)
				End If
			Catch ex As Exception
				HandleTaskException(task, ex)
			Finally

			End Try
		End Sub

		''' <summary>
		''' Logs the exception together with a JSON.NET serialisation of the task so the task's
		''' state is kept for diagnosis.
		''' </summary>
		Private Sub HandleTaskException(task As Task(Of ECR_Sale_Response), ex As Exception)
			Dim taskStringDetail As String = "Failed task detail:" & JsonConvert.SerializeObject(task)
			Dim exceptionDetail As String = "exception detail: " & ex.ToString()
			Dim sb As New StringBuilder()

			sb.AppendLine(exceptionDetail).AppendLine("").AppendLine(taskStringDetail)
			FuncLib.CatchError(CATCHERROR_PAYSYS, "Paysys failed sales", sb.ToString)

		End Sub

		''' <summary>
		''' Releases the cancellation source once; later calls only set disposedValue again.
		''' </summary>
		Protected Overridable Sub Dispose(disposing As Boolean)
			If Not disposedValue Then
				If taskCancellationSource IsNot Nothing Then
					taskCancellationSource.Dispose()
				End If
			End If
			disposedValue = True
		End Sub

		Public Sub Dispose() Implements IDisposable.Dispose
			Dispose(True)
			GC.SuppressFinalize(Me)
		End Sub
	End Class

	''' <summary>
	''' Unlike the sales controller, this one has no cancellation source. StartNew launches the task
	''' immediately, and continuations attached afterwards still run even if the task has already
	''' finished.
	''' </summary>
	Private Class PaySys_VoidAsync_Controller
		Private _frm As frmGHLPaySysECRPayment
		Private _PaysysLogger As ICreditCardTerminalLogger = New SmartPaySysLogger

		Public Sub New(frmGHLPaySysECRPayment As frmGHLPaySysECRPayment)
			_frm = frmGHLPaySysECRPayment
		End Sub

		Public Sub DoVoidTaskAsyc()
			Dim documentNo As String = PaySysLoggerInfoContainer.GetInstance().DocumentNo

			Dim hostNo As String = _frm.VoidHostNo

			Dim _taskVoidTransaction As Task(Of ECR_VoidTransaction_Response) = Task.Factory.StartNew(Function()
																										  ' VoidTransactionNumber is read on the background
																										  ' thread when the task runs, not when the controller
																										  ' is created.
																										  Dim voidTransactionNumber As String = _frm.VoidTransactionNumber
																										  Return _frm._paySysERCManager.DoVoidTransaction(_frm._transactionAmount, hostNo, voidTransactionNumber)
																									  End Function)

			Dim uiContext As TaskScheduler = TaskScheduler.FromCurrentSynchronizationContext()

			'ProcessResultUIContinue
			_taskVoidTransaction.ContinueWith(Sub(task As Task(Of ECR_VoidTransaction_Response))
												  _PaysysLogger.LogData(documentNo, "PaySys_VoidAsync_Controller.DoVoidTaskAsyc.ContinueWith.OnlyOnRanToCompletion", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
												  _frm.StopCancelVisibleTimer()
												  _frm.lblProcess.Text = "PROCESSING VOID RESULT..."
												  Dim taskResult As ECR_VoidTransaction_Response = task.Result
												  ProcessVoidTransactionResult(taskResult)
											  End Sub,
											  CancellationToken.None,
											  TaskContinuationOptions.OnlyOnRanToCompletion,
											  uiContext)

			_taskVoidTransaction.ContinueWith(AddressOf CancelOrFaultedVoidProcess, CancellationToken.None, TaskContinuationOptions.NotOnRanToCompletion, uiContext)
		End Sub


		Private Sub ProcessVoidTransactionResult(taskResult As ECR_VoidTransaction_Response)
			Dim voidSuccessful As Boolean = False
			Dim ECRResponseData As ECRResponseData = taskResult.ECRResponseData
			' Uses the same three-way decision as sales. A successful void changes no labels and
			' closes the form immediately, and every failure clears SmartPaysysECRResponse.
			If ECRResponseData.StatusCode = "0" And taskResult.IsTransactionSuccess Then
				voidSuccessful = True
				'assign to properties result
				_frm.SmartPaysysECRResponse = taskResult
			ElseIf ECRResponseData.StatusCode = "0" Then
				_frm.ProcessFailedStatusCode(taskResult.StatusCode)
				voidSuccessful = False
				_frm.SmartPaysysECRResponse = Nothing

			Else
				voidSuccessful = False
				_frm.ProcessFailedCommunicationECR(taskResult.ECRResponseData)
				_frm.SmartPaysysECRResponse = Nothing
			End If

			_frm._IsTransactionSuccess = voidSuccessful
			If voidSuccessful Then
				_frm.Close()
			End If

		End Sub

		''' <summary>
		''' A faulted task is logged and closes the form. Otherwise any ECR response the task
		''' carries is shown as a communication failure, and the serialised task is logged with
		''' InsertError.
		''' </summary>
		Public Sub CancelOrFaultedVoidProcess(task As Task(Of ECR_VoidTransaction_Response))
			Dim documentNo As String = PaySysLoggerInfoContainer.GetInstance().DocumentNo
			_PaysysLogger.LogData(documentNo, "PaySys_VoidAsync_Controller.DoVoidTaskAsyc.ContinueWith.OnlyNotOnRanToCompletion.CancelOrFaultedVoidProcess", LogTerminalMessageModeEnum.NONE, frmLogin.sCashier)
			Dim voidResult As Boolean = False
			_frm.StopCancelVisibleTimer()
			If task.IsFaulted Then
				Dim ex As Exception = task.Exception
				FuncLib.CatchError(CATCHERROR_PAYSYS, "Paysys Void Failed", ex.ToString)
				voidResult = False
				_frm.Close()
			Else
				Dim ecrResponseData As ECRResponseData = Nothing
				If task.Result IsNot Nothing Then
					ecrResponseData = task.Result.ECRResponseData
				End If

				voidResult = False
				_frm.ProcessFailedCommunicationECR(ecrResponseData)

				Dim taskResultDetail As String = JsonConvert.SerializeObject(task)
				FuncLib.InsertError(CATCHERROR_PAYSYS, "Paysys Void Failed", taskResultDetail)

			End If

			_frm.IsTransactionSuccess = voidResult
		End Sub
	End Class
End Class
