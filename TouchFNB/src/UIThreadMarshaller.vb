Imports System.IO
Imports System.Text
Imports System.Threading

''' <summary>
''' Single shared anchor used to marshal off-UI-thread calls back onto the
''' UI thread, where dialogs can safely be owned and shown.
''' </summary>
Public NotInheritable Class UIThreadMarshaller

    Private Shared _marshaller As Control
    ''' <summary>
    ''' -1 means Initialize has not completed; log lines then show the UI thread as Id=-1.
    ''' </summary>
    Private Shared _uiThreadId As Integer = -1

    Private Shared ReadOnly _logLock As New Object()

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Create the marshalling anchor control. Call once, from the UI thread.
    ''' Creating the control's handle from the UI thread also binds Control.Invoke's
    ''' marshal target to the correct thread.
    ''' </summary>
    Public Shared Sub Initialize()
        ' A repeat call returns here, so the thread bound by the first call stays bound. The first
        ' call must come from the UI thread.
        If _marshaller IsNot Nothing Then Return

        Try
            _marshaller = New Control()
            ' Accessing .Handle forces creation of the native HWND, which binds the
            ' message-pump thread used by Control.Invoke/BeginInvoke to THIS thread
            ' (the thread that first asks for the handle - i.e. the UI thread).
            Dim h As IntPtr = _marshaller.Handle
            ' Recorded only after the handle exists, so the Id matches the thread that owns the
            ' handle.
            _uiThreadId = Thread.CurrentThread.ManagedThreadId

            LogLine($"Initialized. UI ThreadId={_uiThreadId} Handle=0x{h.ToString("X")}")
        Catch ex As Exception
            ' Leave the marshaller unset if it cannot be prepared.
            _marshaller = Nothing
            ' Reset so IsReady reports False instead of exposing a half-built control.
            _uiThreadId = -1
        End Try
    End Sub

    ''' <summary>True when the marshalling anchor is ready to use.</summary>
    Public Shared ReadOnly Property IsReady As Boolean
        Get
            Return _marshaller IsNot Nothing AndAlso _marshaller.IsHandleCreated
        End Get
    End Property

    ''' <summary>
    ''' True when the current method is running OFF the UI thread.
    ''' In that case the caller should re-dispatch onto the UI thread.
    ''' </summary>
    Public Shared ReadOnly Property RequiresMarshal As Boolean
        Get
            ' Before Initialize this reports False, so callers run on their current thread rather
            ' than marshalling.
            If Not IsReady Then Return False
            Try
                Return _marshaller.InvokeRequired
            Catch
                ' Any failure reading InvokeRequired is treated as no marshal needed.
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Fire-and-forget display: queue <paramref name="action"/> on the UI thread
    ''' and return immediately. Safe for messages that do not need the user's
    ''' answer back.
    ''' </summary>
    Public Shared Sub PostToUI(action As System.Action, helperName As String)
        ' Logged before queuing, so the caller's stack is kept even when the marshal fails.
        LogOffThreadCall(helperName, "BeginInvoke (non-blocking)")
        Try
            ' If Initialize never succeeded, _marshaller is Nothing; the exception is caught here
            ' and the action never runs.
            _marshaller.BeginInvoke(action)
        Catch ex As Exception
            LogLine($"FAILED to marshal {helperName}: {ex.ToString()}")
        End Try
    End Sub

    ''' <summary>
    ''' Blocking marshal for a question: run <paramref name="func"/> on the UI
    ''' thread and return its DialogResult. Returns DialogResult.Cancel if the
    ''' marshal fails, so confirmation paths fall on the safe (cancel) side.
    ''' </summary>
    Public Shared Function SendConfirmToUI(func As Func(Of DialogResult), helperName As String) As DialogResult
        LogOffThreadCall(helperName, "Invoke (blocking - returns a DialogResult)")
        Try
            ' Blocks the caller until func returns on the UI thread. An exception thrown inside
            ' func is rethrown here and also yields Cancel.
            Return CType(_marshaller.Invoke(func), DialogResult)
        Catch ex As Exception
            LogLine($"FAILED to marshal {helperName}: {ex.ToString()}")
            Return DialogResult.Cancel
        End Try
    End Function

    ''' <summary>
    ''' Log a bare "you called a dialog helper from the wrong thread" event,
    ''' so the caller can be identified by its stack trace.
    ''' </summary>
    Public Shared Sub LogOffThreadCall(helperName As String, strategy As String)
        Dim sb As New StringBuilder()
        sb.AppendLine($"OFF-UI-THREAD DIALOG CALL: {helperName}")
        sb.AppendLine($"  Strategy      : {strategy}")
        sb.AppendLine($"  Calling thread: Id={Thread.CurrentThread.ManagedThreadId} Name={If(String.IsNullOrEmpty(Thread.CurrentThread.Name), "(unnamed)", Thread.CurrentThread.Name)} IsThreadPool={Thread.CurrentThread.IsThreadPoolThread}")
        sb.AppendLine($"  UI thread     : Id={_uiThreadId}")
        sb.AppendLine("  Stack:")
        sb.AppendLine(Environment.StackTrace)
        LogLine(sb.ToString())
    End Sub

    ''' <summary>
    ''' Log that an owner form of a DIFFERENT thread would otherwise have been
    ''' passed to ShowDialog(owner), and was suppressed to prevent UI deadlock.
    ''' </summary>
    Public Shared Sub LogUnsafeOwner(ownerName As String, popupName As String)
        Dim sb As New StringBuilder()
        sb.AppendLine("CROSS-THREAD DIALOG OWNER SUPPRESSED")
        sb.AppendLine($"  Owner form : {ownerName}")
        sb.AppendLine($"  Popup form : {popupName}")
        sb.AppendLine($"  Thread     : Id={Thread.CurrentThread.ManagedThreadId}")
        sb.AppendLine("  The dialog was shown WITHOUT an owner to avoid attaching the two threads'")
        sb.AppendLine("  input queues, which would freeze the whole application.")
        sb.AppendLine("  Stack:")
        sb.AppendLine(Environment.StackTrace)
        LogLine(sb.ToString())
    End Sub

    Public Shared Sub LogLine(message As String)
        Try
            ' Serialises writers in this process so multi-line entries from different threads do
            ' not interleave.
            SyncLock _logLock
                Dim dirLog = $"{My.Application.Info.DirectoryPath}\ApplicationLog"
                If Not Directory.Exists(dirLog) Then Directory.CreateDirectory(dirLog)

                ' One file per local day, named by date in yyyyMMdd form.
                Dim file = $"{dirLog}\{Today.ToString("yyyyMMdd")}_UIThreadLog.txt"
                ' True appends to the day's file rather than overwriting it.
                Using wr As StreamWriter = New StreamWriter(file, True)
                    ' The markers delimit entries, since messages span several lines.
                    wr.WriteLine($"<<BEGIN>> {Now.ToString("yyyy-MM-dd HH:mm:ss.fff")}")
                    wr.WriteLine(message)
                    wr.WriteLine("<<END>>")
                    wr.WriteLine()
                End Using
            End SyncLock
        Catch ex As Exception
            ' Logging must never throw.
        End Try
    End Sub

End Class
