''' <summary>The error messages that a call gathers; Text gives them one to a line.</summary>
Public Class SmartAccErrMsgList
    Inherits List(Of String)

    Public ReadOnly Property Text As String
        Get
            Return String.Join(Environment.NewLine, Me)
        End Get
    End Property
End Class
