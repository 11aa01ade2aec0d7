''' <summary>
''' Wraps one PayECRx32.ECR supplied by the caller: each sale or void call builds a fresh request
''' object around it, CancelECRProcess sets its _stop flag, and disposing the manager disposes that
''' ECR. PaysysLogger is a single shared logger common to every manager instance.
''' </summary>
Public Class SmartPaySysManager : Implements IDisposable
    Private _ecr As PayECRx32.ECR
    Public Const PAYSYS_CATCHERROR_INTEGER As Integer = 95001

    Public Shared PaysysLogger As ICreditCardTerminalLogger = New SmartPaySysLogger

    Sub New(ByVal paySysECR As PayECRx32.ECR)
        Me._ecr = paySysECR
    End Sub

    Public Sub CancelECRProcess()
        Me._ecr._stop = True
    End Sub

    Public Function DoSalesTransaction(amount As Decimal, HostNo As String) As ECR_Sale_Response
        Dim req As C200SaleTransactionECRRequest = New C200SaleTransactionECRRequest(Me._ecr)
        Return req.DoRequest(amount, HostNo)
    End Function

    Public Function DoVoidTransaction(amount As Decimal, HostNo As String, transactionTrace As String) As ECR_VoidTransaction_Response
        Dim req As C201VoidTransactionECRRequest = New C201VoidTransactionECRRequest(Me._ecr)
        Return req.DoRequest(amount, HostNo, transactionTrace)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        CType(Me._ecr, IDisposable).Dispose()
    End Sub
End Class
