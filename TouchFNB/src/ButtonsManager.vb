''' <summary>
''' Holds a single frmMainButtons instance, created along with the manager, which callers can read
''' or replace through one property.
''' </summary>
Public Class ButtonsManager
    Private FMyfrmMainButtons As New frmMainButtons

    Public Property MyfrmMainButtons() As frmMainButtons
        Get
            Return FMyfrmMainButtons
        End Get
        Set(ByVal value As frmMainButtons)
            FMyfrmMainButtons = value
        End Set
    End Property


End Class
