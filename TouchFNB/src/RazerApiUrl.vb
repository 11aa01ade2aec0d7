''' <summary>
''' Chooses the Razer invoice API endpoint: the sandbox URL when IsSandBox is True, otherwise the
''' production URL.
''' </summary>
Public Module RazerApiUrl
    Public Const INVOICE_PRODUCTION_API_URL As String = "https://api.merchant.razer.com/RMS/API/Invoice/index.php"
    Public Const INVOICE_SANDBOX_API_URL As String = "https://sandbox.merchant.razer.com/RMS/API/Invoice/index.php"

    Public Function GetInvoiceApiUrl(IsSandBox As Boolean) As String
        Return If(IsSandBox, INVOICE_SANDBOX_API_URL, INVOICE_PRODUCTION_API_URL)
    End Function

End Module
