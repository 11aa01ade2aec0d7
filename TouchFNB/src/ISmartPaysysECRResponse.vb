''' <summary>
''' Contract exposing an ECR response through a single ECRResponseData property.
''' </summary>
Public Interface ISmartPaysysECRResponse
    Property ECRResponseData As ECRResponseData

End Interface
