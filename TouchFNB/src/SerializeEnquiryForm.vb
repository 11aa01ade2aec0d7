' Holds a form's saved view state for serialization: the filter text, window position, size and
' state, and three layout blobs stored as byte arrays. All properties are plain get and set over
' private fields with no validation, so callers must supply consistent values and restore them
' themselves.
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' A binary formatter writes the private fields by name. Renaming, removing or retyping one of them
''' stops it matching data saved earlier.
''' </summary>
<Serializable()>
Public Class SerializeEnquiryForm
    Private FFilterCriteria As String
    Private FFormLeft As Integer
    Private FFormTop As Integer
    Private FFormWidth As Integer
    Private FFormHeight As Integer
    ''' <summary>
    ''' Stored as Integer rather than a window-state enum, so any number is accepted. Converting it
    ''' back is up to whoever reads it.
    ''' </summary>
    Private FFormWindowState As Integer
    ''' <summary>
    ''' Layouts are kept as raw bytes. The setters keep the caller's array reference, so later edits
    ''' to that array show up here.
    ''' </summary>
    Private FGridViewLayout As Byte()
    Private FCardViewLayout As Byte()
    Private FLayoutViewLayout As Byte()


    Public Property LayoutViewLayout() As Byte()
        Get
            Return FLayoutViewLayout
        End Get
        Set(ByVal value As Byte())
            FLayoutViewLayout = value
        End Set
    End Property

    Public Property CardViewLayout() As Byte()
        Get
            Return FCardViewLayout
        End Get
        Set(ByVal value As Byte())
            FCardViewLayout = value
        End Set
    End Property

    Public Property GridViewLayout() As Byte()
        Get
            Return FGridViewLayout
        End Get
        Set(ByVal value As Byte())
            FGridViewLayout = value
        End Set
    End Property
    Public Property FormWindowState() As Integer
        Get
            Return FFormWindowState
        End Get
        Set(ByVal value As Integer)
            FFormWindowState = value
        End Set
    End Property
    Public Property FormHeight() As Integer
        Get
            Return FFormHeight
        End Get
        Set(ByVal value As Integer)
            FFormHeight = value
        End Set
    End Property
    Public Property FormWidth() As Integer
        Get
            Return FFormWidth
        End Get
        Set(ByVal value As Integer)
            FFormWidth = value
        End Set
    End Property
    Public Property FormTop() As Integer
        Get
            Return FFormTop
        End Get
        Set(ByVal value As Integer)
            FFormTop = value
        End Set
    End Property
    Public Property FormLeft() As Integer
        Get
            Return FFormLeft
        End Get
        Set(ByVal value As Integer)
            FFormLeft = value
        End Set
    End Property
    Public Property FilterCriteria() As String
        Get
            Return FFilterCriteria
        End Get
        Set(ByVal value As String)
            FFilterCriteria = value
        End Set
    End Property
End Class
