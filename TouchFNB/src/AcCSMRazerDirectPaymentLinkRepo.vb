' Stores and reads payment link records for sales documents in a SQL Server table, using a
' connection string given at construction. Inserts take two parameter objects whose public
' properties are turned into SQL parameters by reflection. Reads fill a DataTable, sort it
' newest-first by CreateDate and map rows back into record objects. Status updates and soft
' deletes stamp EditBy from frmLogin.sCashier, and a document whose latest status is DELETED is
' left alone by later status updates. GetPaymentLinkStatusDisplay joins a read to the display
' mapping, turning a stored or callback status plus the expiry time into a label such as Paid or
' Expired.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes

Public Class AcCSMRazerDirectPaymentLinkRepo

    ''' <summary>
    ''' Connection string. Every method opens its own connection from it and disposes it in a
    ''' Finally block, so no connection is held between calls.
    ''' </summary>
    Private _conn As String
    ''' <summary>
    ''' Soft-delete marker. DeletePaymentLinkByInvoiceNo writes it, and
    ''' UpdatePaymentStatusByDocumentNo compares against it case-insensitively, so rows already
    ''' holding the old text are not recognised if it changes.
    ''' </summary>
    Private Const DELETED_PAYMENTLINK_STATUS As String = "DELETED"

#Region "InnerClass"

    ''' <summary>
    ''' Terminal and document fields for an insert. Property names must match the @ placeholders in
    ''' insertQueryStatement, because GetSqlParameterFromParam builds parameter names from them.
    ''' </summary>
    Public Class InsertParam_POSInfo
        'AcLocationID, AcTerminalID, AcPersonalID
        Public Property AcLocationID As String
        Public Property AcTerminalID As String
        Public Property AcPersonalID As String
        Public Property DocumentNo As String

        ''' <summary>
        ''' Unset audit dates default to the smallest value SqlDateTime accepts rather than
        ''' Date.MinValue, which lies before the SQL datetime range.
        ''' </summary>
        Public Property CreateDate As DateTime = SqlDateTime.MinValue.Value
        Public Property EditDate As DateTime = SqlDateTime.MinValue.Value
        Public Property CreateBy As String
        Public Property EditBy As String
    End Class

    Public Class InsertParam_PaymentLinkResponse
        Public Sub New()
        End Sub

        Public Property invoiceId As String
        Public Property PaymentLink As String
        Public Property SmsSendStatus As String

        Public Property ErrorCode As String
        Public Property ErrorDescription As String

        Public Property MsgID As String
        Public Property checksum As String

        Private _PaymentLinkCreatedDateTime As Date
        Public Property PaymentLinkCreatedDateTime As Date
            Get
                Return _PaymentLinkCreatedDateTime
            End Get
            Set(value As Date)
                ' Clamps into the SqlDateTime range: anything at or before its minimum is stored
                ' as that minimum, and anything past its maximum as that maximum. This keeps the
                ' value fit for a datetime parameter.
                If value <= SqlDateTime.MinValue.Value Then
                    _PaymentLinkCreatedDateTime = SqlDateTime.MinValue.Value
                ElseIf value > SqlDateTime.MaxValue.Value Then
                    _PaymentLinkCreatedDateTime = SqlDateTime.MaxValue.Value
                Else
                    _PaymentLinkCreatedDateTime = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same clamping as the created time. If this setter is never called, the field keeps
        ''' Date.MinValue, which InsertNewRecord treats as no expiry and replaces with
        ''' SqlDateTime.MaxValue.
        ''' </summary>
        Private _PaymentLinkExpiredDateTime As Date
        Public Property PaymentLinkExpiredDateTime As Date
            Get
                Return _PaymentLinkExpiredDateTime
            End Get
            Set(value As Date)
                If value <= SqlDateTime.MinValue.Value Then
                    _PaymentLinkExpiredDateTime = SqlDateTime.MinValue.Value
                ElseIf value > SqlDateTime.MaxValue.Value Then
                    _PaymentLinkExpiredDateTime = SqlDateTime.MaxValue.Value
                Else
                    _PaymentLinkExpiredDateTime = value
                End If
            End Set
        End Property

        Public Property PaymentStatus As String
        Public Property PaymentAmount As Decimal

        Public Property ResponseJson As String
        Public Property IsSync As String

        ''' <summary>
        ''' Parses text only in the exact yyyy-MM-dd HH:mm:ss form, using the invariant culture. Any
        ''' other shape, such as a T separator or missing seconds, falls back to the current local
        ''' time instead of failing. Either result still passes through the clamping setter.
        ''' </summary>
        Public Sub SetPaymentLinkCreatedDateTime(datetimeString As String)
            Dim pDateTime As DateTime = DateTime.Now
            Dim parsedRes As Boolean = DateTime.TryParseExact(datetimeString, "yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture,
                                               Globalization.DateTimeStyles.None, pDateTime)
            If parsedRes Then
                Me.PaymentLinkCreatedDateTime = pDateTime
            Else
                Me.PaymentLinkCreatedDateTime = DateTime.Now
            End If
        End Sub
    End Class

#End Region

    ''' <summary>
    ''' Sets the status on every row sharing the document number, not only the newest one. EditDate
    ''' comes from the database server clock.
    ''' </summary>
    Dim UpdateQueryStatementByDocNo As String = "
Update [AcCSMRazerDirectPaymentLink]
SET paymentstatus = @PaymentStatus
    ,EditDate = GetDate(), EditBy = @UserCode
WHERE DocumentNo = @DocumentNo
"
    ''' <summary>
    ''' Changes only the expiry time, for every row matching the invoice id.
    ''' </summary>
    Dim UpdatePaymentLinkInfo_QueryStatement_ByInvoiceId As String = "
