' Drives the kiosk area of the customer display: a picture slideshow, a VLC video player, a second
' picture box that can take the video's place, and a scrolling text banner, along with grid layout
' storage and idle timers. Menu handlers write display choices into My.Settings (image size and
' scale, video size, scale and mode) and then call SetImage, SetVideo, ShowPicture2 or Show2In1,
' which read those settings back to set docking, visibility and playback. GetKioskPicture and
' GetKioskPicture2 fill picture lists from folders under sAppPath, and timerKiosk and
' TimerPicture2 cycle through them. In "2In1" mode control alternates: timerKiosk runs through the
' pictures once and then hands over to the video, and Show2In1 starts the picture pass again. Load
' runs the setup in a fixed order so the saved settings are applied before the form appears.
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmDisplay2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances the main slideshow by one picture on each timerKiosk tick and, in "2In1" mode,
    ''' hands over to the video after the last picture. With no pictures listed it does nothing. The
    ''' index wraps: with 3 pictures, index 2 goes back to 0, and a list reset to -1 by Show2In1
    ''' starts at 0.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerKiosk.Tick
        If lstAuto.Items.Count = 0 Then
            Exit Sub
        End If
        ' Stretch is expressed as an aspect ratio equal to the control's own size, so an 800x450
        ' control gives "800:450" and the frame fills the control. The ratio is taken again here
        ' because the size changes whenever docking or visibility does.
        If VlcControl1.Visible = True Then
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        End If
        ' In "2In1" each tick makes the picture fill the whole area and hides the video and the
        ' second picture box, with Timer1 held off while pictures run.
        If My.Settings.DisplayVideoMode = "2In1" Then
            PicAuto.Dock = DockStyle.Fill
            VlcControl1.Dock = DockStyle.Fill
            PicAuto.Visible = True
            VlcControl1.Visible = False
            PicAuto2.Visible = False
            Timer1.Enabled = False
        End If
        If lstAuto.SelectedIndex < lstAuto.Items.Count - 1 Then
            lstAuto.SelectedIndex += 1
        Else
            lstAuto.SelectedIndex = 0
        End If
        ' A bad picture path is caught: the error is reported and the box is cleared, and the
        ' timer keeps running.
        If lstAuto.SelectedItem.ToString <> "" Then
            Try
                PicAuto.ImageLocation = lstAuto.SelectedItem.ToString
            Catch ex As Exception
                CatchError(50032, "Error Showing Kiosk Picture", ex.Message)
                PicAuto.ImageLocation = vbNullString
            End Try
        End If
        ' Reaching the last index ends the picture pass. With 4 pictures, the tick that selects
        ' index 3 hides the pictures, stops timerKiosk and starts the video, so only Show2In1 or
        ' the menus restart the slideshow.
        If My.Settings.DisplayVideoMode = "2In1" Then
            If lstAuto.SelectedIndex = lstAuto.Items.Count - 1 Then
                timerKiosk.Enabled = False
                PicAuto.Visible = False
                VlcControl1.Visible = False
                VlcControl1.Dock = DockStyle.Fill
                VlcControl1.Visible = True
                If My.Settings.DisplayVideoScale = "Stretch" Then
                    VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                End If
                ' The movie selection is cleared before PlayMovie is called, and Timer1 is turned
                ' back on for the video phase.
                If lstMovie.Items.Count > 0 Then
                    lstMovie.SelectedIndex = -1
                End If
                Timer1.Enabled = True
                PlayMovie()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills lstAuto with the full paths of the pictures in the Kiosk folder under sAppPath, then
    ''' starts the slideshow timer. Matching is a case-insensitive search for the extension text
    ''' anywhere in the file name, so "A.JPG" is taken. The list is cleared only after GetFiles
    ''' succeeds, so a missing folder keeps the old list, reports error 50094 and leaves the timer
    ''' as it was.
    ''' </summary>
    Private Sub GetKioskPicture()
        Try
            Dim dirPath As String = sAppPath + "\Picture\Kiosk\"
            Dim dirInfo As New System.IO.DirectoryInfo(dirPath)
            Dim files() As System.IO.FileInfo = dirInfo.GetFiles()
            lstAuto.Items.Clear()
            For Each file As System.IO.FileInfo In files
                If InStr(1, file.ToString, ".jpg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".jpeg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".gif", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".bmp", CompareMethod.Text) > 0 Then
                    lstAuto.Items.Add(dirPath + file.ToString)
                End If
            Next
            timerKiosk.Enabled = True
        Catch ex As Exception
            CatchError(50094, "Error Getting Kiosk Picture", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same scan as GetKioskPicture, but over the Movie subfolder and into lstAuto2, which
    ''' TimerPicture2 cycles when pictures replace the video. It reports errors under the same code.
    ''' </summary>
    Private Sub GetKioskPicture2()
        Try
            Dim dirPath As String = sAppPath + "\Picture\Kiosk\Movie\"
            Dim dirInfo As New System.IO.DirectoryInfo(dirPath)
            Dim files() As System.IO.FileInfo = dirInfo.GetFiles()
            lstAuto2.Items.Clear()
            For Each file As System.IO.FileInfo In files
                If InStr(1, file.ToString, ".jpg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".jpeg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".gif", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".bmp", CompareMethod.Text) > 0 Then
                    lstAuto2.Items.Add(dirPath + file.ToString)
                End If
            Next
            TimerPicture2.Enabled = True
        Catch ex As Exception
            CatchError(50094, "Error Getting Kiosk Picture", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the video files of the Movie folder in lstMovie, then calls PlayMovie once the list is
    ''' complete. Pictures in that folder are skipped here and are picked up only by
    ''' GetKioskPicture2.
    ''' </summary>
    Private Sub GetKioskMovie()
        Try

            Dim dirPath As String = sAppPath + "\Picture\Kiosk\Movie\"
            Dim dirInfo As New System.IO.DirectoryInfo(dirPath)
            Dim files() As System.IO.FileInfo = dirInfo.GetFiles()
            lstMovie.Items.Clear()
            For Each file As System.IO.FileInfo In files
                If InStr(1, file.ToString, ".avi", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".mpg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".mp4", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".mpeg", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".wma", CompareMethod.Text) > 0 Or InStr(1, file.ToString, ".wmv", CompareMethod.Text) > 0 Then
                    lstMovie.Items.Add(dirPath + file.ToString)
                End If
            Next
            PlayMovie()

        Catch ex As Exception
            CatchError(50095, "Error Getting Kiosk movie", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves the banner 10 pixels left per tick while there is text. Once its right edge has passed
    ''' the left border (X below minus its width, e.g. X = -301 for a 300-pixel label), it restarts
    ''' at X = 1000. With no text the banner panel is hidden.
    ''' </summary>
    Private Sub Timerscroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerscroll.Tick
        If Not String.IsNullOrEmpty(ScrollText) Then
            plScrollText.Visible = True
            If lblscroll.Location.X < 0 - lblscroll.Size.Width Then
                lblscroll.Location = New Point(1000, lblscroll.Location.Y)
            Else
                lblscroll.Location = New Point(lblscroll.Location.X - 10, lblscroll.Location.Y)
            End If
        Else
            plScrollText.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Order matters here: first the colour and grid layout, then the picture and movie lists, then
    ''' one manual slideshow tick so a picture shows without waiting for the timer interval, then
    ''' the logo and banner text, and last the layout for the saved video mode.
    ''' </summary>
    Private Sub frmDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChangeBackColor()
        ' The grid layout is stored in AcFormSetting under the form name plus ".GridMainView", the
        ' same key that Save Layout and Restore Default Layout use. The adapter is disposed even
        ' if loading fails.
        Dim AcFormSettingTableAdapter As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            AcFormSettingTableAdapter.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
            LoadGridSetting(GridMainView, FNBDataSet.AcFormSetting)
        Finally
            AcFormSettingTableAdapter.Dispose()
        End Try

        If My.Settings.DisplayVideoMode = "2In1" Then
            Timer1.Enabled = False
        End If
        Dim dt As New DataTable
        GetKioskPicture()
        GetKioskMovie()
        Timer2_Tick(sender, e)

        Using dt
            ' Row 0 of the combined settings and company profile is read, so both tables need at
            ' least one row. A logo that cannot be loaded is ignored and the current background
            ' stays.
            dt = OpenSql("select s.displaylogo,s.Scrolltext, P.* from SysSetting s, SysCompanyProfile P")
            If Not String.IsNullOrEmpty(dt.Rows(0).Item("DisplayLogo").ToString) Then
                Try
                    picLogo.BackgroundImage = System.Drawing.Image.FromFile(dt.Rows(0).Item("DisplayLogo").ToString)
                Catch

                End Try
            End If
            FScrollText = dt.Rows(0).Item("ScrollText").ToString
            lblscroll.Text = FScrollText
        End Using
        Me.Opacity = 100
        ' SetVideo always hides the second picture box and stops its timer, so in "ConvertToImage"
        ' ShowPicture2 must run after it to bring them back. In "2In1" Show2In1 runs last to start
        ' the picture phase.
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
            SetVideo()
            If My.Settings.DisplayVideoMode = "ConvertToImage" Then
                ShowPicture2()
            End If
        Else
            SetVideo()
            Show2In1()
        End If
        ' The Scale menu is usable only when VideoMode is 1.
        If VideoMode = 1 Then 'Video
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
            ScaleToolStripMenuItem.Enabled = True
        Else
            ScaleToolStripMenuItem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Resets the total display once to "Total :" and 0.00 with its default font. The timer
    ''' disables itself, so it fires once each time it is enabled.
    ''' </summary>
    Sub TimerRefreshChange_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefreshChange.Tick
        lblTotal.Text = "Total :"
        lblAmount.Text = "0.00"
        lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 31)
        TimerRefreshChange.Enabled = False
    End Sub
#Region "DxGrid Event"

    ''' <summary>
    ''' Hides the grid lines by giving the view's horizontal and vertical line borders a transparent
    ''' colour. The setting belongs to the whole view, so it is applied again for every cell that is
    ''' styled.
    ''' </summary>
    Private Sub GridMainView_RowCellStyle(sender As Object, e As RowCellStyleEventArgs)
        Dim View As GridView = CType(sender, GridView)
        View.Appearance.HorzLine.BorderColor = Color.Transparent
        View.Appearance.VertLine.BorderColor = Color.Transparent
    End Sub
#End Region

    Private Sub SaveLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            SaveGridSetting(GridMainView, FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
        End If
    End Sub

    ''' <summary>
    ''' Deleting the stored row only affects the next load; the open grid keeps its current layout,
    ''' which is why the user is told to reopen the system.
    ''' </summary>
    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            ExecSQL("Delete From AcFormSetting Where AcObjectId = " & stQuotedStr(Me.Name & ".GridMainView"))
            ShowWaitDialog("Please Close and Open the System to Reflect the Default Grid Layout", True, "")
            GridMainView.RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Counts idle ticks, pausing without resetting while the payment form is open. Only the tick
    ''' that reaches exactly 30 brings back the item detail, subtotal and total panels in place of
    ''' the payment detail, then stops the timer. The counter is not reset here.
    ''' </summary>
    Private Sub timerSwitchView_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerSwitchView.Tick
        If frmPayment.IsFormOpened = True Then
            Exit Sub
        End If
        FScreenIdleSeconds += 1
        If FScreenIdleSeconds = 30 Then
            If dgDetail.Visible = False Then
                pnlPaymentDetail.Visible = False
                pnlSubTotal.Visible = True
                pnlTotal.Visible = True
                dgDetail.Visible = True
            End If
            timerSwitchView.Enabled = False
        End If
    End Sub

    Private Sub ChangeBackColourToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBackColourToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BackgroundImage = Nothing
            My.Settings.DisplayFormColour = ColorDialog1.Color
            ChangeBackColor()
        End If
    End Sub
    ''' <summary>
    ''' A colour equal to Nothing (Color.Empty) means no colour is saved, so the background image is
    ''' left alone; any error is ignored.
    ''' </summary>
    Private Sub ChangeBackColor()
        Try
            If My.Settings.DisplayFormColour <> Nothing Then
                Me.BackgroundImage = Nothing
                Me.BackColor = My.Settings.DisplayFormColour
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the saved colour makes ChangeBackColor skip the colour from now on, and the bitmap
    ''' background is put back. BackColor itself is not changed here.
    ''' </summary>
    Private Sub tsRestoreBackColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRestoreBackColour.Click
        My.Settings.DisplayFormColour = Nothing
        Me.BackgroundImage = My.Resources.Blue_Button
    End Sub
    ''' <summary>
    ''' A full-size picture and a full-size video exclude each other, so this sets the video size
    ''' back to Normal and leaves "2In1" for "Normal". Unlike the other size handlers, it does not
    ''' re-enable timerKiosk.
    ''' </summary>
    Private Sub imageSizeFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imageSizeFull.Click
        My.Settings.DisplayImageSize = "Full Size"
        My.Settings.DisplayVideoSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
        End If
        SetImage()
    End Sub
    Private Sub imageSizeNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imageSizeNormal.Click
        My.Settings.DisplayImageSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
            timerKiosk.Enabled = True
        End If
        If VideoMode = 1 Then 'Video
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        End If
        SetImage()
    End Sub


    ''' <summary>
    ''' In "2In1" the scale is only saved; it takes effect on the next SetImage.
    ''' </summary>
    Private Sub ImageScaleNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageScaleNormal.Click
        My.Settings.DisplayImageScale = "Normal"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub
    Private Sub ImageScaleScratch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageScaleScratch.Click
        My.Settings.DisplayImageScale = "Stretch"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub
    Private Sub ImageScaleZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageScaleZoom.Click
        My.Settings.DisplayImageScale = "Zoom"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub
    ''' <summary>
    ''' Makes the video full size, sets the picture size back to Normal, leaves "2In1" with the
    ''' slideshow timer running again, lays out both controls and restarts playback if nothing is
    ''' playing.
    ''' </summary>
    Private Sub VideoSizeFullSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoSizeFullSize.Click
        My.Settings.DisplayVideoSize = "Full Size"
        My.Settings.DisplayImageSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
            timerKiosk.Enabled = True
        End If
        SetImage()
        SetVideo()
        If VlcControl1.IsPlaying = False Then
            PlayMovie()
        End If

    End Sub
    Private Sub VideoSizeNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoSizeNormal.Click
        My.Settings.DisplayVideoSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
            timerKiosk.Enabled = True
        End If
        SetVideo()
        If VlcControl1.IsPlaying = False Then
            PlayMovie()
        End If
    End Sub

    ''' <summary>
    ''' Lays out the main picture box from the image size, video mode and image scale settings. Full
    ''' size stops and hides the video and the second picture box so the picture fills the area.
    ''' Otherwise the video plays alongside, unless "ConvertToImage" puts the second picture box in
    ''' its place, and the picture docks to the top unless the video is full size. Unknown scale
    ''' values fall back to Normal size mode.
    ''' </summary>
    Private Sub SetImage()
        PicAuto.Visible = True
        If My.Settings.DisplayImageSize = "Full Size" Then
            VlcControl1.Stop()
            VlcControl1.Visible = False
            PicAuto2.Visible = False
            TimerPicture2.Enabled = False
            PicAuto.Dock = DockStyle.Fill
            PicAuto.Visible = True
        Else
            If My.Settings.DisplayVideoMode <> "ConvertToImage" Then
                VlcControl1.Play()
                VlcControl1.Visible = True
                If My.Settings.DisplayVideoScale = "Stretch" Then
                    VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                End If
            Else
                VlcControl1.Stop()
                VlcControl1.Visible = False
                If My.Settings.DisplayVideoMode = "ConvertToImage" Then
                    ShowPicture2()
                End If
            End If
            If My.Settings.DisplayVideoSize <> "Full Size" Then
                PicAuto.Dock = DockStyle.Top
            End If
        End If
        If My.Settings.DisplayImageScale = "Stretch" Then
            PicAuto.SizeMode = PictureBoxSizeMode.StretchImage
        ElseIf My.Settings.DisplayImageScale = "Zoom" Then
            PicAuto.SizeMode = PictureBoxSizeMode.Zoom
        ElseIf My.Settings.DisplayImageScale = "Center" Then
            PicAuto.SizeMode = PictureBoxSizeMode.CenterImage
        Else
            PicAuto.SizeMode = PictureBoxSizeMode.Normal
        End If

    End Sub

    ''' <summary>
    ''' Lays out the video from the video size setting, first hiding the second picture box and
    ''' stopping TimerPicture2. Full size hides the picture. Otherwise the picture docks to the top
    ''' and the video shows, except when the picture is full size, which hides the video.
    ''' </summary>
    Private Sub SetVideo()
        PicAuto2.Visible = False
        TimerPicture2.Enabled = False
        If My.Settings.DisplayVideoSize = "Full Size" Then

            PicAuto.Visible = False
            VlcControl1.Dock = DockStyle.Fill
            VlcControl1.Visible = True
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        Else
            If My.Settings.DisplayImageSize <> "Full Size" Then
                PicAuto.Dock = DockStyle.Top
                PicAuto.Visible = True

                VlcControl1.Visible = True
                If My.Settings.DisplayVideoScale = "Stretch" Then
                    VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                End If
            Else
                VlcControl1.Visible = False
            End If
        End If
        ' In "Normal" mode the video fills the space left by the top-docked picture, so the
        ' stretch ratio is taken again after that docking change.
        If My.Settings.DisplayVideoMode = "Normal" And My.Settings.DisplayVideoSize <> "Full Size" Then
            VlcControl1.Dock = DockStyle.Fill
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        End If
    End Sub

    ''' <summary>
    ''' "2In1" needs both sizes at Normal, so any full-size setting is reset before SetVideo and
    ''' Show2In1 lay out the controls and start the alternation.
    ''' </summary>
    Private Sub VideoMode2in1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoMode2in1.Click
        My.Settings.DisplayVideoMode = "2In1"
        If My.Settings.DisplayImageSize = "Full Size" Then
            My.Settings.DisplayImageSize = "Normal"
        End If
        If My.Settings.DisplayVideoSize = "Full Size" Then
            My.Settings.DisplayVideoSize = "Normal"
        End If
        SetVideo()
        Show2In1()
    End Sub

    ''' <summary>
    ''' Cycles lstAuto2 one picture per tick, with the same wrap-around and error handling as the
    ''' main slideshow, but it never hands over to the video.
    ''' </summary>
    Private Sub TimerPicture2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPicture2.Tick
        If lstAuto2.Items.Count = 0 Then
            Exit Sub
        End If
        If lstAuto2.SelectedIndex < lstAuto2.Items.Count - 1 Then
            lstAuto2.SelectedIndex += 1
        Else
            lstAuto2.SelectedIndex = 0
        End If
        If lstAuto2.SelectedItem.ToString <> "" Then
            Try
                PicAuto2.ImageLocation = lstAuto2.SelectedItem.ToString
            Catch ex As Exception
                CatchError(50032, "Error Showing Kiosk Picture", ex.Message)
                PicAuto2.ImageLocation = vbNullString
            End Try

        End If
    End Sub

    Private Sub VideoModeConvertToImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoModeConvertToImage.Click
        My.Settings.DisplayVideoMode = "ConvertToImage"
        ShowPicture2()
    End Sub
    ''' <summary>
    ''' In "ConvertToImage" the video is stopped and hidden and PicAuto2 takes its place. When the
    ''' picture is not full size, PicAuto2 fills the area, its list is reloaded from the Movie
    ''' folder and one tick runs at once so a picture appears immediately. With a full-size picture
    ''' it stays docked at the top and no reload happens. In any other mode PicAuto2 is hidden and
    ''' undocked, and the video is shown and played again.
    ''' </summary>
    Private Sub ShowPicture2()
        If My.Settings.DisplayVideoMode = "ConvertToImage" Then
            VlcControl1.Visible = False
            VlcControl1.Stop()
            PicAuto2.Dock = DockStyle.Top
            PicAuto2.Visible = True
            If My.Settings.DisplayImageSize <> "Full Size" Then
                PicAuto2.Dock = DockStyle.Fill

                PicAuto2.Visible = True
                GetKioskPicture2()
                TimerPicture2.Enabled = True
                TimerPicture2_Tick(Nothing, Nothing)
            End If
        Else
            PicAuto2.Visible = False
            PicAuto2.Dock = DockStyle.None
            VlcControl1.Visible = True
            VlcControl1.Play()
            TimerPicture2.Enabled = False

        End If
    End Sub

    Private Sub ImageScaleCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageScaleCenter.Click
        My.Settings.DisplayImageScale = "Center"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub
    ''' <summary>
    ''' Switches back to "Normal": lays out the video, starts playback if it is idle, and re-enables
    ''' both Timer1 and the slideshow timer, which "2In1" may have stopped.
    ''' </summary>
    Private Sub VideoModeNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoModeNormal.Click
        My.Settings.DisplayVideoMode = "Normal"
        SetVideo()
        If VlcControl1.IsPlaying = False Then
            PlayMovie()
        End If

        Timer1.Enabled = True
        timerKiosk.Enabled = True
    End Sub
    ''' <summary>
    ''' Starts the picture phase of "2In1". It stops playback when VideoMode is 1 and resets the
    ''' picture index to -1, so the next Timer2_Tick selects index 0 and the pass begins with the
    ''' first picture.
    ''' </summary>
    Private Sub Show2In1()

        If VideoMode = 1 Then 'Video
            If VlcControl1.IsPlaying = True Then
                VlcControl1.Stop()
            End If

        End If
        If lstAuto.Items.Count > 0 Then
            lstAuto.SelectedIndex = -1
        End If
        Timer1.Enabled = False
        ' If the slideshow timer is stopped, it is restarted and one tick is run by hand to show a picture now.
        If timerKiosk.Enabled = False Then
            timerKiosk.Enabled = True
            Timer2_Tick(Nothing, Nothing)
        Else
            timerKiosk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Resets the idle counter in every case. The left and banner panels are hidden only when
    ''' activation is requested and BsAccsd has a Count of 0; otherwise both are shown again.
    ''' </summary>
    Private Sub ActivateScreenShow(ByVal isTrue As Boolean)
        iIdleTime = 0
        If isTrue And BsAccsd.Count = 0 Then
            plMainLeft.Visible = False
            plScrollText.Visible = False
        Else
            plMainLeft.Visible = True
            plScrollText.Visible = True
        End If
    End Sub

    Private Sub ActivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateToolStripMenuItem.Click
        My.Settings.UseScreenShow = True
    End Sub

    Private Sub DeactivateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeactivateToolStripMenuItem.Click
        My.Settings.UseScreenShow = False
    End Sub

    ''' <summary>
    ''' After 30 ticks without a reset, the screen show is activated if the setting is on.
    ''' ActivateScreenShow sets the counter back to 0, so this repeats every 30 ticks; with the
    ''' setting off the counter just keeps rising.
    ''' </summary>
    Private Sub TimerscreenShow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerscreenShow.Tick
        iIdleTime += 1
        If iIdleTime >= 30 Then
            If My.Settings.UseScreenShow Then
                ActivateScreenShow(True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The native VLC library must match the process bitness. A 4-byte IntPtr means a 32-bit
    ''' process and the win-x86 folder; any other size uses win-x64. Both folders sit under the
    ''' startup path.
    ''' </summary>
    Private Sub VlcControl1_VlcLibDirectoryNeeded(sender As Object, e As Vlc.DotNet.Forms.VlcLibDirectoryNeededEventArgs) Handles VlcControl1.VlcLibDirectoryNeeded
        If IntPtr.Size = 4 Then
            e.VlcLibDirectory = New System.IO.DirectoryInfo(Application.StartupPath + "\libvlc\win-x86\")
        Else
            e.VlcLibDirectory = New System.IO.DirectoryInfo(Application.StartupPath + "\libvlc\win-x64\")
        End If
    End Sub

    ''' <summary>
    ''' Stretch takes effect at once, using the control's current size for the ratio.
    ''' </summary>
    Private Sub StretchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StretchToolStripMenuItem1.Click
        My.Settings.DisplayVideoScale = "Stretch"
        VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
    End Sub

    ''' <summary>
    ''' An empty ratio clears the forced ratio, so the video keeps its own proportions.
    ''' </summary>
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        My.Settings.DisplayVideoScale = "Normal"
        VlcControl1.Video.AspectRatio = ""
    End Sub

    Private Sub VlcControl1_Invalidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.InvalidateEventArgs)

    End Sub

    Private Sub lblBalanceOrChangeValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBalanceOrChangeValue.TextChanged

    End Sub
End Class
