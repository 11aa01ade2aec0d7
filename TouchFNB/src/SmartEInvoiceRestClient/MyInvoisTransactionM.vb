Namespace Global.SmartEInvoiceRestClient.SmartEInvoiceRestClient

    ''' <summary>
    ''' One AcEInvoiceTransactionM record while it goes through submission: its status and API
    ''' fields by column name, every column of the record in Fields, and its lines in Lines.
    ''' Dates start at 1900-01-01, SQL Server's zero date, so a step that has not run yet is
    ''' saved with that date rather than failing.
    ''' </summary>
    Public Class MyInvoisTransactionM
        ''' <summary>
        ''' Date is a value type, so each property initialised from NoDate holds its own copy.
        ''' Because the properties are Date?, a caller can still set Nothing, and
        ''' InitializeTransaction skips DBNull columns, so a DBNull date column leaves the property
        ''' at this value.
        ''' </summary>
        Public Shared ReadOnly NoDate As New Date(1900, 1, 1)

        ''' <summary>
        ''' Keys ignore case, so Field("documentnumber") finds a column stored as "DocumentNumber".
        ''' InitializeTransaction puts every master column here, including those that also fill a
        ''' typed property below, so changing a property later does not change its entry here.
        ''' </summary>
        Public Property Fields As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ''' <summary>
        ''' Starts as an empty table with no columns and no rows, so BuildDocument then emits no
        ''' InvoiceLine entries and zero totals. InitializeTransaction replaces it only when it is
        ''' given a detail table, and it assigns the caller's table itself.
        ''' </summary>
        Public Property Lines As New DataTable

        ''' <summary>
        ''' InitializeTransaction fills each property below from the master column whose name
        ''' matches it, ignoring case, through Convert.ChangeType, so a numeric column becomes its
        ''' text in a String property.
        ''' </summary>
        Public Property AcEInvoiceTransactionMID As String
        Public Property AcEInvoiceStoreID As String
        Public Property EInvoiceDocumentNumber As String
        Public Property EInvoiceVersion As String
        Public Property AcEInvoiceDocumentFlowID As String
        Public Property AcEInvoiceDocumentStatusID As String
        Public Property AcEInvoiceDocumentOverallStatusID As String
        Public Property EInvoiceSubmissionUUID As String
        Public Property EInvoiceValidationUUID As String
        Public Property EInvoiceValidationDateTime As Date? = NoDate
        Public Property EInvoiceValidationDate As Date? = NoDate
        Public Property EInvoiceValidationLink As String

        Public Property EInvoiceSubmissionDocumentUUID As String
        Public Property EInvoiceSubmissionDocumentInvoiceCodeNumber As String
        ''' <summary>
        ''' This is a String, not a Boolean, so the Y/1/True mapping in InitializeTransaction does
        ''' not apply and the column's text is kept as it is.
        ''' </summary>
        Public Property EInvoiceSubmissionDocumentIsRejected As String
        Public Property EInvoiceSubmissionDocumentRejectedErrorCode As String
        Public Property EInvoiceSubmissionDocumentRejectedErrorMessage As String
        Public Property EInvoiceSubmissionDocumentRejectedErrorTarget As String
        Public Property EInvoiceSubmissionDocumentRejectedErrorDetails As String
        Public Property EInvoiceSubmissionRequestDate As Date? = NoDate
        Public Property EInvoiceSubmissionRequestBy As String
        Public Property EInvoiceSubmissionRequestBody As String
        Public Property EInvoiceSubmissionResponseDate As Date? = NoDate
        Public Property EInvoiceSubmissionResponseBy As String
        Public Property EInvoiceSubmissionResponseBody As String
        ''' <summary>
        ''' InitializeTransaction sets this True only for "Y", "1" or "True" in any case. "N", "yes"
        ''' or DBNull leave it False.
        ''' </summary>
        Public Property EInvoiceSubmissionResponseIsError As Boolean
        Public Property EInvoiceSubmissionResponseErrorHttpStatusCode As String
        Public Property EInvoiceSubmissionResponseErrorCode As String
        Public Property EInvoiceSubmissionResponseErrorMessage As String
        Public Property EInvoiceSubmissionResponseErrorTarget As String
        Public Property EInvoiceSubmissionResponseErrorDetails As String

        Public Property EInvoiceGetSubmissionRequestDate As Date? = NoDate
        Public Property EInvoiceGetSubmissionRequestBy As String
        Public Property EInvoiceGetSubmissionRequestBody As String
        Public Property EInvoiceGetSubmissionResponseDate As Date? = NoDate
        Public Property EInvoiceGetSubmissionResponseBy As String
        Public Property EInvoiceGetSubmissionResponseBody As String
        Public Property EInvoiceGetSubmissionResponseIsError As Boolean
        Public Property EInvoiceGetSubmissionResponseErrorHttpStatusCode As String
        Public Property EInvoiceGetSubmissionResponseErrorCode As String
        Public Property EInvoiceGetSubmissionResponseErrorMessage As String
        Public Property EInvoiceGetSubmissionResponseErrorTarget As String
        Public Property EInvoiceGetSubmissionResponseErrorDetails As String
        Public Property EInvoiceGetSubmissionOutputSubmissionUUID As String
        ''' <summary>
        ''' A DBNull column leaves this at 0. Text that will not convert makes Convert.ChangeType
        ''' throw, which stops InitializeTransaction.
        ''' </summary>
        Public Property EInvoiceGetSubmissionOutputDocumentCount As Integer
        Public Property EInvoiceGetSubmissionOutputDateTimeReceived As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputOverallStatus As String
        Public Property EInvoiceGetSubmissionOutputDocumentUUID As String
        Public Property EInvoiceGetSubmissionOutputDocumentSubmissionUUID As String
        Public Property EInvoiceGetSubmissionOutputDocumentLongID As String
        Public Property EInvoiceGetSubmissionOutputDocumentInternalID As String
        Public Property EInvoiceGetSubmissionOutputDocumentTypeName As String
        Public Property EInvoiceGetSubmissionOutputDocumentTypeVersionName As String
        Public Property EInvoiceGetSubmissionOutputDocumentIssuerTIN As String
        Public Property EInvoiceGetSubmissionOutputDocumentIssuerName As String
        Public Property EInvoiceGetSubmissionOutputDocumentReceiverID As String
        Public Property EInvoiceGetSubmissionOutputDocumentReceiverName As String
        Public Property EInvoiceGetSubmissionOutputDocumentDateTimeIssued As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputDocumentDateTimeReceived As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputDocumentDateTimeValidated As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputDocumentTotalSales As Decimal
        Public Property EInvoiceGetSubmissionOutputDocumentTotalDiscount As Decimal
        Public Property EInvoiceGetSubmissionOutputDocumentNetAmount As Decimal
        Public Property EInvoiceGetSubmissionOutputDocumentTotal As Decimal
        Public Property EInvoiceGetSubmissionOutputDocumentStatus As String
        Public Property EInvoiceGetSubmissionOutputCancelDateTime As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputRejectRequestDateTime As Date? = NoDate
        Public Property EInvoiceGetSubmissionOutputDocumentStatusReason As String
        Public Property EInvoiceGetSubmissionOutputDocumentCreatedByUserID As String

        Public Property EInvoiceProcessLog As String
        Public Property EInvoiceProcessName As String
        Public Property EInvoiceProcessBy As String
        Public Property EInvoiceProcessStartDate As Date? = NoDate
        Public Property EInvoiceProcessEndDate As Date? = NoDate

        ''' <summary>A column of the record as text; empty when the record has no such column.</summary>
        Public Function Field(name As String) As String
            Dim value As Object = Nothing
            ' Treats a missing column, Nothing and DBNull alike and trims the rest. For example, a
            ' Decimal 12.5 gives "12.5", and "  A1 " gives "A1". A stored blank string also gives
            ' "", so callers cannot tell blank from missing.
            If Fields.TryGetValue(name, value) AndAlso value IsNot Nothing AndAlso Not IsDBNull(value) Then Return value.ToString.Trim
            ' BuildDocument and Party treat this "" as the cue to use their default values, such
            ' as "01" or "NA".
            Return ""
        End Function
    End Class

End Namespace
