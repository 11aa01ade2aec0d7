''' <summary>
''' Holds the message and detail fields of a Lalamove JSON error body.
''' </summary>
Public Class LalamoveErrorResponse
	Public Property message As String
	Public Property detail As String

End Class
