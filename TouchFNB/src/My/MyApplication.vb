Imports System.IO
Imports DevExpress.Utils

Namespace My
    ''' <summary>
    ''' My Application Data
    ''' </summary>
    ''' <remarks></remarks>
    Partial Friend Class MyApplication
        Private _isReportingUnhandledException As Boolean = False

        ''' <summary>
        ''' Runs before the login form is created.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            ' Add code to handle startup here
            UIThreadMarshaller.Initialize()
        End Sub

        Private Sub MyApplication_UnhandledException(sender As Object, e As ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            '' Let's log the exception to our application log file
            Try
                ' Let's log the unhandled exception in the application log file
                Dim appLogPath As String = $"{My.Application.Info.DirectoryPath}\ApplicationLog"
                If Not System.IO.Directory.Exists(appLogPath) Then System.IO.Directory.CreateDirectory(appLogPath)
                Dim appLogFilePath As String = $"{appLogPath}\{Today.ToString("yyyyMMdd")}_Log.txt"

                ' Let's write the unhandled exception to the application log file
                Dim sb As New Text.StringBuilder
                sb.AppendLine("<<BEGIN OF LOG>>")
                sb.AppendLine($"Unhandled Exception Encountered: {Now.ToString("yyyy-MM-dd HH:mm:ss")}")
                sb.AppendLine(e.Exception.ToString)
                sb.AppendLine("<<END OF LOG>>")
                Dim objWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(appLogFilePath, True)
                objWriter.WriteLine(sb.ToString())
                objWriter.Close()
            Catch ex As Exception
                ' --- suppress/consume any disk exceptions during logging
            End Try

            ' Let's show the error dialog, unless one is already being shown
            If _isReportingUnhandledException Then
                ' The file log above was already written for this exception, so only the
                ' marshaller log line is added here.
                UIThreadMarshaller.LogLine("Re-entrant unhandled exception while the error dialog was already open." + Environment.NewLine +
                    "Dialog suppressed to prevent a modal-dialog storm. Exception was logged above." + Environment.NewLine +
                    e.Exception.ToString)
            Else
                ' Set before CatchError and cleared in Finally, so a second exception raised while
                ' the dialog is open is only logged, and later exceptions get a dialog again even
                ' if CatchError throws.
                _isReportingUnhandledException = True
                Try
                    CatchError(99999, e.Exception.Message, e.Exception.ToString)
                Catch ex As Exception
                    ' -- suppress error dialog if modal dialog window is already open, to prevent modal-dialog-storm
                Finally
                    _isReportingUnhandledException = False
                End Try
            End If

            ' To NOT quit the application after this, set e.ExitApplication TO FALSE!
            e.ExitApplication = False ' FORCING False!!!
        End Sub

    End Class

End Namespace
