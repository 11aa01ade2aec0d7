''' <summary>
''' Holds an empty class and a DevExpress SimpleButton subclass that carries one discount's details
''' in five private fields, each read and written through a plain property with no side effects.
''' </summary>
Public Class FNBClass

End Class
''' <summary>
''' Button that carries one discount's type, value, code, image and text. The properties have no
''' checks, so an unset value stays Nothing or 0.
''' </summary>
Public Class DiscountTypeButton
    Inherits DevExpress.XtraEditors.SimpleButton

#Region " Models "


    Private FDiscountType As String
    Private FDiscountValue As Double
    Private FDiscountCode As String
    Private FDisplayImage As Byte()
    Private FDisplayText As String

    Public Property DiscountType() As String
        Get
            Return FDiscountType
        End Get
        Set
            FDiscountType = Value
        End Set
    End Property
    ''' <summary>
    ''' Kept as a Double, so a fractional value is stored as given with no rounding.
    ''' </summary>
    Public Property DiscountValue() As Double
        Get
            Return FDiscountValue
        End Get
        Set
            FDiscountValue = Value
        End Set
    End Property
    Public Property DiscountCode() As String
        Get
            Return FDiscountCode
        End Get
        Set
            FDiscountCode = Value
        End Set
    End Property
    Public Property DisplayImage() As Byte()
        Get
            Return FDisplayImage
        End Get
        Set
            ' The array is stored by reference, so later changes by the caller show here.
            FDisplayImage = Value
        End Set
    End Property
    ''' <summary>
    ''' Setting this only stores the string; nothing here copies it into the button's inherited
    ''' Text.
    ''' </summary>
    Public Property DisplayText() As String
        Get
            Return FDisplayText
        End Get
        Set
            FDisplayText = Value
        End Set
    End Property

#End Region


    Sub New()
        ' Only the base constructor runs, so each discount field starts at its default.
        MyBase.New()
    End Sub

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'DiscountTypeButton
        '
        Me.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.Appearance.TextOptions.HotkeyPrefix = DevExpress.Utils.HKeyPrefix.Default
        Me.Appearance.TextOptions.Trimming = DevExpress.Utils.Trimming.Default
        Me.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Default
        Me.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Default
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.ResumeLayout(False)

    End Sub

End Class
