''' <summary>
''' Routes preview, design and print requests for one order's slip to FuncLib.GenerateReport with
''' options 0, 1 and 2. It passes an exec of pfRpAcLalamoveDeliveryOrderSlip with single quotes
''' doubled, so the reference stays one string literal. A blank reference produces nothing.
''' </summary>
Public Class LalamoveDeliveryOrderPrintSlip_Controller

    Public Sub New()

    End Sub

    Public Sub PreviewPrintSlip(OrderRef As String) 'print preview
        CallPrintReport(OrderRef, 0)
    End Sub

    Public Sub DesignPrintSlip(OrderRef As String) 'design preview
        CallPrintReport(OrderRef, 1)
    End Sub

    Public Sub PrintSlip(OrderRef As String) 'print
        CallPrintReport(OrderRef, 2)
    End Sub

    Private Sub CallPrintReport(OrderRef As String, PrintOption As Integer)
        If String.IsNullOrWhiteSpace(OrderRef) Then
            Exit Sub
        End If

        FuncLib.GenerateReport(String.Format("exec pfRpAcLalamoveDeliveryOrderSlip '{0}'", OrderRef.Replace("'", "''")), "pfRpAcLalamoveDeliveryOrderSlip", "LalamoveDeliveryOrderSlip.mrt", PrintOption, "")

    End Sub
End Class
