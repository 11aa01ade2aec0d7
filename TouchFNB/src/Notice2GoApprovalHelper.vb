' Prepares request bodies and looks up data for an approval workflow. The three Build methods
' serialise small property classes with Newtonsoft.Json into the public Notice2GoCommandText
' field. Each call therefore overwrites the previous text, and the caller must read it before
' building the next request. The lookup methods query approver codes, requester labels and module
' info through OpenSql with values wrapped by stQuotedStr. InsertNotice2GoAPILog records a
' request, its response and its URL in SysLogNotice2GoAPI.
Imports Newtonsoft.Json

Public Class Notice2GoApprovalHelper

    ''' <summary>
    ''' Holds the JSON from the most recent Build call, and is Nothing until one runs.
    ''' </summary>
    Public Notice2GoCommandText As String


    Public Sub BuildCommandSendNotice2oApproval(ByVal title As String, Desctiption As String, Approvalids As List(Of String), Requesterid As String, companyid As String, locationid As String, terminalid As String)
        Dim sendApprovalParams As SendNotice2oApprovalProperty = New SendNotice2oApprovalProperty()
        sendApprovalParams.title = title
        sendApprovalParams.description = Desctiption
        sendApprovalParams.approverIds = Approvalids
        sendApprovalParams.requesterid = Requesterid
        sendApprovalParams.companyid = companyid
        sendApprovalParams.locationid = locationid
        sendApprovalParams.terminalid = terminalid
        Dim sRequestJSONData = JsonConvert.SerializeObject(sendApprovalParams)
        Notice2GoCommandText = sRequestJSONData

    End Sub

    Public Sub BuildCommandGetNotice2oApprovalResult(notificationID As String)

        Dim param As GetNoteice2GoApprovalResultProperty = New GetNoteice2GoApprovalResultProperty()
        param.notificationID = notificationID
        Dim sRequestJSONData = JsonConvert.SerializeObject(param)
        Notice2GoCommandText = sRequestJSONData

    End Sub

    Public Sub BuildCommandUpdateNotice2oApprovalStatus(notificationID As String, iStatus As Integer)

        Dim param As UpdateNoteice2GoApprovalStatusProperty = New UpdateNoteice2GoApprovalStatusProperty()
        param.notificationID = notificationID
        ' The Integer status goes into a String property, so it serialises as a JSON string such
        ' as "1". userId is never set here, so under default settings it serialises as null.
        param.status = iStatus
        Dim sRequestJSONData = JsonConvert.SerializeObject(param)
        Notice2GoCommandText = sRequestJSONData

    End Sub
    Public Function GetApprovalUserList(UserCode As String) As List(Of String)
        Dim sSearchApprovalList As List(Of String) = New List(Of String)
        ' Notice2GoUserCode is selected twice, once under an alias, and only the alias is read.
        ' The list gets one entry per approval row, so it is empty when the user has no approvers
        ' and has repeats if rows repeat.
        Dim dt As DataTable = OpenSql("Select A.AcNotificationApprovalUserID, U.Notice2GoUserCode as ApprovalNotice2GoUserCode , U.Notice2GoUserCode
                                                        FROM AcNotice2GoStoreUserApproval A
                                                        JOIN AcNotice2GoUser U ON A.AcNotificationApprovalUserID=U.AcNotice2GoUserID
                                                        WHERE A.RequestorPosUserCode = " + stQuotedStr(UserCode))
        For Each r As DataRow In dt.Rows
            sSearchApprovalList.Add(r("ApprovalNotice2GoUserCode").ToString)
        Next

        Return sSearchApprovalList
    End Function
    Public Function GetRequesterNameNID(UserCode As String) As String
        Dim dt As DataTable = OpenSql("Select *
                                                        From AcPersonal
                                                        where Code = " + stQuotedStr(UserCode))
        ' Builds "Name(Code)" from the first match, for example "Cashier(C01)". Returns "N/A" when
        ' the code is unknown.
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("Name").ToString & "(" & dt.Rows(0)("Code").ToString & ")"

        End If
        Return "N/A"
    End Function

    Public Function GetApprovalUserCode(Notice2GoUserID As String) As String
        Dim dt As DataTable = OpenSql("Select AcPersonalCode from AcNotice2GoUser where Notice2GoUserCode = " + stQuotedStr(Notice2GoUserID))
        ' Returns the first match's AcPersonalCode, or an empty string when no row matches.
        If dt.Rows.Count > 0 Then
            Return dt.Rows(0)("AcPersonalCode").ToString
        End If
        Return ""

    End Function

    Public Sub GetTranIDInfo(TranID As String, ByRef sTitle As String, ByRef sDescription As String)
        Dim dt As DataTable = OpenSql("Select * from SysModule where TranID  = " + stQuotedStr(TranID))
        ' Assumes the TranID exists; with no rows, Rows(0) throws.
        sTitle = dt.Rows(0)("ModuleCode").ToString
        sDescription = dt.Rows(0)("TranCode").ToString
    End Sub

    Public Sub InsertNotice2GoAPILog(sActionType As String, sRequestData As String, sResponseData As String, sUrl As String, RequestTimeOut As String)
        Dim ds As FNBDataSet = New FNBDataSet
        ' A fresh dataset holds only this one new row, so Update inserts just that row.
        Dim da = New FNBDataSetTableAdapters.SysLogNotice2GoAPITableAdapter
        Dim dRow As DataRow
        dRow = ds.SysLogNotice2GoAPI.NewRow
        dRow.BeginEdit()
        ' ToString is called on each string argument, so none of them may be Nothing.
        dRow("ActionType") = sActionType.ToString
        dRow("RequestURL") = sUrl.ToString
        dRow("RequestString") = sRequestData.ToString
        dRow("ResponseString") = sResponseData.ToString
        dRow("Usercode") = frmLogin.sCashier
        ' Stored as text formatted to the millisecond from the local clock.
        dRow("TrxDate") = Now.ToString("yyyy-MM-dd HH:mm:ss.fff")
        dRow("TerminalID") = sTerminal
        dRow("RequestTimeOut") = RequestTimeOut
        dRow.EndEdit()
        ds.SysLogNotice2GoAPI.Rows.Add(dRow)
        da.Update(ds.SysLogNotice2GoAPI)
    End Sub
    ''' <summary>
    ''' Property names are serialised as written and become the JSON keys, so renaming one changes
    ''' the request sent.
    ''' </summary>
    Public Class SendNotice2oApprovalProperty
        Public Property title As String
        Public Property description As String
        Public Property approverIds As List(Of String)

        Public Property requesterid As String
        Public Property companyid As String
        Public Property locationid As String
        Public Property terminalid As String
    End Class

    Public Class GetNoteice2GoApprovalResultProperty
        Public Property notificationID As String
    End Class


    Public Class UpdateNoteice2GoApprovalStatusProperty
        Public Property userId As String
        Public Property notificationID As String
        Public Property status As String
    End Class
End Class
