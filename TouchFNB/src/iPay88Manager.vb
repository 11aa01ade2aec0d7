Imports iPay88API
Imports Newtonsoft.Json

''' <summary>Sends requests to the iPay88 gateway at ApiUrl.GatewayService_URL and reads its answers.</summary>
Public Class iPay88Manager
    Public ReadOnly Property IsSandBoxMode As Boolean

    Public Sub New(isSandBoxMode As Boolean)
        Me.IsSandBoxMode = isSandBoxMode
    End Sub

    ''' <summary>True when the gateway answered; returnMsg holds its raw answer or the error.</summary>
    Public Function PostVoidPayment(request As ApiVoidPaymentData.Envelope, ByRef returnMsg As String, ByRef result As ApiVoidPaymentResult.Envelope) As Boolean
        Try
            returnMsg = Post(ApiUrl.GatewayService_URL & "/VoidTransaction", JsonConvert.SerializeObject(request))
            result = JsonConvert.DeserializeObject(Of ApiVoidPaymentResult.Envelope)(returnMsg)
            Return result IsNot Nothing
        Catch ex As Exception
            returnMsg = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>Posts JSON to the address and returns the answer's text.</summary>
    Public Shared Function Post(url As String, json As String) As String
        Using client As New Net.WebClient()
            client.Headers(Net.HttpRequestHeader.ContentType) = "application/json"
            Return client.UploadString(url, json)
        End Using
    End Function

    ''' <summary>The gateway's signature: Base64 of the SHA-1 of the joined fields.</summary>
    Public Shared Function Sign(ParamArray fields As String()) As String
        Using sha As Security.Cryptography.SHA1 = Security.Cryptography.SHA1.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Text.Encoding.UTF8.GetBytes(String.Concat(fields))))
        End Using
    End Function
End Class
