' Keeps payment-session values in one shared, lazily created instance, and maps host types to host
' codes.
Imports TouchFNB.Paysys.App.PaySysDto

Public Class PaySysContainer
    Private Shared _instance As PaySysContainer
    Public Shared Function GetInstance() As PaySysContainer
        ' The instance is created on first request and reused until Reset replaces it.
        If _instance Is Nothing Then
            _instance = New PaySysContainer()
        End If

        Return _instance
    End Function

    ''' <summary>
    ''' Blanks the old instance first, so callers still holding it see empty values; GetInstance
    ''' then returns the fresh object.
    ''' </summary>
    Public Sub Reset()
        _instance.PaySysPaymentResult_CardType = String.Empty
        _instance.TargetRefundDocumentNo = String.Empty

        _instance = New PaySysContainer()
    End Sub

    Public Property PaySysPaymentResult_CardType As String
    Public Property TargetRefundDocumentNo As String
End Class

Public Module PaySysHostTypeEnumHelper
    Public Function GetHostNoByEnum(hostTypeEnum As PaySysHostTypeEnum) As String
        Select Case hostTypeEnum
            Case PaySysHostTypeEnum.ALL
                Return "00"
            Case PaySysHostTypeEnum.CARD
                Return "CP"
            Case PaySysHostTypeEnum.QR
                Return "QR"
            ' Unlisted values fall back to the same code as ALL.
            Case Else
                Return "00"
        End Select
    End Function
End Module
