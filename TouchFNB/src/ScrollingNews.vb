' Shows a horizontally scrolling news ticker on a panel, driven by two WinForms timers that share
' state. RefreshRate reads display settings and current news rows through FuncLib.OpenSql, builds
' the marquee text and starts mTimer. mTimer moves the text left and requests a repaint. OnPaint
' wraps the text back to the right edge once it has fully left the panel and sets CheckEnd. Only
' then does the next RefreshRate tick reload the news, so the text never changes mid-pass. Any
' failure while loading hides the panel.
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports System.Text

Public Class ScrollingNews
Inherits Panel
''' <summary>
''' The scroll timer is created stopped and is only started by RefreshRate_Tick once news is enabled
''' and loaded.
''' </summary>
Private WithEvents mTimer As New Timer
''' <summary>
''' True when a full pass has finished, which lets the next RefreshRate tick reload. It starts true
''' so that the first tick loads.
''' </summary>
Private CheckEnd As Boolean = True
''' <summary>
''' Starts at 100 ms so settings load almost immediately. Each tick then replaces the interval with
''' the configured refresh period.
''' </summary>
Private WithEvents RefreshRate As New Timer()
''' <summary>
''' X offset in pixels of the text's left edge. It goes negative as the text scrolls off to the
''' left.
''' </summary>
Private FMarqueeTextPosition As Integer = 0
Private FMarqueeText As String = String.Empty

''' <summary>
''' Left empty so the base class paints no background. OnPaint fills the background itself inside
''' its off-screen bitmap.
''' </summary>
Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
End Sub

Protected Overrides Sub OnPaint(e As PaintEventArgs)
    ' A zero-width clip would make the Bitmap constructor throw, so such paints are skipped.
    If e.ClipRectangle.Width = 0 Then
        Exit Sub
    End If
    MyBase.OnPaint(e)
    ' For example, with text 400 px wide, once the offset passes -400 the text is fully off the
    ' left edge. It then restarts at the panel's right edge, and the pass is marked finished.
    If FMarqueeTextPosition < -e.Graphics.MeasureString(FMarqueeText, Me.Font).Width Then
        FMarqueeTextPosition = Me.Width
        CheckEnd = True
    End If
    ' The frame is composed in a bitmap, then copied to the screen in one draw. The bitmap and its
    ' Graphics are disposed after the copy.
    Dim Bmp As New Bitmap(e.ClipRectangle.Width, e.ClipRectangle.Height)
    Dim G As Graphics = Graphics.FromImage(Bmp)
    Using BackBrush As New SolidBrush(Me.BackColor), ForeBrush As New SolidBrush(Me.ForeColor)
        G.FillRectangle(BackBrush, e.ClipRectangle)
        G.DrawString(FMarqueeText, Me.Font, ForeBrush, CSng(FMarqueeTextPosition), 0.0F)
    End Using
    e.Graphics.DrawImageUnscaled(Bmp, 0, 0)
    G.Dispose()
    Bmp.Dispose()
End Sub

Public Sub New()
    MyBase.New()
    DoubleBuffered = True

    mTimer.Interval = 210
    RefreshRate.Interval = 100
    RefreshRate.Start()
    ' Stays hidden until RefreshRate_Tick finds news enabled.
    Me.Visible = False

    ' Default text location
    FMarqueeTextPosition = Width
    FMarqueeText = String.Empty
End Sub

