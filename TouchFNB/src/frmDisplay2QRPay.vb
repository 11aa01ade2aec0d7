''' <summary>The customer screen's side of the DuitNow payment QR (frmSppQRPay) shown on it.</summary>
Partial Public Class frmDisplay2

    ''' <summary>True while the cashier cancels the QR, so the closing can tell a cancel from a timeout.</summary>
    Public bIsManualCloseQRForm As Boolean

    ''' <summary>Closes the payment QR shown for this screen.</summary>
    Public Sub CLoseQRForm()
        For Each f As frmSppQRPay In Application.OpenForms.OfType(Of frmSppQRPay)().ToList()
            If f.oBaseForm Is Me Then f.Dispose()
        Next
    End Sub

    ''' <summary>The QR's time ran out: the screen goes back to the sale.</summary>
    Public Sub QRTimerEnded()
        CLoseQRForm()
        RefreshScreen()
    End Sub
End Class
