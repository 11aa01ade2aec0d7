''' <summary>
''' Keeps the state of one payment-link payment in a single shared instance: document number,
''' payment code, a check flag and the callback object. The e-wallet payment type is read from the
''' callback's channel and is empty while no callback is set. GetInstance returns the shared
''' instance and creates one if it is Nothing. Reset swaps in a fresh instance, so only callers that
''' fetch it again through GetInstance see the cleared state. GetRazerPaymentCode returns the code
''' of a row from the active payment rows of type RAZERINV, or an empty string when none match.
''' </summary>
Public Class RazerDirectPaymentLinkContainer_frmPayment

    Private Shared _instance As New RazerDirectPaymentLinkContainer_frmPayment

    Public Shared Function GetInstance() As RazerDirectPaymentLinkContainer_frmPayment
        If _instance Is Nothing Then
            _instance = New RazerDirectPaymentLinkContainer_frmPayment
        End If
        Return _instance
    End Function

    Public Property DocumentNo As String
    Public Property PaymentCode As String

    Public ReadOnly Property AcCSMPayment_EWalletPaymentType As String
        Get
            If PaymentLinkCallbackInfo Is Nothing Then Return String.Empty
            Return PaymentLinkCallbackInfo.channel
        End Get
    End Property

    Public Property IsCheckRazerDirectPaymentLink As Boolean = False
    Public Property PaymentLinkCallbackInfo As AcRazerDirectPaymentLinkCallback

    Public Function GetRazerPaymentCode() As String

        Dim SQLQuery As String =
        <xsl>
        Select AcPaymentcode as code,  AcPaymentDesc as Description, PaymentType, Active, Visible 
        from AcPayment 
        WHERE PaymentType = 'RAZERINV' AND Active = 'Y'
        </xsl>.Value

        Dim Tbl As DataTable = FuncLib.OpenSql(SQLQuery)
        If Tbl.Rows.Count < 1 Then Return ""
        Return Tbl.Rows(0)("code").ToString


    End Function

    Public Sub Reset()
        _instance = New RazerDirectPaymentLinkContainer_frmPayment
    End Sub

End Class
