''' <summary>
''' Requeries the last eWallet payment by reading the POS reference number and amount from a
''' transaction memento and passing them to iPay88RequeryHelper, whose result is returned.
''' </summary>
Public Class iPay88RequeryAsyncService
    Private _memento As MementoEwalletTransaction

    Public Sub New(memento As MementoEwalletTransaction)
        _memento = memento
    End Sub

    ''' <summary>
    ''' Delegates straight to the private requery routine, using the memento passed to this call.
    ''' </summary>
    Public Function DoRequery(ByVal mementoLastTransaction As MementoEwalletTransaction) As IeWalletRequeryResult
        Return Me.DoRequeryTransaction(mementoLastTransaction)
    End Function

    Private Function DoRequeryTransaction(ByVal mementoLastTransaction As MementoEwalletTransaction) As IeWalletRequeryResult
        Dim outputData As IeWalletRequeryResult = Nothing

        Try
            Dim helper As New iPay88RequeryHelper
            Dim posRefNo As String = ""
            Dim Amount As Double = 0

            If Not mementoLastTransaction Is Nothing Then
                posRefNo = mementoLastTransaction.PosRefNo
                Amount = mementoLastTransaction.Amount
            Else
                Dim msg As String = "There is no last eWallet payment transaction."
                Dim errDesc As String = String.Concat(
                    "Error Details: There is no last eWallet payment transaction.", System.Environment.NewLine,
                    "StackTrace: DoRequeryTransaction(), frmiPay88Pay.vb")

                ' If this warning call returns, execution continues and the helper is queried with
                ' an empty reference number and an amount of 0.
                FuncLib.CatchWarning(97100, msg, errDesc)
            End If

            outputData = helper.RequeryTransaction_IsRequiredSave(posRefNo, Amount)
        Catch ex As iPay88RequeryHelper.RequeryTransactionException
            Throw ex
        End Try

        Return outputData
    End Function

End Class