Update [AcCSMRazerDirectPaymentLink]
SET PaymentLinkExpiredDateTime = @PaymentLinkExpiredDateTime
    , EditDate = GetDate(), EditBy = @UserCode
where invoiceId = @invoiceId
"
    ''' <summary>
    ''' Soft delete: the row stays and only its status becomes the DELETED constant, which is placed
    ''' into the SQL text once when the field is initialised.
    ''' </summary>
    Dim DeletePaymentLinkQueryStatementByInvoiceId As String = String.Format("
Update [AcCSMRazerDirectPaymentLink]
SET paymentstatus = '{0}'
    , EditDate = GetDate(), EditBy = @UserCode
where invoiceId = @invoiceId
", DELETED_PAYMENTLINK_STATUS)

    ''' <summary>
    ''' Holds twenty-one placeholders, one per public property of the two insert parameter classes
    ''' together. Adding, renaming or removing a property there must be matched here.
    ''' </summary>
    Dim insertQueryStatement As String = "
INSERT INTO [dbo].[AcCSMRazerDirectPaymentLink]
           ([DocumentNo]
           ,[invoiceId]
           ,[AcLocationID]
           ,[AcTerminalID]
           ,[AcPersonalID]
           ,[PaymentLink]
           ,[SmsSendStatus]
           ,[ErrorCode]
           ,[ErrorDescription]
           ,[MsgID]
           ,[ResponseChecksum]
           ,[PaymentLinkCreatedDateTime]
           ,[PaymentLinkExpiredDateTime]
           ,[PaymentStatus]
           ,[PaymentAmount]
           ,[IsSync]
           ,[ResponseJson]
           ,[CreateDate]
           ,[CreateBy]
           ,[EditDate]
           ,[EditBy])
     VALUES
(@DocumentNo
,@invoiceId
,@AcLocationID
,@AcTerminalID
,@AcPersonalID
,@PaymentLink
,@SmsSendStatus
,@ErrorCode
,@ErrorDescription
,@MsgID
,@checksum
,@PaymentLinkCreatedDateTime
,@PaymentLinkExpiredDateTime
,@PaymentStatus
,@PaymentAmount
,@IsSync
,@ResponseJson
,@CreateDate
,@CreateBy
,@EditDate
,@EditBy)
"

    ''' <summary>
    ''' Base column list that the WHERE fragments below are appended to.
    ''' SetDataRowIntoAcCSMDPLRecord reads every column named here, so the two must stay in step.
    ''' </summary>
    Dim selectStatement As String = "
SELECT
[DocumentNo]
,[invoiceId]
,[AcLocationID]
,[AcTerminalID]
,[AcPersonalID]
,[PaymentLink]
,[SmsSendStatus]
,[ErrorCode]
,[ErrorDescription]
,[MsgID]
,[ResponseChecksum]
,[PaymentLinkCreatedDateTime]
,[PaymentLinkExpiredDateTime]
,[PaymentStatus]
,[PaymentAmount]
,[IsSync]
,[ResponseJson]
,[CreateDate]
,[CreateBy]
,[EditDate]
,[EditBy]
	FROM [AcCSMRazerDirectPaymentLink]
"
    Dim selectWhereStatement As String = " WHERE DocumentNo = @DocumentNo "

    Dim selectWhereInvoiceNoStatement As String = " WHERE invoiceId = @InvoiceId "

    Dim selectWhereDocNoInStatement As String = " WHERE DocumentNo IN ({0}) "


    Public Sub New(connectionString As String)
        _conn = connectionString
    End Sub

    Public Sub InsertNewRecord(posInfoParam As InsertParam_POSInfo, PaymentLinkResponseParam As InsertParam_PaymentLinkResponse)

        ' Any expiry at or beyond either SqlDateTime bound becomes SqlDateTime.MaxValue, which
        ' GetPaymentLinkStatusDisplay reads as having no expiry. For example, a response whose
        ' expiry was never set holds Date.MinValue and is stored with the maximum.
        If PaymentLinkResponseParam.PaymentLinkExpiredDateTime <= SqlDateTime.MinValue OrElse PaymentLinkResponseParam.PaymentLinkExpiredDateTime >= SqlDateTime.MaxValue Then
            PaymentLinkResponseParam.PaymentLinkExpiredDateTime = CType(SqlDateTime.MaxValue, Date)
        End If

        Dim queryStatement As String = insertQueryStatement

        Dim conn As SqlClient.SqlConnection = Nothing
        Try
            conn = New SqlClient.SqlConnection(_conn)

            conn.Open()

            Dim commandSql As New SqlCommand(queryStatement, conn)
            ' Parameters are gathered from both objects' public properties. SQL Server binds them
            ' by name, so their order does not matter.
            Dim params As SqlParameter() = GetSqlParameterFromParam(posInfoParam, PaymentLinkResponseParam)
            commandSql.Parameters.AddRange(params)
            commandSql.ExecuteNonQuery()

        Catch ex As Exception
            ' Rethrows unchanged, keeping the original stack trace, while Finally still disposes
            ' the connection.
            Throw
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' This function have loose DPL execute (not as frequent as GetLatest one)
    ''' </summary>
    ''' <param name="DocumentNo"></param>
    ''' <returns></returns>
    Public Function GetLatestRecordByDocumentNo(DocumentNo As String) As AcCSMRazerDirectPaymentLink
        Dim result As AcCSMRazerDirectPaymentLink = Nothing
        Dim conn As SqlClient.SqlConnection = Nothing
        ' Several rows may share a document number. Sorting the view by CreateDate descending and
        ' copying it with ToTable puts the newest first, and only row 0 is mapped; no rows gives
        ' Nothing.
        Dim selectStatememt_WhereDocNo As String = selectStatement & selectWhereStatement
        Try
            conn = New SqlClient.SqlConnection(_conn)
            conn.Open()

            Dim selectCommandSql As New SqlCommand(selectStatememt_WhereDocNo, conn)
            selectCommandSql.Parameters.AddWithValue("@DocumentNo", DocumentNo)

            Dim da As New SqlDataAdapter(selectCommandSql)
            Dim ds As New DataSet
            da.Fill(ds, "AcCSMRazerDirectPaymentLink")

            Dim dt As DataTable = ds.Tables("AcCSMRazerDirectPaymentLink")
            dt.DefaultView.Sort = "CreateDate DESC"
            Dim sortedDT As DataTable = dt.DefaultView.ToTable()
            If sortedDT.Rows.Count > 0 Then
                Dim dr As DataRow = sortedDT.Rows(0)
                result = SetDataRowIntoAcCSMDPLRecord(dr)
            End If

        Catch ex As Exception
            ' Wraps any failure with the document number in the message and keeps the original
            ' exception as InnerException.
            Dim exceptionMessage As String = String.Format("Unable to get AcCSMRazerDirectPaymentLink Record by DocumentNo('{0}')", DocumentNo)
            Throw New Exception(exceptionMessage, ex)
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' this function may be executed by 2 place.
    ''' - 1) Daily execution by sending They will sync DPL status by execute this method every day to sync DPL status records with daily sales table
    ''' - 2) Pay Method selection by Select Event by cashier (utilize by QR payment logic)
    ''' </summary>
    ''' <param name="DocumentNos"></param>
    ''' <returns></returns>
    Public Function GetLatestRecordsByDocumentNoArray(DocumentNos() As String) As AcCSMRazerDirectPaymentLink()
        Dim result As AcCSMRazerDirectPaymentLink() = Nothing
        Dim selectStatememt_WhereDocNo As String = selectStatement & selectWhereDocNoInStatement
        Dim conn As New SqlClient.SqlConnection(_conn)
        Try
            'Parse DocNo array into parameter names
            Dim docNoValues As String() = If(DocumentNos.Length > 0, DocumentNos, New String() {String.Empty})
            Dim paramNames As New List(Of String)
            ' Builds one name per value. For {"A","B"} the list is @DocNo0,@DocNo1 and the filter
            ' becomes DocumentNo IN (@DocNo0,@DocNo1).
            For i As Integer = 0 To docNoValues.Length - 1
                paramNames.Add("@DocNo" & i)
            Next
            Dim DocNoString As String = String.Join(",", paramNames)
            Dim paramedSelectStatement As String = String.Format(selectStatememt_WhereDocNo, DocNoString)

            conn.Open()

            Dim selectCommandSql As New SqlCommand(paramedSelectStatement, conn)
            For i As Integer = 0 To docNoValues.Length - 1
                ' A Nothing entry is sent as an empty string so every generated name has a value.
                selectCommandSql.Parameters.AddWithValue(paramNames(i), If(docNoValues(i), String.Empty))
            Next
            Dim da As New SqlDataAdapter(selectCommandSql)
            Dim ds As New DataSet
            da.Fill(ds, "AcCSMRazerDirectPaymentLink")

            Dim dt As DataTable = ds.Tables("AcCSMRazerDirectPaymentLink")
            dt.DefaultView.Sort = "CreateDate DESC"
            Dim sortedDT As DataTable = dt.DefaultView.ToTable()

            If sortedDT.Rows.Count < 0 Then
                Return Nothing
            End If

            'Set Latest status retrive logic here

            Dim resultList As New List(Of AcCSMRazerDirectPaymentLink)
            ' Rows arrive newest first, so the first row seen for each document number is its
            ' latest, and later rows with that number are skipped. For example, rows A(newest), B,
            ' A(older) give [A(newest), B]. The result follows CreateDate order, not the order of
            ' the input array.
            For Each dr As DataRow In sortedDT.Rows
                Dim DPLRecord As AcCSMRazerDirectPaymentLink = New AcCSMRazerDirectPaymentLink
                Dim drDocNo As String = dr("DocumentNo").ToString
                If resultList.Exists(Function(row) row.DocumentNo = drDocNo) Then
                    'Looped DocNo already exists, ignore, (loop from newually created record
                Else
                    DPLRecord = SetDataRowIntoAcCSMDPLRecord(dr)
                    resultList.Add(DPLRecord)
                End If
            Next
            result = resultList.ToArray

        Catch ex As Exception
            Dim exceptionMessage As String = String.Format("Unable to get AcCSMRazerDirectPaymentLink RecordDocumentNos by DocumentNo Array.")
            Throw New Exception(exceptionMessage, ex)
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
        Return result
    End Function

    Public Sub UpdatePaymentStatusByDocumentNo(documentNo As String, PaymentStatus As String)
        Dim record As AcCSMRazerDirectPaymentLink = GetLatestRecordByDocumentNo(documentNo)
        ' The newest record decides. No record raises ArgumentException, and a latest status of
        ' DELETED in any letter case ends the call without writing.
        If record Is Nothing Then Throw New ArgumentException($"DocNo:{documentNo} do not have payment link.")
        If record.PaymentStatus.ToUpper = DELETED_PAYMENTLINK_STATUS Then Return  'Payment Link is considered deleted, even just turn back, ignore any update

        Dim trimmedPaymentStatus As String = PaymentStatus.Trim
        Dim resultPaymentStatus As String = String.Empty
        ' After trimming, true and false in any letter case are stored as the codes 00 and 11,
        ' which GetDisplayStatusStringByPaymentLinkStatus shows as Paid and Cancelled/Refund. Any
        ' other text is stored trimmed but otherwise as given, e.g. ' pending ' becomes 'pending'.
        If trimmedPaymentStatus.ToUpper = "TRUE" Then  ' 00
            resultPaymentStatus = "00"
        ElseIf trimmedPaymentStatus.ToUpper = "FALSE" Then  ' 11
            resultPaymentStatus = "11"
        Else
            resultPaymentStatus = trimmedPaymentStatus
        End If

        Dim updateQueryStatement As String = UpdateQueryStatementByDocNo

        Dim conn As SqlClient.SqlConnection = Nothing
        Try
            conn = New SqlClient.SqlConnection(_conn)
            conn.Open()

            Dim commandSql As New SqlCommand(updateQueryStatement, conn)
            commandSql.Parameters.AddWithValue("@PaymentStatus", resultPaymentStatus)
            commandSql.Parameters.AddWithValue("@DocumentNo", documentNo)

            ' EditBy takes whatever frmLogin.sCashier holds at the moment of the call.
            commandSql.Parameters.AddWithValue("@UserCode", frmLogin.sCashier)

            commandSql.ExecuteNonQuery()

        Catch ex As Exception
            Throw
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Marks every row with this invoice id as DELETED. Afterwards UpdatePaymentStatusByDocumentNo
    ''' ignores that document if the deleted row is its newest. Nothing is physically removed, and
    ''' zero matching rows raise no error.
    ''' </summary>
    Public Sub DeletePaymentLinkByInvoiceNo(invoiceId As String)

        Dim updateQueryStatement As String = DeletePaymentLinkQueryStatementByInvoiceId

        Dim conn As SqlClient.SqlConnection = Nothing
        Try
            conn = New SqlClient.SqlConnection(_conn)
            conn.Open()

            Dim commandSql As New SqlCommand(updateQueryStatement, conn)
            commandSql.Parameters.AddWithValue("@invoiceId", invoiceId)

            commandSql.Parameters.AddWithValue("@UserCode", frmLogin.sCashier)

            commandSql.ExecuteNonQuery()

        Catch ex As Exception
            Throw
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only the expiry time is written, and the value is not adjusted to the SqlDateTime range as
    ''' InsertNewRecord does. With no Catch block, exceptions reach the caller unchanged while
    ''' Finally still disposes the connection.
    ''' </summary>
    Public Sub UpdatePaymentLinkInfoByInvoiceNo(invoiceId As String, expiryDate As Date)

        Dim updateQueryStatement As String = UpdatePaymentLinkInfo_QueryStatement_ByInvoiceId

        Dim conn As SqlClient.SqlConnection = Nothing
        Try
            conn = New SqlClient.SqlConnection(_conn)
            conn.Open()

            Dim commandSql As New SqlCommand(updateQueryStatement, conn)
            commandSql.Parameters.AddWithValue("@invoiceId", invoiceId)
            commandSql.Parameters.AddWithValue("@PaymentLinkExpiredDateTime", expiryDate)

            commandSql.Parameters.AddWithValue("@UserCode", frmLogin.sCashier)

            commandSql.ExecuteNonQuery()

        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same newest-first selection as GetLatestRecordByDocumentNo, keyed by invoice id. It
    ''' returns Nothing when no row matches, and failures are rewrapped with the invoice id.
    ''' </summary>
    Public Function GetDPLRecordByInvoiceNo(invoiceId As String) As AcCSMRazerDirectPaymentLink
        Dim result As AcCSMRazerDirectPaymentLink = Nothing

        Dim conn As SqlClient.SqlConnection = Nothing
        Dim selectStatememt_WhereDocNo As String = selectStatement & selectWhereInvoiceNoStatement
        Try
            conn = New SqlClient.SqlConnection(_conn)
            conn.Open()

            Dim selectCommandSql As New SqlCommand(selectStatememt_WhereDocNo, conn)
            selectCommandSql.Parameters.AddWithValue("@InvoiceId", invoiceId)

            Dim da As New SqlDataAdapter(selectCommandSql)
            Dim ds As New DataSet
            da.Fill(ds, "AcCSMRazerDirectPaymentLink")

            Dim dt As DataTable = ds.Tables("AcCSMRazerDirectPaymentLink")
            dt.DefaultView.Sort = "CreateDate DESC"
            Dim sortedDT As DataTable = dt.DefaultView.ToTable()
            If sortedDT.Rows.Count > 0 Then
                Dim dr As DataRow = sortedDT.Rows(0)
                result = SetDataRowIntoAcCSMDPLRecord(dr)
            End If

        Catch ex As Exception
            Dim exceptionMessage As String = String.Format("Unable to get AcCSMRazerDirectPaymentLink Record by InvoiceNo('{0}')", invoiceId)
            Throw New Exception(exceptionMessage, ex)
        Finally
            If conn IsNot Nothing Then conn.Dispose()
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Return payment link status in display string
    ''' </summary>
    ''' <param name="documentNo">documentNo(receipt number) of the PaymentLink Record</param>
    ''' <param name="callbackRecord">Optional: Input callback record to be grouped to get display status, this will betrigger repo get PaymentLink record as well.</param>
    ''' <returns></returns>
    Public Function GetPaymentLinkStatusDisplay(documentNo As String, callbackRecord As AcRazerDirectPaymentLinkCallback) As String
        Dim documentNo_latest As String = documentNo
        Dim status As String = String.Empty

        Dim PaymentLinkRepo As New AcCSMRazerDirectPaymentLinkRepo(_conn)
        ' Returns an empty string when the document has no record at all.
        Dim dbRecord As AcCSMRazerDirectPaymentLink = PaymentLinkRepo.GetLatestRecordByDocumentNo(documentNo_latest)
        If dbRecord Is Nothing Then
            'Not Exist
            Return String.Empty
        End If

        ' True when the stored expiry sits at either SqlDateTime bound, the marker InsertNewRecord
        ' writes for a missing expiry, so such a link is never reported as expired. Comparing a
        ' Date with SqlDateTime yields a SqlBoolean, hence IsTrue.
        Dim HasExpiredDateTime As Boolean = ((dbRecord.PaymentLinkExpiredDateTime >= SqlDateTime.MaxValue) OrElse (dbRecord.PaymentLinkExpiredDateTime <= SqlDateTime.MinValue)).IsTrue
        Dim dbStatus As String = dbRecord.PaymentStatus
        ' A real expiry earlier than the local clock marks the link expired. For example, an
        ' expiry an hour ago with an empty status gives Expired, while the same status with expiry
        ' an hour ahead gives Generated.
        Dim PaymentLinkExpired As Boolean = Not HasExpiredDateTime AndAlso Date.Now > dbRecord.PaymentLinkExpiredDateTime
        status = GetDisplayStatusStringByPaymentLinkStatus(dbRecord.PaymentStatus, PaymentLinkExpired)
        ' A callback's trimmed status replaces the stored one for the label, but expiry still
        ' comes from the database record. So a callback of 00 shows Paid even after expiry.
        If callbackRecord IsNot Nothing Then
            Dim paymentStatus As String = callbackRecord.status.Trim()
            status = GetDisplayStatusStringByPaymentLinkStatus(paymentStatus, PaymentLinkExpired)
        End If
        Return status
    End Function

    Private Function GetSqlParameterFromParam(ParamArray paramObjects() As Object) As SqlParameter()
        Dim params As New List(Of SqlParameter)

        For Each paramObject As Object In paramObjects
            Dim objectType As Type = paramObject.GetType()
            Dim infos As System.Reflection.PropertyInfo() = objectType.GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public)
            For Each info In infos
                Dim name As String = info.Name
                Dim value As Object = info.GetValue(paramObject)

                If value Is Nothing Then
                    Dim propType As Type = info.PropertyType
                    If propType Is GetType(String) Then
                        value = String.Empty
                    Else
                        value = DBNull.Value
                    End If
                End If

                Dim param As New SqlClient.SqlParameter
                param.ParameterName = "@" & name
                param.Value = value

                params.Add(param)
            Next
        Next

        Return params.ToArray()
    End Function

    ''' <summary>
    ''' Known codes win over expiry: 00/TRUE is Paid, 11/FALSE is Cancelled/Refund and PENDING is
    ''' Pending. Any other value, including empty, falls back to Expired or Generated by the
    ''' IsExpired flag. The input is not trimmed or upper-cased here.
    ''' </summary>
    Private Function GetDisplayStatusStringByPaymentLinkStatus(paymentLinkStatusRecord As String, IsExpired As Boolean) As String
        Dim status As String = paymentLinkStatusRecord

        Dim result As String = String.Empty

        Select Case status
            Case "00", "TRUE"
                'When Status 00
                result = "Paid"
            Case "11", "FALSE"
                result = "Cancelled/Refund"
            Case "PENDING"
                result = "Pending"
            Case Else
                If IsExpired Then
                    result = "Expired"
                Else
                    result = "Generated"
                End If
        End Select

        Return result
    End Function

    ''' <summary>
    ''' Copies each selected column into a new record. Because result is typed Object, the property
    ''' assignments are late-bound, so a misspelt or renamed property only shows up at run time when
    ''' a row is mapped.
    ''' </summary>
    Private Function SetDataRowIntoAcCSMDPLRecord(dataRow As DataRow) As AcCSMRazerDirectPaymentLink
        Dim result As Object = New AcCSMRazerDirectPaymentLink

        result.DocumentNo = dataRow("DocumentNo")
        result.invoiceId = dataRow("invoiceId")

        result.AcLocationID = dataRow("AcLocationID")
        result.AcTerminalID = dataRow("AcTerminalID")
        result.AcPersonalID = dataRow("AcPersonalID")

        result.PaymentLink = dataRow("PaymentLink")

        result.SmsSendStatus = dataRow("SmsSendStatus")
        result.ErrorCode = dataRow("ErrorCode")
        result.ErrorDescription = dataRow("ErrorDescription")

        result.MsgID = dataRow("MsgID")
        result.ResponseChecksum = dataRow("ResponseChecksum")

        result.PaymentLinkCreatedDateTime = dataRow("PaymentLinkCreatedDateTime")
        result.PaymentLinkExpiredDateTime = dataRow("PaymentLinkExpiredDateTime")

        result.PaymentStatus = dataRow("PaymentStatus")
        result.PaymentAmount = dataRow("PaymentAmount")

        result.IsSync = dataRow("IsSync")

        result.ResponseJson = dataRow("ResponseJson")

        result.CreateDate = dataRow("CreateDate")
        result.CreateBy = dataRow("CreateBy")
        result.EditDate = dataRow("EditDate")
        result.EditBy = dataRow("EditBy")

        Return DirectCast(result, AcCSMRazerDirectPaymentLink)
    End Function

End Class
