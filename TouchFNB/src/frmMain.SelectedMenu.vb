Partial Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes straight through to FSelectedMenuType with no checks, so any string, including
    ''' Nothing, is stored and returned unchanged.
    ''' </summary>
    Public Property SelectedMenu As String
        Set(value As String)
            FSelectedMenuType = value
        End Set
        Get
            Return FSelectedMenuType
        End Get
    End Property

    ''' <summary>
    ''' Passes straight through to FSelectedMenuCode; nothing here links it to SelectedMenu, so
    ''' setting one leaves the other as it was.
    ''' </summary>
    Public Property SelectedMenuCode As String
        Set(value As String)
            FSelectedMenuCode = value
        End Set
        Get
            Return FSelectedMenuCode
        End Get
    End Property

End Class
