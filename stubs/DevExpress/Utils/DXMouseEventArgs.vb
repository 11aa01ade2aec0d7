' Stand-in for the DevExpress WinForms library (not the vendor's code): mouse arguments that a handler marks handled.

Namespace DevExpress.Utils

    Public Class DXMouseEventArgs
        Inherits MouseEventArgs

        Public Property Handled As Boolean

        Public Sub New(e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Sub

        ''' <summary>The arguments themselves when a view raised them as DXMouseEventArgs, else a copy.</summary>
        Public Shared Function GetMouseArgs(e As MouseEventArgs) As DXMouseEventArgs
            Return If(TryCast(e, DXMouseEventArgs), New DXMouseEventArgs(e))
        End Function
    End Class
End Namespace
