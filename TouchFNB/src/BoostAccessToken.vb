' Looks up the Boost API token stored for a given merchant and outlet. It first initialises the
' shared SmartIMSSocket instance with the configured download host, port and login, and then runs
' a parameterised query against AcBoostStore. An empty string comes back when there is no matching
' row, when the connection or login fails (logged through FuncLib.InsertError), or when the query
' fails (logged through FuncLib.CatchError). Callers therefore cannot tell a missing token apart
' from a failure.
Imports SmartIMSConnectionLib
Imports System.Text

Public Module BoostAccessToken
    Public Function GetBoostAccessToken(merchantId As String, outletId As String) As String
        Dim smartErrLst As New SmartAccErrMsgList

        ' Makesure socket connection is init
        Try
            ' The query further down goes through this socket, so a failed init or login returns
            ' early instead of attempting it.
            SmartIMSSocket.Instance.InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSSocket.Instance.LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
        Catch ex As Exception
            Dim errorDetailBuilder As New StringBuilder
            errorDetailBuilder.AppendLine("Error:" & ex.Message)
            errorDetailBuilder.AppendLine("Error Method: " & ex.TargetSite.Name)
            If ex.InnerException IsNot Nothing Then errorDetailBuilder.AppendLine("Inner exception message : " & ex.InnerException.Message)
            errorDetailBuilder.AppendLine("Stack Trace: " & ex.StackTrace)
            FuncLib.InsertError(97001, "Get AccessToken from Database error.", errorDetailBuilder.ToString)
            Return ""
        End Try

        Try
            Dim cmdFetch As New SmartCommand("Select BoostAPIToken From AcBoostStore Where MerchantID=@merchantId#s AND OutletId=@outletId#s")
            cmdFetch.SetParameter("merchantId", merchantId)
            cmdFetch.SetParameter("outletId", outletId)

            Dim dtFetch = cmdFetch.ExecuteDataTable(smartErrLst)

            ' If several rows match, only the first one's token is used.
            If dtFetch.Rows.Count > 0 Then
                Return dtFetch.Rows(0)("BoostAPIToken").ToString
            Else
                Return ""
            End If

        Catch ex As Exception
            Dim errorDetailBuilder As New StringBuilder
            errorDetailBuilder.AppendLine("Error fetching token. " & ex.Message)
            If ex.InnerException IsNot Nothing Then errorDetailBuilder.AppendLine("Inner exception message : " & ex.InnerException.Message)
            ' After logging, control falls through to the final empty-string return.
            FuncLib.CatchError(970000, "Error fetching token", errorDetailBuilder.ToString)
        End Try
        Return ""
    End Function

End Module
