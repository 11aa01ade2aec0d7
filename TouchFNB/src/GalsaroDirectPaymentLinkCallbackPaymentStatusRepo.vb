' Reads Razer direct payment link callback rows from a remote database reached through
' SmartIMSSocket and maps each row to an AcRazerDirectPaymentLinkCallback or a status enum. The
' constructor must run first, because it initialises and logs in the SmartIMSSocket instance with
' the DefaultSetting download host, port, credentials and database. Both record lookups have a
' side effect: they write each order's raw callback status into the local payment link record
' through AcCSMRazerDirectPaymentLinkRepo. The status-only lookup reads without writing anything.
Imports SmartIMSConnectionLib

Public Class GalsaroDirectPaymentLinkCallbackPaymentStatusRepo
    ''' <summary>
    ''' A callback status of "00" maps to PAID and "11" maps to CANCELED_FAILED; any other value,
    ''' including an unknown code, is treated as PENDING.
    ''' </summary>
    Private Const PAYMENT_SUCCESS_STATUS As String = "00"
    Private Const PAYMENT_FAILED_CANCELED_STATUS As String = "11"
    Private select_PaymentStatus_Query As String = "
select cb.orderid, cb.[status]
	FROM dbo.AcRazerDirectPaymentLinkCallback cb 
	where cb.orderid = @OrderId#s
"
    Private Select_CallbackRecord_Query As String = "
