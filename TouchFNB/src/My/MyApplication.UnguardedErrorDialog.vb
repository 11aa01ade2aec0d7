' Handles exceptions that escape the application: appends a timestamped entry to a per-day log
' file under the executable's folder, then passes the message to CatchError and keeps running.
' Each step swallows its own failures, so a logging error doesn't block the CatchError call.
Imports System.Text
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.IO

Namespace My
    Partial Friend Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
            Try
                Dim strPath As String = String.Format("{0}\ApplicationLog", My.Application.Info.DirectoryPath)
                If Not System.IO.Directory.Exists(strPath) Then System.IO.Directory.CreateDirectory(strPath)
                ' One file per calendar day, named yyyyMMdd_Log.txt, so all errors from the same
                ' day collect in one file.
                Dim strLogFile As String = String.Format("{0}\{1}_Log.txt", strPath, Today().ToString("yyyyMMdd"))
                Dim errorLog As StringBuilder = New StringBuilder
                errorLog.AppendLine("<<BEGIN OF LOG>>")
                errorLog.AppendLine(String.Format("Unhandled Exception Encountered: {0}", Now.ToString("yyyy-MM-dd HH:mm:ss")))
                errorLog.AppendLine(e.Exception.ToString)
                errorLog.AppendLine("<<END OF LOG>>")
                ' True opens the file in append mode, so earlier entries for the day are kept.
                Dim writer As StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(strLogFile, True)
                writer.WriteLine(errorLog.ToString())
                writer.Close()
            Catch ex As Exception

            End Try
            Try
                CatchError(99999, e.Exception.Message, e.Exception.ToString)
            Catch ex As Exception

            End Try

            ' Setting this to False stops the application from shutting down after the unhandled
            ' exception.
            e.ExitApplication = False
        End Sub

    End Class
End Namespace
