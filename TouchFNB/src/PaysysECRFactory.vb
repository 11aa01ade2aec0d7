''' <summary>Makes the link to the PaySys card terminal.</summary>
Public Class PaysysECRFactory
    Private Shared _instance As PaysysECRFactory

    Public Shared Function GetInstance() As PaysysECRFactory
        If _instance Is Nothing Then _instance = New PaysysECRFactory()
        Return _instance
    End Function

    Public Function CreateDefaultECR() As PayECRx32.ECR
        Return New PayECRx32.ECR()
    End Function
End Class
