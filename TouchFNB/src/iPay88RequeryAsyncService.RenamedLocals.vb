''' <summary>
''' Requeries the last eWallet payment through iPay88RequeryHelper, using the reference number and
''' amount read from the transaction memento passed to DoRequery. The public method only delegates
''' to a private worker. The worker builds the helper, reads the memento, reports a warning when it
''' is absent, and returns the helper's result.
''' </summary>
Public Class iPay88RequeryAsyncService

    Private _memento As MementoEwalletTransaction
    Sub New(ByVal memento As MementoEwalletTransaction)
        _memento = memento
    End Sub
 
    Public Function DoRequery(ByVal mementoLastTransaction As MementoEwalletTransaction) As IeWalletRequeryResult

        Return DoRequeryTransaction(mementoLastTransaction)

    End Function

    Private Function DoRequeryTransaction(ByVal mementoLastTransaction As MementoEwalletTransaction) As IeWalletRequeryResult
        Dim requeryResult As IeWalletRequeryResult = Nothing
        Try
            Dim iPay88RequeryRequest As New iPay88RequeryHelper
            ' RefNo and Amount keep these empty and zero defaults when no memento is given.
            Dim RefNo As String = ""
            Dim Amount As Double = 0

            If mementoLastTransaction IsNot Nothing Then
                RefNo = mementoLastTransaction.PosRefNo
                Amount = mementoLastTransaction.Amount
            Else
                Dim errMsg As String = "There is no last eWallet payment transaction."
                Dim errMsgDet As String = "Error Details: " & "There is no last eWallet payment transaction." & System.Environment.NewLine &
                    "StackTrace: " & "DoRequeryTransaction(), frmiPay88Pay.vb"

                FuncLib.CatchWarning(97100, errMsg, errMsgDet)
            End If

            requeryResult = iPay88RequeryRequest.RequeryTransaction_IsRequiredSave(RefNo, Amount)
        Catch ex As iPay88RequeryHelper.RequeryTransactionException
            Throw ex
        End Try
        Return requeryResult
    End Function 
 
End Class
