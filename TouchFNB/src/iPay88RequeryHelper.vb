Imports System.Data.SqlClient
Imports iPay88API
Imports iPay88API.ApiGateWayServiceResult
Imports Newtonsoft.Json

''' <summary>
''' Asks the iPay88 gateway for the state of an earlier payment by its POS reference and amount. A
''' paid transaction is returned only when no settlement row holds it yet, so the caller saves it.
''' </summary>
Public Class iPay88RequeryHelper

    ''' <summary>
    ''' Signals why a requery gives nothing to save. TransactionFailed means the gateway did not
    ''' report the payment as paid. TransactionAlreadyExisted means it was paid but is already
    ''' settled. Either way the exception carries the filled result so the caller can show its
    ''' details.
    ''' </summary>
    Public Class RequeryTransactionException
        Inherits Exception
        Public Enum ErrorTypeEnum
            TransactionAlreadyExisted
            TransactionFailed
        End Enum
        Public ReadOnly Property RequeryErrorType As ErrorTypeEnum
        Public ReadOnly Property RequeryResult As IeWalletRequeryResult
        Public Sub New(errorType As ErrorTypeEnum, result As IeWalletRequeryResult)
            MyBase.New(errorType.ToString())
            RequeryErrorType = errorType
            RequeryResult = result
        End Sub
    End Class

    ''' <summary>
    ''' The result built and returned by RequeryTransaction_IsRequiredSave.
    ''' </summary>
    Private Class RequeryResult
        Implements IeWalletRequeryResult
        Public Property TransactionStatus As Boolean Implements IeWalletRequeryResult.TransactionStatus
        Public Property PosReferenceNumber As String Implements IeWalletRequeryResult.PosReferenceNumber
        Public Property TransactionId As String Implements IeWalletRequeryResult.TransactionId
        Public Property TransactionAmount As Double Implements IeWalletRequeryResult.TransactionAmount
        Public Property TerminalId As String Implements IeWalletRequeryResult.TerminalId
        Public Property TransactionDateTime As Date Implements IeWalletRequeryResult.TransactionDateTime
        Public Property PaymentType As String Implements IeWalletRequeryResult.PaymentType
        Public Property PaymentTypeDescription As String Implements IeWalletRequeryResult.PaymentTypeDescription
        Public Property ErrorLevel As EWalletErrorLevelEnum Implements IeWalletRequeryResult.ErrorLevel
        Public Property ErrorMessage As String Implements IeWalletRequeryResult.ErrorMessage
        Public Property ErrorDescription As String Implements IeWalletRequeryResult.ErrorDescription
    End Class

    ''' <summary>
    ''' The method either returns a paid result that still needs saving or throws a
    ''' RequeryTransactionException. It never returns an unpaid result.
    ''' </summary>
    Public Function RequeryTransaction_IsRequiredSave(posRefNo As String, amount As Double) As IeWalletRequeryResult
        Dim setting As iPay88SettingPOCO = New iPay88SQLClientSetting().SettingValue
        ' The terminal and time are local: the time is now, not the gateway's time. PaymentType
        ' lists every type name, because the gateway answer is not used to narrow it.
        Dim result As New RequeryResult With {.PosReferenceNumber = posRefNo, .TransactionAmount = amount, .TerminalId = DefaultSetting.sTerminal,
            .TransactionDateTime = Date.Now, .PaymentType = iPay88API.PaymentType.GetPaymentTypeNames(),
            .PaymentTypeDescription = iPay88API.PaymentType.GetPaymentTypeDescription(iPay88API.PaymentType.PaymentTypesEnum.All)}
        Try
            ' The amount is sent with two decimals, so 12.5 is sent as "12.50". Signature is left
            ' unset on this request.
            Dim request As New iPay88PostDataPOCO With {.MerchantCode = setting.MerchantId, .RefNo = posRefNo, .Amount = amount.ToString("0.00")}
            Dim answer As Envelope = JsonConvert.DeserializeObject(Of Envelope)(iPay88Manager.Post(ApiUrl.GatewayService_URL & "/Requery", JsonConvert.SerializeObject(request)))
            ' Only a status of "1" counts as paid. Any other status, or an answer that
            ' deserializes to Nothing, leaves TransactionStatus False.
            result.TransactionStatus = answer IsNot Nothing AndAlso answer.Status = "1"
            If answer IsNot Nothing Then
                result.TransactionId = answer.TransId
                result.ErrorDescription = answer.ErrDesc
            End If
        Catch ex As Exception
            ' Network and JSON failures land here. TransactionStatus stays False, so the check
            ' below throws TransactionFailed with this message.
            result.ErrorMessage = "iPay88 gateway did not answer."
            result.ErrorDescription = ex.Message
        End Try
        If Not result.TransactionStatus Then
            result.ErrorLevel = EWalletErrorLevelEnum.Error
            Throw New RequeryTransactionException(RequeryTransactionException.ErrorTypeEnum.TransactionFailed, result)
        End If
        ' Counts settlement rows whose TransactionOrderNumber equals the POS reference. The
        ' reference is passed as a parameter, not joined into the SQL.
        Using conn As New SqlConnection(frmLogin.ConnectionString), cmd As New SqlCommand("Select Count(*) From AcCSMPaymentSettle Where TransactionOrderNumber = @RefNo", conn)
            cmd.Parameters.AddWithValue("@RefNo", posRefNo)
            conn.Open()
            ' For example, a count of 1 throws TransactionAlreadyExisted with the paid result, so
            ' the caller does not save the payment twice.
            If CInt(cmd.ExecuteScalar()) > 0 Then Throw New RequeryTransactionException(RequeryTransactionException.ErrorTypeEnum.TransactionAlreadyExisted, result)
        End Using
        Return result
    End Function
End Class
