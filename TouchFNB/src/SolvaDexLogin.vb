''' <summary>
''' Plain data holder for login request fields, with no logic of its own.
''' </summary>
Public Class SolvaDexLogin
    Public Property cmd As String
    Public Property userid As String
    Public Property postype As String
    Public Property posversion As String
    Public Property identity As String
    Public Property pwd As String
End Class
