' Stand-in for the Vlc.DotNet media player control (VlcControl). A media renderer is not rebuilt here: the control
' takes the media it is given, reports whether it is playing, and shows the media's name on its face.
' It holds only what TouchFNB uses; it is not the vendor's library.
Namespace Vlc.DotNet.Forms

    Public Class VlcLibDirectoryNeededEventArgs
        Inherits EventArgs
        Public Property VlcLibDirectory As IO.DirectoryInfo
    End Class

    Public Class VideoManagement
        Public Property AspectRatio As String = ""
    End Class

    Public Class VlcControl
        Inherits Control
        Implements ISupportInitialize

        Private mMedia As IO.FileInfo
        Private mPlaying As Boolean

        Public Event VlcLibDirectoryNeeded As EventHandler(Of VlcLibDirectoryNeededEventArgs)

        Public Property Spu As Integer = -1
        Public Property VlcLibDirectory As IO.DirectoryInfo
        Public Property VlcMediaplayerOptions As String()
        Public ReadOnly Property Video As New VideoManagement

        Public ReadOnly Property IsPlaying As Boolean
            Get
                Return mPlaying
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>Asks the form for the player library's folder when none is set.</summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If VlcLibDirectory Is Nothing Then
                Dim e As New VlcLibDirectoryNeededEventArgs
                RaiseEvent VlcLibDirectoryNeeded(Me, e)
                VlcLibDirectory = e.VlcLibDirectory
            End If
        End Sub

        Public Sub SetMedia(media As IO.FileInfo, ParamArray options As String())
            mMedia = media
            mPlaying = False
            Invalidate()
        End Sub

        ''' <summary>Plays the media set last; there is nothing to play when none is set or its file is gone.</summary>
        Public Sub Play()
            mPlaying = mMedia IsNot Nothing AndAlso mMedia.Exists
            Invalidate()
        End Sub

        Public Sub [Stop]()
            mPlaying = False
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If mMedia Is Nothing Then Return
            TextRenderer.DrawText(e.Graphics, If(mPlaying, "▶ ", "■ ") & mMedia.Name, Font, ClientRectangle, Color.White,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
        End Sub
    End Class

End Namespace
