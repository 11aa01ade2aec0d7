' Stand-in for the DevExpress WinForms library (not the vendor's code): appearance settings and the enums they use.
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum HKeyPrefix
        [Default]
        None
        Show
        Hide
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    ''' <summary>Which of an appearance's settings are in force.</summary>
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private _h As HorzAlignment, _v As VertAlignment, _wrap As WordWrap
        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property WordWrap As WordWrap
            Get
                Return _wrap
            End Get
            Set(value As WordWrap)
                _wrap = value : Owner?.OnChanged()
            End Set
        End Property
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As HKeyPrefix

        ''' <summary>The WinForms content alignment these options stand for.</summary>
        Public Function ToContentAlignment(defaultAlignment As ContentAlignment) As ContentAlignment
            Dim col As Integer = If(_h = HorzAlignment.Near, 0, If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, -1)))
            Dim row As Integer = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Center, 1, If(_v = VertAlignment.Bottom, 2, -1)))
            Dim d As Integer = CInt(Math.Log(CInt(defaultAlignment), 2))
            If col < 0 Then col = d Mod 4
            If row < 0 Then row = d \ 4
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function
    End Class

    ''' <summary>Colours, font and text layout of a control part; a change is handed to the control that owns it.</summary>
    Public Class AppearanceObject
        Private _back, _back2, _fore, _border As Color
        Private _font As Font
        Public Event Changed As EventHandler

        Public Sub New()
            TextOptions = New TextOptions With {.Owner = Me}
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions
        Public Property GradientMode As LinearGradientMode
        Public Property FontStyleDelta As FontStyle
        Public Property Image As Image

        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return _back2
            End Get
            Set(value As Color)
                _back2 = value : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return _border
            End Get
            Set(value As Color)
                _border = value : Options.UseBorderColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the colours and font that are set on a plain control.</summary>
        Public Sub ApplyTo(c As Control)
            ' Only the back colour, fore colour and font reach the control. BackColor2,
            ' GradientMode, FontStyleDelta, Image, BorderColor and TextOptions are kept but never
            ' drawn, unlike DevExpress, which paints with them.
            If c Is Nothing Then Return
            If Not _back.IsEmpty AndAlso _back <> Color.Transparent Then
                c.BackColor = _back
            ElseIf _back = Color.Transparent AndAlso Not TypeOf c Is TextBoxBase Then
                Try
                    c.BackColor = Color.Transparent
                Catch ex As ArgumentException
                End Try
            End If
            If Not _fore.IsEmpty Then c.ForeColor = _fore
            If _font IsNot Nothing Then c.Font = _font
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>How a value is shown: a .NET format string of the given kind.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""

        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(FormatString) AndAlso TypeOf value Is IFormattable Then
                Return If(FormatString.Contains("{"), String.Format(FormatString, value), DirectCast(value, IFormattable).ToString(FormatString, Nothing))
            End If
            Return value.ToString()
        End Function
    End Class

End Namespace
