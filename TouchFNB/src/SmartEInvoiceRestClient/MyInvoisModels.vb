' The MyInvois (LHDN e-invoice) REST API's requests and replies, as the e-invoice screen reads them.
Namespace Global.SmartEInvoiceRestClient.SmartEInvoiceRestClient

    ''' <summary>
    ''' One API call's outcome: the HTTP status, the parsed reply (Data on success, ErrorResponse
    ''' otherwise) and the raw request and reply bodies, which the transaction keeps.
    ''' </summary>
    Public Class MyInvoisApiResponse(Of TData, TError)
        ''' <summary>
        ''' The numeric HTTP status, for example 202 or 400. It stays 0 until Send sets it.
        ''' </summary>
        Public Property StatusCode As Integer
        Public Property Data As TData
        Public Property ErrorResponse As TError
        Public Property Body As String
        Public Property RequestBody As String

        Public Function IsSuccessStatusCode() As Boolean
            ' Both ends count, so 200 and 299 succeed and 300 does not. Send uses this check to
            ' choose between Data and ErrorResponse.
            Return StatusCode >= 200 AndAlso StatusCode <= 299
        End Function
    End Class

    Public Class MyInvoisStandardError
        Public Property code As String
        Public Property message As String
        Public Property target As String
        ''' <summary>
        ''' Nested errors of the same shape, so an error can form a tree. It is Nothing when the
        ''' JSON has no details.
        ''' </summary>
        Public Property details As List(Of MyInvoisStandardError)
    End Class

    Public Class MyInvoisStandardErrorResponse
        Public Property [error] As MyInvoisStandardError

        Public Overrides Function ToString() As String
            ' The leading space lets the result be appended straight after a message: code
            ' "BadArgument" with message "Invalid" gives " BadArgument: Invalid". A missing error
            ' gives an empty string.
            Return If([error] Is Nothing, "", $" {[error].code}: {[error].message}")
        End Function
    End Class

    ''' <summary>The token endpoint's reply; errorresponse holds an OAuth error.</summary>
    Public Class MyInvoisLoginResponse
        ''' <summary>
        ''' Filled only from a successful token reply.
        ''' </summary>
        Public Property access_token As String
        Public Property token_type As String
        ''' <summary>
        ''' A lifetime in seconds, as in the OAuth 2.0 token reply.
        ''' </summary>
        Public Property expires_in As Integer
        Public Property scope As String
        ''' <summary>
        ''' Not part of the server's reply: Login sets it on a failed login and leaves the token
        ''' fields empty.
        ''' </summary>
        Public Property errorresponse As MyInvoisLoginErrorResponse
    End Class

    Public Class MyInvoisLoginErrorResponse
        Public Property [error] As String
        Public Property error_description As String
    End Class

    ''' <summary>
    ''' One document inside a submission. The property names are its JSON keys as written.
    ''' </summary>
    Public Class MyInvoisDocument
        Public Property format As String
        Public Property documentHash As String
        Public Property codeNumber As String
        Public Property document As String
    End Class

    Public Class MyInvoisSubmitDocumentRequest
        ''' <summary>
        ''' The whole submission body that SubmitDocument serializes.
        ''' </summary>
        Public Property documents As List(Of MyInvoisDocument)
    End Class

    Public Class MyInvoisAcceptedDocument
        ''' <summary>
        ''' The id that GetDocumentDetails takes to fetch this document.
        ''' </summary>
        Public Property uuid As String
        Public Property invoiceCodeNumber As String
    End Class

    Public Class MyInvoisRejectedDocument
        Public Property invoiceCodeNumber As String
        Public Property [error] As MyInvoisStandardError
    End Class

    Public Class MyInvoisSubmitDocumentResponse
        Public Property submissionUID As String
        ''' <summary>
        ''' Both lists start empty, so a reply that leaves one out still gives an empty list rather
        ''' than Nothing.
        ''' </summary>
        Public Property acceptedDocuments As New List(Of MyInvoisAcceptedDocument)
        Public Property rejectedDocuments As New List(Of MyInvoisRejectedDocument)
    End Class

    ''' <summary>
    ''' One document's entry in a submission reply. Its times stay the strings the server sent, and
    ''' its amounts are parsed as Decimal.
    ''' </summary>
    Public Class DocumentSummary
        Public Property uuid As String
        Public Property submissionUid As String
        Public Property longId As String
        Public Property internalId As String
        Public Property typeName As String
        Public Property typeVersionName As String
        Public Property issuerTin As String
        Public Property issuerName As String
        Public Property receiverId As String
        Public Property receiverName As String
        Public Property dateTimeIssued As String
        Public Property dateTimeReceived As String
        Public Property dateTimeValidated As String
        Public Property totalSales As Decimal
        Public Property totalDiscount As Decimal
        Public Property netAmount As Decimal
        Public Property total As Decimal
        Public Property status As String
        Public Property cancelDateTime As String
        Public Property rejectRequestDateTime As String
        Public Property documentStatusReason As String
        Public Property createdByUserId As String
    End Class

    Public Class MyInvoisGetSubmissionResponse
        Public Property submissionUid As String
        ''' <summary>
        ''' The server's document count, read as sent and not computed from documentSummary.
        ''' </summary>
        Public Property documentCount As Integer
        Public Property dateTimeReceived As String
        Public Property overallStatus As String
        ''' <summary>
        ''' Starts empty, so a reply that leaves it out gives no entries.
        ''' </summary>
        Public Property documentSummary As New List(Of DocumentSummary)
    End Class

    Public Class ValidationStepResult
        Public Property name As String
        ''' <summary>
        ''' The step's own status. The error is filled only where the step reports one.
        ''' </summary>
        Public Property status As String
        Public Property [error] As MyInvoisStandardError
    End Class

    Public Class MyInvoisValidationResults
        Public Property status As String
        ''' <summary>
        ''' Starts empty, so a reply that leaves it out still gives an empty step list.
        ''' </summary>
        Public Property validationSteps As New List(Of ValidationStepResult)
    End Class

    Public Class MyInvoisGetDocumentDetailsResponse
        Public Property uuid As String
        Public Property submissionUid As String
        Public Property longId As String
        Public Property internalId As String
        Public Property status As String
        ''' <summary>
        ''' Starts as an empty result, so it is not Nothing when the reply leaves it out.
        ''' </summary>
        Public Property validationResults As New MyInvoisValidationResults
    End Class

End Namespace
