' Sends one command string through the given ECR object and packages the read data, status code
' and status remark left in its locals as an ECRResponseData.
Imports TouchFNB.PayECRx32
Imports Newtonsoft.Json

Public Module ECRHelper
    Function SendReceive(ecr As ECR, commandString As String) As ECRResponseData
        Dim readData As String = String.Empty
        Dim StatusRemark As String = String.Empty
        Dim StatusCode As Integer = 0
        ecr.SendReceive(commandString, readData, StatusCode, StatusRemark, 2000)

        Return New ECRResponseData With {.ReadData = readData, .StatusCode = StatusCode, .StatusRemark = StatusRemark}
    End Function
End Module