''' <summary>
''' Maps a speed setting to the scroll interval, where higher settings scroll faster. At 10 px per
''' tick, setting 1 gives 210 ms, about 48 px a second, and setting 5 gives 90 ms, about 111 px a
''' second. Any other value falls back to 150 ms.
''' </summary>
Private Function GetScrollSpeed(ByVal DBvalue As Integer) As Integer
    Dim ret As Integer
    Select Case DBvalue
        Case 1
            ret = 210
        Case 2
            ret = 180
        Case 3
            ret = 150
        Case 4
            ret = 120
        Case 5
            ret = 90
        Case Else
            ret = 150
    End Select
    Return ret
End Function

''' <summary>
''' Maps settings 1 to 9 to that many ten-minute periods in milliseconds, so 3 gives 1,800,000 ms,
''' or 30 minutes. Anything else gives ten minutes.
''' </summary>
Private Function GetRefreshRate(ByVal DBvalue As Integer) As Integer
    Dim ret As Integer
    Select Case DBvalue
        Case 1
            ret = 600000
        Case 2
            ret = 1200000
        Case 3
            ret = 1800000
        Case 4
            ret = 2400000
        Case 5
            ret = 3000000
        Case 6
            ret = 3600000
        Case 7
            ret = 4200000
        Case 8
            ret = 4800000
        Case 9
            ret = 5400000
        Case Else
            ret = 600000
    End Select
    Return ret
End Function

Private Sub MouseInPanel()
    mTimer.Stop()
End Sub

Private Sub MouseOutPanel()
    mTimer.Start()
End Sub

Private Sub MouseInText()
    mTimer.Stop()
End Sub

Private Sub MouseOutText()
    mTimer.Start()
End Sub

''' <summary>
''' Each tick moves the text 10 px left and asks for a repaint. The wrap-around happens in OnPaint.
''' </summary>
Private Sub mTimer_Tick(sender As Object, e As EventArgs) Handles mTimer.Tick
    Me.FMarqueeTextPosition -= 10
    Invalidate()
End Sub

Private Sub RefreshRate_Tick(sender As Object, e As EventArgs) Handles RefreshRate.Tick
    Try
        ' Skips reloading while a pass is still on screen.
        If CheckEnd Then
            Dim strNews As String = "Select * From AcCompanySystemSetting "
            Dim dtCom As DataTable = FuncLib.OpenSql(strNews)
            Dim TalentNewsSeparator As String = ""

            ' With no settings row, the ticker is hidden and retries in ten minutes. CheckEnd
            ' stays true, so that retry reloads.
            If dtCom.Rows.Count < 1 Then
                RefreshRate.Interval = 600000
                mTimer.Stop()
                Me.Visible = False
                Exit Sub
            End If

            ' Each row overwrites the intervals, visibility and separator, so with several rows
            ' the last one decides. That last row is also the one checked below.
            For Each row As DataRow In dtCom.Rows
                If row("EnableNews") = "Y" Then
                    Me.Visible = True
                    mTimer.Interval = GetScrollSpeed(row("NewsScrollSpeed"))
                    RefreshRate.Interval = GetRefreshRate(row("NewsRefreshRate"))
                    TalentNewsSeparator = row("NewsSeparator")
                Else
                    RefreshRate.Interval = GetRefreshRate(row("NewsRefreshRate"))
                    Me.Visible = False
                End If
            Next

            ' When news is disabled, scrolling stops but CheckEnd stays true, so a later tick can
            ' turn the ticker back on.
            If dtCom.Rows(dtCom.Rows.Count - 1)("EnableNews") <> "Y" Then
                mTimer.Stop()
                Exit Sub
            End If

            ' Selects items whose start date is on or before today's midnight and whose expiry is
            ' after it, oldest first. The DATEADD/DATEDIFF pair truncates GETDATE to midnight.
            Dim streditnews As String = "Select * From AcTNPNews Where  AcTNPNewsDate <= DATEADD(DAY,0,DATEDIFF(DAY,0,GETDATE()))  and AcTNPNewsExpiryDate > DATEADD(DAY,0,DATEDIFF(DAY,0,GETDATE())) order by AcTNPNewsDate"
            Dim dtnews As DataTable = FuncLib.OpenSql(streditnews)
            ' An empty separator becomes ten spaces so that items do not run together.
            If TalentNewsSeparator = "" Then
                TalentNewsSeparator = "          "
            End If

            Dim Str As New StringBuilder
            For Each row As DataRow In dtnews.Rows
                ' Each item is prefixed by the separator, so the text also opens with a gap before
                ' the first item.
                Str.Append(String.Format("{0}{1}", TalentNewsSeparator, row("AcTNPNewsText").ToString))
            Next

            ' A fixed version label follows the last item. Setting CheckEnd to false holds this
            ' text until OnPaint finishes a full pass.
            FMarqueeText = Str.ToString + " CPOS Version : 2023.2 Build 0009"
            CheckEnd = False
            mTimer.Start()
        End If
    Catch
        RefreshRate.Interval = 600000
        mTimer.Stop()
        Me.Visible = False
    End Try
End Sub
End Class
