''' <summary>
''' Decides whether a delivery slip must be printed, returning True only when the stored status is
''' ASSIGNING_DRIVER, the new status differs and that new status is PICKED_UP or COMPLETED. For
''' example, ASSIGNING_DRIVER to PICKED_UP gives True, while ASSIGNING_DRIVER to ASSIGNING_DRIVER
''' gives False. Enum.Parse throws on a status name the enum lacks.
''' </summary>
Public Class LalamoveAutoPrintSlipHelper
    Public Sub New()

    End Sub

    Public Function IsRequiredPrintDeliverySlip(orderRef As String, currentStatus As String, UpdatedDeliveryStatus As String) As Boolean
        Dim hasStatusChanged As Boolean = Not currentStatus.Equals(UpdatedDeliveryStatus)
        Dim isRequiredStatus As Boolean = False
        Dim LalamoveDeliveryStatus As LalamoveDeliveryStatusEnum = CInt(System.Enum.Parse(GetType(LalamoveDeliveryStatusEnum), UpdatedDeliveryStatus))
        Select Case LalamoveDeliveryStatus
            Case LalamoveDeliveryStatusEnum.PICKED_UP,
                    LalamoveDeliveryStatusEnum.COMPLETED
                isRequiredStatus = True
            Case Else
                isRequiredStatus = False
        End Select
        Return currentStatus = LalamoveDeliveryStatusEnum.ASSIGNING_DRIVER.ToString And hasStatusChanged And isRequiredStatus
    End Function

End Class