SELECT
cb.orderid
,cb.nbcb
,cb.amount
,cb.tranID
,cb.domain
,cb.status
,cb.appcode
,cb.error_code
,cb.error_desc
,cb.skey
,cb.currency
,cb.channel
,cb.paydate
,cb.extraP
,cb.CreateBy
,cb.CreateDate
,cb.EditBy
,cb.EditDate
from dbo.AcRazerDirectPaymentLinkCallback cb 
"

    Private Select_CallbackRecord_Where As String = " where orderid = @OrderID#s "

    ''' <summary>
    ''' The {0} placeholder sits inside single quotes, so the caller must supply the values already
    ''' escaped and joined with "','".
    ''' </summary>
    Private Select_CallbackRecord_WhereIn As String = " where orderid IN ('{0}') "

    Public Sub New()
        Try
            ' A failure in either the socket setup or the login is wrapped in one exception, so
            ' the caller cannot tell which step failed.
            SmartIMSSocket.Instance().InitSocketInstance(String.Format("{0}:{1}/bin", DefaultSetting.sDownHost, DefaultSetting.sDownPort))
            SmartIMSSocket.Instance().LoginWithEncryptPassword(DefaultSetting.sDownUserName, DefaultSetting.sDownPassword, DefaultSetting.sDownDBName)
        Catch ex As Exception
            Throw New Exception("Unable to fetch payment link record From Galsaro", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns NONE when the order has no callback row; otherwise only the first row's status
    ''' decides the result.
    ''' </summary>
    Public Function GetPaymentStatusFromCallback(ByVal DocumentNo As String) As GalsaroDirectPaymentLinkStatusEnum
        Dim errList As New SmartAccErrMsgList()
        Dim sqlCmd As New SmartCommand(select_PaymentStatus_Query)
        sqlCmd.SetParameter("OrderId", DocumentNo)

        Dim dataTable As DataTable = sqlCmd.ExecuteDataTable(errList)
        If dataTable.Rows.Count < 1 Then Return GalsaroDirectPaymentLinkStatusEnum.NONE

        ' The comparison that follows uses exact Equals, so trimming matters: a status of "00 "
        ' would otherwise fall through to PENDING instead of PAID.
        Dim callbackRecord As String = dataTable.Rows(0)("status").ToString().Trim()

        Return GalsaroDirectPaymentLinkCallbackPaymentStatusRepo.GetPaymentStatusByCallbackStatus(callbackRecord)
    End Function

    Private Shared Function GetPaymentStatusByCallbackStatus(ByVal callbackPaymetStatus As String) As GalsaroDirectPaymentLinkStatusEnum
        If callbackPaymetStatus.Equals(PAYMENT_SUCCESS_STATUS) Then Return GalsaroDirectPaymentLinkStatusEnum.PAID
        If callbackPaymetStatus.Equals(PAYMENT_FAILED_CANCELED_STATUS) Then Return GalsaroDirectPaymentLinkStatusEnum.CANCELED_FAILED

        Return GalsaroDirectPaymentLinkStatusEnum.PENDING
    End Function

    ''' <summary>
    ''' Returns Nothing when no callback exists for the document, and a query failure is rethrown
    ''' with the document number in the message.
    ''' </summary>
    Public Function GetCallbackRecordFromGalsaroByOrderID(ByVal DocumentNo As String) As AcRazerDirectPaymentLinkCallback
        Dim errList As New SmartAccErrMsgList()
        Dim sqlCmd As New SmartCommand(Select_CallbackRecord_Query & Select_CallbackRecord_Where)
        sqlCmd.SetParameter("OrderID", DocumentNo)
        Dim dataTable As DataTable = Nothing
        Try
            dataTable = sqlCmd.ExecuteDataTable(errList)
        Catch ex As Exception
            Dim msg As String = String.Format("Failed to get Galsaro's Payment Link result for {0}", DocumentNo)
            Throw New Exception(msg, ex)
        End Try

        If dataTable.Rows.Count < 1 Then Return Nothing

        Dim row As DataRow = dataTable.Rows(0)
        Dim callbackRecord As New AcRazerDirectPaymentLinkCallback()

        Dim orderID As String = row("orderid").ToString()
        callbackRecord.orderid = orderID
        callbackRecord.nbcb = row("nbcb").ToString()
        ' amount, paydate, CreateDate and EditDate are assigned without a DBNull check, so a NULL
        ' in any of them throws here.
        callbackRecord.amount = row("amount")
        callbackRecord.tranID = row("tranID").ToString()
        callbackRecord.domain = row("domain").ToString()
        Dim status As String = row("status").ToString()
        callbackRecord.status = status
        callbackRecord.appcode = row("appcode").ToString()
        callbackRecord.error_code = row("error_code").ToString()
        callbackRecord.error_desc = row("error_desc").ToString()
        callbackRecord.skey = row("skey").ToString()
        callbackRecord.currency = row("currency").ToString()
        callbackRecord.channel = row("channel").ToString()
        callbackRecord.paydate = row("paydate")
        callbackRecord.extraP = row("extraP").ToString()
        callbackRecord.CreateBy = row("CreateBy").ToString()
        callbackRecord.CreateDate = row("CreateDate")
        callbackRecord.EditBy = row("EditBy").ToString()
        callbackRecord.EditDate = row("EditDate")

        Dim orderDocumentNo As String = orderID
        Dim callbackstatus As String = status
        ' The local write happens only after every field has mapped successfully, so a mapping
        ' failure leaves the local record unchanged; the status passed on is untrimmed.
        UpdateStatusToLocalAcCSMRazerPaymentRecord(orderDocumentNo, callbackstatus)

        Return callbackRecord
    End Function

    Public Function GetCallbackRecordsFromGalsaroByOrderIDArray(ByVal DocumentNo As String()) As AcRazerDirectPaymentLinkCallback()
        Dim errList As New SmartAccErrMsgList()
        ' Each number has Nothing replaced by an empty string and every single quote doubled
        ' before joining; for example {"A1", "B'2"} becomes IN ('A1','B''2').
        Dim sql = String.Format(Select_CallbackRecord_Query & Select_CallbackRecord_WhereIn, String.Join("','", DocumentNo.Select(Function(docNo) If(docNo, "").Replace("'", "''"))))
        Dim sqlCmd As New SmartCommand(sql)
        Dim dataTable As DataTable = Nothing
        Try
            dataTable = sqlCmd.ExecuteDataTable(errList)
        Catch ex As Exception
            Dim msg As String = String.Format("Failed to get Galsaro's Payment Link results collection.")
            Throw New Exception(msg, ex)
        End Try

        Dim forReturn As New List(Of AcRazerDirectPaymentLinkCallback)

        ' An empty array is returned, never Nothing, so callers can iterate the result without a
        ' null check.
        If dataTable.Rows.Count < 1 Then Return forReturn.ToArray()
        Dim dataView As DataView = dataTable.DefaultView
        ' Rows are processed newest first. When an order has several callbacks, only the first
        ' (newest) one updates the local record for that order.
        dataView.Sort = "CreateDate desc"

        ' ToTable copies the rows in the view's sort order, so both the loop and the returned
        ' array run from newest to oldest CreateDate.
        Dim sortedDataTable As DataTable = dataView.ToTable()
        ' HashSet.Add returns False for an order ID it already holds, which is what limits each
        ' order to a single local update.
        Dim updatedOrderIDs As New HashSet(Of String)()

        For Each row As DataRow In sortedDataTable.Rows
            Dim callbackRecord As New AcRazerDirectPaymentLinkCallback()

            Dim orderID As String = row("orderid").ToString()
            callbackRecord.orderid = orderID
            callbackRecord.nbcb = row("nbcb").ToString()
            ' Unlike the single-order lookup, a NULL amount becomes 0 here, but a NULL paydate,
            ' CreateDate or EditDate still throws.
            callbackRecord.amount = If(IsDBNull(row("amount")), 0, row("amount"))
            callbackRecord.tranID = row("tranID").ToString()
            callbackRecord.domain = row("domain").ToString()
            Dim status As String = row("status").ToString()
            callbackRecord.status = status
            callbackRecord.appcode = row("appcode").ToString()
            callbackRecord.error_code = row("error_code").ToString()
            callbackRecord.error_desc = row("error_desc").ToString()
            callbackRecord.skey = row("skey").ToString()
            callbackRecord.currency = row("currency").ToString()
            callbackRecord.channel = row("channel").ToString()
            callbackRecord.paydate = row("paydate")
            callbackRecord.extraP = row("extraP").ToString()
            callbackRecord.CreateBy = row("CreateBy").ToString()
            callbackRecord.CreateDate = row("CreateDate")
            callbackRecord.EditBy = row("EditBy").ToString()
            callbackRecord.EditDate = row("EditDate")

            forReturn.Add(callbackRecord)

            Dim orderDocumentNo As String = orderID
            Dim callbackstatus As String = row("status").ToString()
            If updatedOrderIDs.Add(orderDocumentNo) Then
                UpdateStatusToLocalAcCSMRazerPaymentRecord(orderDocumentNo, callbackstatus)
            End If

        Next

        Return forReturn.ToArray()

    End Function

    ''' <summary>
    ''' Each call creates a new repo on frmLogin.ConnectionString and passes the raw callback code,
    ''' not the enum, so the local record stores values such as "00" or "11".
    ''' </summary>
    Private Sub UpdateStatusToLocalAcCSMRazerPaymentRecord(ByVal DocumentNo As String, ByVal callbackStatus As String)
        Dim acrepo As New AcCSMRazerDirectPaymentLinkRepo(frmLogin.ConnectionString)
        acrepo.UpdatePaymentStatusByDocumentNo(DocumentNo, callbackStatus)
    End Sub

End Class
