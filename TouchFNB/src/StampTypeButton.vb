''' <summary>
''' Extends the DevExpress SimpleButton with six stamp values held in private fields behind plain
''' get/set properties, so each button instance carries the data of one stamp alongside its own
''' caption. Nothing is validated or derived, and fields keep their defaults (Nothing for strings, 0
''' for numbers) until set.
''' </summary>
Public Class StampTypeButton : Inherits DevExpress.XtraEditors.SimpleButton
    Private FStampType As String
    Private FStampRedeemValue As Double
    Private FStampBarCode As String
    Private FStampStockDescription As String
    Private FStampStampDescription As String
    Private FStampID As Integer

    ''' <summary>
    ''' The base SimpleButton constructor still runs implicitly, and the stamp fields start at their
    ''' defaults.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property StampType As String
        Get
            Return FStampType
        End Get
        Set(value As String)
            FStampType = value
        End Set
    End Property

    Public Property StampID As Integer
        Get
            Return FStampID
        End Get
        Set(value As Integer)
            FStampID = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as a Double, so fractional redeem values are kept as given.
    ''' </summary>
    Public Property StampRedeemValue As Double
        Get
            Return FStampRedeemValue
        End Get
        Set(value As Double)
            FStampRedeemValue = value
        End Set
    End Property

    Public Property StampBarCode As String
        Get
            Return FStampBarCode
        End Get
        Set(value As String)
            FStampBarCode = value
        End Set
    End Property

    Public Property StampStockDescription As String
        Get
            Return FStampStockDescription
        End Get
        Set(value As String)
            FStampStockDescription = value
        End Set
    End Property

    Public Property StampStampDescription As String
        Get
            Return FStampStampDescription
        End Get
        Set(value As String)
            FStampStampDescription = value
        End Set
    End Property
End Class
