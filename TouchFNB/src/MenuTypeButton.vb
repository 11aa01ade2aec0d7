''' <summary>
''' A DevExpress SimpleButton that also stores a menu type and a menu code as plain strings, which
''' code handling the button can set and read back.
''' </summary>
Public Class MenuTypeButton
    Inherits DevExpress.XtraEditors.SimpleButton

    Private FMenuType As String
    Private FMenuCode As String

    Public Property MenuType As String
        Get
            Return FMenuType
        End Get
        Set(value As String)
            FMenuType = value
        End Set
    End Property

    Public Property MenuCode As String
        Get
            Return FMenuCode
        End Get
        Set(value As String)
            FMenuCode = value
        End Set
    End Property

End Class
