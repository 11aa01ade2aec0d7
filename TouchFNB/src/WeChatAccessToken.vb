' Looks up the stored WeChat Pay access token for a client ID through the SmartIMS socket. It logs
' in with the configured host and credentials before querying AcWeChatPayStore. A failed login or
' query is logged and turned into an empty string, as is a missing row, so a blank result covers
' every non-success case.
Imports SmartIMSConnectionLib
Imports System.Text

Public Module WeChatAccessToken
    Public Function GetWeChatAccessToken(ByVal sClientID As String) As String
        ' A missing ID is searched as an empty string rather than failing.
        If sClientID Is Nothing Then
            sClientID = ""
        End If

        Dim errMsg As New SmartAccErrMsgList()
        Try
            ' The socket is initialised and logged in again on every call, before each lookup.
            SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))

            SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
        Catch ex As Exception
            Dim msgBuilder As New StringBuilder()
            msgBuilder.AppendLine("Error:" & ex.Message)
            msgBuilder.AppendLine("Error Method: " & ex.TargetSite.Name)
            If ex.InnerException IsNot Nothing Then
                msgBuilder.AppendLine("Inner exception message : " & ex.InnerException.Message)
            End If
            msgBuilder.AppendLine("Stack Trace: " & ex.StackTrace)

            FuncLib.InsertError(97001, "Get AccessToken from Database error.", msgBuilder.ToString)
            Return ""
        End Try


        'Get Access Token
        Dim sToken As String = ""
        Try
            Dim smartCommand = New SmartCommand("Select WeChatPayAccessToken From AcWeChatPayStore  Where WeChatPayAppClientID=@ClientID#s")
            smartCommand.SetParameter("ClientID", sClientID)
            Dim dt As DataTable = smartCommand.ExecuteDataTable(errMsg)

            If dt.Rows.Count > 0 Then

                ' Only the first matching row is used; a NULL token becomes "" through
                ' DBNull.ToString.
                sToken = dt.Rows(0).Item("WeChatPayAccessToken").ToString()

                Return sToken
            End If
        Catch ex As Exception
            Dim msgBuilder As New StringBuilder()
            msgBuilder.AppendLine("Error fetching token. " & ex.Message)
            If ex.InnerException IsNot Nothing Then
                msgBuilder.AppendLine("Inner exception message : " & ex.InnerException.Message)
            End If
            msgBuilder.AppendLine("Stack Trace: " & ex.StackTrace)

            FuncLib.CatchError(970000, "Error fetching token", msgBuilder.ToString)
            Return ""
        End Try
        ' Reached when no row matches the client ID.
        Return ""
    End Function
End Module
