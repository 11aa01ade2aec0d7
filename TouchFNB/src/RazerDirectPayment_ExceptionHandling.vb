' Turns a web exception from a payment-link request into one logged error. It reads the HTTP
' status, the status description and the response body, then passes them with the full exception
' text to FuncLib.CatchError under code 98000.
Imports System
Imports System.Net
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Text
Imports System.ComponentModel


Public Class RazerDirectPayment_ExceptionHandling

    Public Shared Sub DirectPaymentLinkWebExceptionHandle(webEx As WebException)

        Dim response As HttpWebResponse = CType(webEx.Response, HttpWebResponse)
        ' The status enum is assigned to a String, so the text holds its numeric value, for
        ' example "404" for NotFound.
        Dim statuscode As String = response.StatusCode
        Dim statusdescription As String = response.StatusDescription
        Dim responseContent As String
        responseContent = LalamoveWebExceptionHandling.ReadResponseContent(webEx.Response)

        Dim strBuild As New StringBuilder
        strBuild.AppendLine("Status: " & statuscode & " - Status description: " & statusdescription)
        strBuild.AppendLine("Content Response: " & responseContent)
        strBuild.AppendLine("")
        strBuild.AppendLine("Technical detail: " & webEx.ToString)

        FuncLib.CatchError(98000, "Failed to query Razer Server", strBuild.ToString)

    End Sub

End Class
