' Stand-in for the PaySys ECR card-terminal link (PayECRx32.ECR). It holds only what TouchFNB uses; it is not the
' vendor's library. It sits in TouchFNB's namespace because the callers name it TouchFNB.PayECRx32.ECR.
Namespace TouchFNB.PayECRx32
    ''' <summary>
    ''' The terminal link. No terminal is driven here: every command
    ''' ends with status -1 ("no terminal"), which the payment screen shows as a failed
    ''' communication, unless a test sets Terminal to answer the command with the reply packet.
    ''' </summary>
    Public Class ECR
        Implements IDisposable

        ''' <summary>Set by a test to answer commands; nothing else sets it.</summary>
        Public Shared Property Terminal As Func(Of String, String)

        ''' <summary>Raised to stop waiting for the terminal.</summary>
        Public _stop As Boolean

        Public Sub SendReceive(command As String, ByRef readData As String, ByRef statusCode As Integer, ByRef statusRemark As String, timeout As Integer)
            If Terminal Is Nothing OrElse _stop Then
                readData = String.Empty
                statusCode = -1
                statusRemark = "No terminal connected."
                Exit Sub
            End If
            readData = Terminal(command)
            statusCode = 0
            statusRemark = "OK"
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _stop = True
        End Sub
    End Class
End Namespace
