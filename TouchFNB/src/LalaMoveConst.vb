''' <summary>
''' Holds the Lalamove catch-error module number as a string constant.
''' </summary>
Public Module LalamoveConst
    Public Const LALAMOVE_CATCHERROR_MODULE_NUMBER As String = "97200"
End Module
