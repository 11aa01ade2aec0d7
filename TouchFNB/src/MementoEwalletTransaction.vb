''' <summary>
''' Pairs an amount with a reference, storing the constructor's iPay88 reference as PosRefNo.
''' </summary>
Public Class MementoEwalletTransaction
    Public Property PosRefNo As String
    Public Property Amount As Double

    Public Sub New(ByVal iPay88RefNo As String, ByVal amount As Double)
        Me.PosRefNo = iPay88RefNo
        Me.Amount = amount
    End Sub

End Class
