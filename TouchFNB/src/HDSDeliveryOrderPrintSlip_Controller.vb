''' <summary>
''' Wraps the delivery order slip report: the preview, design and print methods pass 0, 1 and 2 to
''' CallPrintReport, which executes pfRpNewAcHDSDeliveryOrderSlip for the order's Guid and renders
''' HomeDeliveryServiceDeliveryOrderSlip.mrt through FuncLib.GenerateReport.
''' </summary>
Public Class HDSDeliveryOrderPrintSlip_Controller
    Public Sub PreviewPrintSlip(ByVal Guid As Guid)
        CallPrintReport(Guid, 0)
    End Sub

    Public Sub DesignPrintSlip(ByVal Guid As Guid)
        CallPrintReport(Guid, 1)
    End Sub

    Public Sub PrintSlip(ByVal Guid As Guid)
        CallPrintReport(Guid, 2)
    End Sub

    Public Sub CallPrintReport(ByVal orderGuid As Guid, ByVal PrintOption As Integer)
        FuncLib.GenerateReport($"exec [pfRpNewAcHDSDeliveryOrderSlip] '{orderGuid.ToString}'", "pfRpNewAcHDSDeliveryOrderSlip", "HomeDeliveryServiceDeliveryOrderSlip.mrt", PrintOption, "")
    End Sub
End Class
