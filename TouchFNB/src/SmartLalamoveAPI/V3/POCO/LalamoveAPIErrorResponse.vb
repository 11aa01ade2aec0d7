' Shape of an error reply: one top-level message plus an array of _Error entries, each with an id,
' message and detail.
Namespace SmartLalamoveAPI.V3.POCO
    Public Class LalamoveAPIErrorResponse
        Public Property errors As _Error()
        Public Property message As String

        Public Class _Error
            Public Property id As String
            Public Property message As String
            Public Property detail As String
        End Class

    End Class
End Namespace
