' Runs the customer-facing display: it mirrors the current sale's totals and detail lines from
' frmMain, scrolls a banner text, shows the company logo and details, and runs a kiosk area that
' rotates pictures and plays movies through the VLC control. Saved settings decide the layout:
' DisplayVideoMode ("Normal", "2In1", "ConvertToImage"), the image and video sizes, and the scale
' modes. Menu handlers write these settings and then rerun SetImage, SetVideo, ShowPicture2 or
' Show2In1 to rebuild the layout. In "2In1" mode two timers take turns: timerKiosk steps through
' the pictures up to the last one and then starts Timer1 for the movies, and Timer1 and Timer2
' hand back to the pictures once the last movie ends. Load must fill the picture and movie lists
' before the layout methods and timers read them.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid


Public Class frmDisplay
    Dim files() As String
    ''' <summary>
    ''' Holds the banner text loaded from the ScrollText column on Load; Timerscroll only moves the
    ''' banner while this is non-empty.
    ''' </summary>
    Dim FScrollText As String = String.Empty
    ''' <summary>
    ''' Counts timerSwitchView ticks while the sale has no detail lines. RefreshScreen resets it to
    ''' 0 when lines exist, and reaching exactly 30 switches the view back to the detail grid.
    ''' </summary>
    Dim FScreenIdleSeconds As Integer
    ''' <summary>
    ''' When this is 1, Load enables the scale menu and applies the stretch ratio, and Show2In1
    ''' stops a playing movie. Nothing in this form changes it from 1.
    ''' </summary>
    Public VideoMode As Integer = 1

    ''' <summary>
    ''' The getter also copies the text into lblscroll on every read, so each Timerscroll tick
    ''' re-syncs the label with the stored text.
    ''' </summary>
    Public ReadOnly Property ScrollText() As String
        Get
            lblscroll.Text = FScrollText
            Return FScrollText
        End Get
    End Property


    ''' <summary>
    ''' Updates the clock and, whenever VLC is idle, moves on to the next movie. In "2In1" mode it
    ''' then checks whether the movie just selected is the last one. With one movie it stops at once
    ''' and returns to the pictures. With more, e.g. 3 movies where PlayMovie has selected index 2,
    ''' it turns itself off and lets Timer2 wait for that last movie to end. While Timer1 is off,
    ''' the clock label stops updating.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblDateTime.Text = Now.ToLongDateString & " " & Now.ToLongTimeString
        If Not VlcControl1.IsPlaying = True Then
            PlayMovie()

            If My.Settings.DisplayVideoMode = "2In1" Then
                If lstMovie.SelectedIndex = lstMovie.Items.Count - 1 Then
                    If lstMovie.Items.Count = 1 Then
                        Timer1.Enabled = False
                        VlcControl1.Stop()
                        VlcControl1.Visible = False
                        lstAuto.SelectedIndex = -1
                        timerKiosk.Enabled = True
                        PicAuto.Visible = True
                    Else
                        Timer1.Enabled = False
                        Timer2.Enabled = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles Timer2 and polls until the last movie has finished. It then hides the video and
    ''' restarts the picture rotation. Index -1 makes the next timerKiosk step show the first
    ''' picture.
    ''' </summary>
    Private Sub Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If Not VlcControl1.IsPlaying = True Then
            Timer2.Enabled = False
            VlcControl1.Stop()
            VlcControl1.Visible = False
            lstAuto.SelectedIndex = -1
            timerKiosk.Enabled = True
            PicAuto.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Pulls the sale figures from frmMain's binding sources and does nothing when frmMain has no
    ''' master rows. TimerRefreshChange is turned off first so that its reset to "0.00" cannot
    ''' overwrite the figures written here.
    ''' </summary>
    Public Sub RefreshScreen()
        If frmMain.BSAccsm.Count = 0 Then Exit Sub
        TimerRefreshChange.Enabled = False

        Dim cr As DataRow
        ' The current master item must be a DataRowView, so BSAccsm has to be bound to a DataTable
        ' or DataView; its NetAmount and centbalance columns feed the total below.
        cr = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row

        lblwelcome1.Text = "Welcome,"
        lblWelcome2.Text = "I'm " & frmLogin.sCashierName
        lblDisplay1.Text = DefaultSetting.sDisplay1
        lblDisplay2.Text = DefaultSetting.sDisplay2

        lblAmount.Visible = True
        lblTotal.Visible = True
        
        ' This is a first copy only; both branches below overwrite lblAmount again.
        lblAmount.Text = frmMain.lblAmount.Text

        'Fix Minus Forever
        BsAccsd.DataSource = frmMain.BSAccsD
        'End Fix
        If BsAccsd.Count > 0 Then
            ' With detail lines, the total is NetAmount plus centbalance, formatted by
            ' FormatNumber. For example, 12.35 and -0.05 give 12.30.
            lblTotal.Text = "Total:"
            lblAmount.Text = FormatNumber(CDbl(cr("NetAmount")) + CDbl(cr("centbalance")))

            ' The view goes back to the detail grid only while the payment form is closed, so the
            ' payment panel stays up during payment.
            If frmPayment.IsFormOpened = False Then
                If dgDetail.Visible = False Then
                    pnlPaymentDetail.Visible = False

                    pnlSubTotal.Visible = True
                    pnlTotal.Visible = True
                    dgDetail.Visible = True
                End If
            End If
            ' Any activity with lines restarts the 30-tick idle count used by timerSwitchView.
            FScreenIdleSeconds = 0

        Else
            ' With no detail lines, the labels copy frmMain's own text. The switch timer then
            ' starts counting toward the 30 ticks that bring back the grid, unless payment is
            ' open.
            lblTotal.Text = frmMain.lblTotal.Text
            lblAmount.Text = frmMain.lblAmount.Text
            If frmPayment.IsFormOpened = False Then
                timerSwitchView.Enabled = True
            End If
        End If

        ' Only frmMain's label text can contain "Change" here, because the other branch sets
        ' "Total:". In that case the amount is also shown as the change value.
        If lblTotal.Text.Contains("Change") Then
            lblBalanceOrChangeValue.Text = lblAmount.Text
        End If

        ' Moves to the newest detail line so the grid shows the item just added.
        BsAccsd.MoveLast()

        BsAccsm.DataSource = frmMain.BSAccsm
    End Sub

    ''' <summary>
    ''' Hides both total labels and replaces the welcome lines with the closing messages. Timers and
    ''' the kiosk area are left running.
    ''' </summary>
    Public Sub CloseCounter()
        lblAmount.Visible = False
        lblTotal.Visible = False

        lblwelcome1.Text = DefaultSetting.sDisplayClose1
        lblWelcome2.Text = DefaultSetting.sDisplayClose2
    End Sub

    ''' <summary>
    ''' Steps lstMovie forward cyclically and loads the selected file into VLC. An empty list hides
    ''' the video. A movie already playing is left alone, so repeated calls from timers and menus
    ''' don't restart it.
    ''' </summary>
    Private Sub PlayMovie()

        If lstMovie.Items.Count = 0 Then
            VlcControl1.Visible = False
            Exit Sub
        End If

        If VlcControl1.IsPlaying Then Exit Sub

        ' The index wraps: from -1 it goes to 0, and with 3 movies at index 2 it also goes back to
        ' 0.
        If lstMovie.SelectedIndex < (lstMovie.Items.Count - 1) Then
            lstMovie.SelectedIndex = lstMovie.SelectedIndex + 1
        Else
            lstMovie.SelectedIndex = 0
        End If

        Dim selectedMedia As FileInfo = New FileInfo(lstMovie.SelectedItem.ToString())
        VlcControl1.SetMedia(selectedMedia)
        ' Stretch forces the aspect ratio to the control's current size, e.g. a 800x450 control
        ' gives "800:450".
        If My.Settings.DisplayVideoScale = "Stretch" Then
            VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
        End If
        ' The media is loaded in every case, but it only plays when the mode is not
        ' "ConvertToImage" and pictures are not set to full size. Otherwise VLC is stopped.
        If (My.Settings.DisplayVideoMode <> "ConvertToImage") And (My.Settings.DisplayImageSize <> "Full Size") Then
            VlcControl1.Play()
        Else
            VlcControl1.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles timerKiosk, and Load and Show2In1 also call it directly for
    ''' an immediate step. Each call shows the next picture from lstAuto, wrapping to 0 after the
    ''' last one, and does nothing when the list is empty.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerKiosk.Tick
        If lstAuto.Items.Count = 0 Then Exit Sub

        If VlcControl1.Visible Then
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        End If

        ' In "2In1" mode each picture step gives the pictures the full area, hides the video and
        ' turns off Timer1, so movies and pictures never run at the same time.
        If My.Settings.DisplayVideoMode = "2In1" Then
            PicAuto.Dock = DockStyle.Fill
            VlcControl1.Dock = DockStyle.Fill
            PicAuto.Visible = True
            VlcControl1.Visible = False
            PicAuto2.Visible = False

            Timer1.Enabled = False
        End If

        If (lstAuto.SelectedIndex < (lstAuto.Items.Count - 1)) Then
            lstAuto.SelectedIndex = lstAuto.SelectedIndex + 1
        Else
            lstAuto.SelectedIndex = 0
        End If
        ' Setting ImageLocation makes the PictureBox load the file at that path. A failure is
        ' logged under code 50032 and the picture is cleared.
        If lstAuto.SelectedItem.ToString <> "" Then
            Try
                PicAuto.ImageLocation = lstAuto.SelectedItem.ToString()
            Catch ex As Exception
                FuncLib.CatchError(50032, "Error Showing Kiosk Picture", ex.Message)
                PicAuto.ImageLocation = Nothing
            End Try
        End If

        ' After the last picture is shown in "2In1" mode, the picture timer stops and control
        ' passes to the movies. lstMovie goes back to -1 so PlayMovie starts at the first movie,
        ' and Timer1 is re-enabled to run the movie cycle.
        If My.Settings.DisplayVideoMode = "2In1" Then
            If (lstAuto.SelectedIndex = lstAuto.Items.Count - 1) Then
                timerKiosk.Enabled = False

                PicAuto.Visible = False
                VlcControl1.Visible = False

                VlcControl1.Dock = DockStyle.Fill
                VlcControl1.Visible = True
                If My.Settings.DisplayVideoScale = "Stretch" Then
                    VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                End If

                If lstMovie.Items.Count > 0 Then
                    lstMovie.SelectedIndex = -1
                End If
                Timer1.Enabled = True
                PlayMovie()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Lists the picture files in the Picture\Kiosk folder under the app path into lstAuto and
    ''' starts the picture timer. The match is a case-insensitive InStr test, so any file whose text
    ''' contains one of these extensions anywhere is taken. If the folder cannot be read, the error
    ''' is logged under 50094 and timerKiosk is not enabled here.
    ''' </summary>
    Private Sub GetKioskPicture()
        Dim DirPath As String
        Try
            DirPath = DefaultSetting.sAppPath & "\Picture\Kiosk\"
            Dim oDir As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(DirPath)
            Dim oFiles() As System.IO.FileInfo = oDir.GetFiles()
            Dim oFile As System.IO.FileInfo
            lstAuto.Items.Clear()
            For Each oFile In oFiles
                If InStr(1, oFile.ToString, ".jpg", CompareMethod.Text) > 0 Or _
                    InStr(1, oFile.ToString, ".jpeg", CompareMethod.Text) > 0 Or _
                        InStr(1, oFile.ToString, ".gif", CompareMethod.Text) > 0 Or _
                            InStr(1, oFile.ToString, ".bmp", CompareMethod.Text) > 0 Then
                    lstAuto.Items.Add(DirPath & oFile.ToString)
                End If
            Next
            timerKiosk.Enabled = True

        Catch ex As Exception
            FuncLib.CatchError(50094, "Error Getting Kiosk Picture", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Does the same scan as GetKioskPicture, but on the Movie subfolder, and fills lstAuto2 for
    ''' the "ConvertToImage" view. Clearing the list drops its selection, so the next TimerPicture2
    ''' step starts at the first entry.
    ''' </summary>
    Private Sub GetKioskPicture2()
        Dim DirPath As String
        Try
            DirPath = DefaultSetting.sAppPath & "\Picture\Kiosk\Movie\"
            Dim oDir As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(DirPath)
            Dim oFiles() As System.IO.FileInfo = oDir.GetFiles()
            Dim oFile As System.IO.FileInfo
            lstAuto2.Items.Clear()
            For Each oFile In oFiles
                If InStr(1, oFile.ToString, ".jpg", CompareMethod.Text) > 0 Or _
                    InStr(1, oFile.ToString, ".jpeg", CompareMethod.Text) > 0 Or _
                        InStr(1, oFile.ToString, ".gif", CompareMethod.Text) > 0 Or _
                            InStr(1, oFile.ToString, ".bmp", CompareMethod.Text) > 0 Then
                    lstAuto2.Items.Add(DirPath & oFile.ToString)
                End If
            Next
            TimerPicture2.Enabled = True

        Catch ex As Exception
            FuncLib.CatchError(50094, "Error Getting Kiosk Picture", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the video files in the Movie folder into lstMovie with the same substring test, then
    ''' starts the first one. Errors are logged under code 50095, and lstMovie is left cleared if
    ''' the scan fails after the list was emptied.
    ''' </summary>
    Private Sub GetKioskMovie()
        Dim DirPath As String
        Try
            DirPath = DefaultSetting.sAppPath & "\Picture\Kiosk\Movie\"
            Dim oDir As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(DirPath)
            Dim oFiles() As System.IO.FileInfo = oDir.GetFiles()
            Dim oFile As System.IO.FileInfo
            lstMovie.Items.Clear()
            For Each oFile In oFiles
                If InStr(1, oFile.ToString, ".avi", CompareMethod.Text) > 0 Or _
                    InStr(1, oFile.ToString, ".mpg", CompareMethod.Text) > 0 Or _
                    InStr(1, oFile.ToString, ".mp4", CompareMethod.Text) > 0 Or _
                        InStr(1, oFile.ToString, ".mpeg", CompareMethod.Text) > 0 Or _
                            InStr(1, oFile.ToString, ".wma", CompareMethod.Text) > 0 Or _
                            InStr(1, oFile.ToString, ".wmv", CompareMethod.Text) > 0 Then
                    lstMovie.Items.Add(DirPath & oFile.ToString)
                End If
            Next
            PlayMovie()
        Catch ex As Exception
            FuncLib.CatchError(50095, "Error Getting Kiosk movie", ex.Message)
        End Try
    End Sub
    
    ''' <summary>
    ''' Moves the banner 10 pixels left per tick. Once it is fully past the left edge, i.e. X is
    ''' below minus its width (-401 for a 400-pixel label), it jumps back to X = 1000.
    ''' </summary>
    Private Sub Timerscroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerscroll.Tick
        If Not String.IsNullOrEmpty(ScrollText) Then

            If lblscroll.Location.X < (0 - lblscroll.Size.Width) Then
                lblscroll.Location = New Point(1000, lblscroll.Location.Y)
            Else

                lblscroll.Location = New Point((lblscroll.Location.X - 10), lblscroll.Location.Y)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Load order matters: back colour and grid layout come first, then the picture and movie lists
    ''' are filled, one picture step runs, the company data is read, and the layout for the saved
    ''' mode is applied last, once the lists exist.
    ''' </summary>
    Private Sub frmDisplay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ChangeBackColor()

        Dim taFS As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
        Try
            ' The saved grid layout is keyed by "<form name>.GridMainView", the same key that the
            ' save and restore menu items use. The adapter is disposed even if loading fails.
            taFS.FillByObjectId(FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
            FuncLib.LoadGridSetting(GridMainView, FNBDataSet.AcFormSetting)
        Finally
            taFS.Dispose()
        End Try


        ' "2In1" mode starts with pictures, so the movie timer stays off until the last picture
        ' has been shown.
        If My.Settings.DisplayVideoMode = "2In1" Then
            Timer1.Enabled = False
        End If

        Dim dt As New DataTable
        GetKioskPicture()
        GetKioskMovie()
        ' Runs one picture step right away so a picture appears without waiting a full timer
        ' interval.
        Timer2_Tick(sender, e)

        Using dt
            ' Only the first row of the SysSetting and SysCompanyProfile cross join is read, so
            ' the query must return at least one row or Rows(0) throws.
            dt = FuncLib.OpenSql("select s.displaylogo,s.Scrolltext, P.* from SysSetting s, SysCompanyProfile P")
            If Not String.IsNullOrEmpty(dt.Rows(0)("DisplayLogo").ToString) Then
                Try
                    ' A logo file that fails to load is ignored and the logo box keeps its current
                    ' image.
                    picLogo.BackgroundImage = System.Drawing.Image.FromFile(dt.Rows(0)("DisplayLogo").ToString)

                Catch
                End Try
            End If
            Label3.Text = dt.Rows(0)("CompanyName").ToString
            Label1.Text = dt.Rows(0)("EmailAddress").ToString
            FScrollText = dt.Rows(0)("ScrollText").ToString
            lblscroll.Text = FScrollText
        End Using

        Opacity = 100

        ' Outside "2In1" mode the picture and video layouts are applied separately, and
        ' "ConvertToImage" also shows the movie-folder pictures. "2In1" mode only sets up the
        ' video area and then starts the alternating cycle.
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

        ' The scale menu is usable only in VideoMode 1. The stretch ratio is applied here once the
        ' layout is final, so it uses the control's settled size.
        If VideoMode = 1 Then
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
            ScaleToolStripMenuItem.Enabled = True
        Else
            ScaleToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Resets the total to "Total :" and "0.00" once and then turns itself off. RefreshScreen also
    ''' turns it off, so a newer sale cancels a pending reset.
    ''' </summary>
    Public Sub TimerRefreshChange_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefreshChange.Tick
        lblTotal.Text = "Total :"
        lblAmount.Text = "0.00"
        TimerRefreshChange.Enabled = False
    End Sub

    ''' <summary>
    ''' Hides the horizontal and vertical grid lines of the view that raised the event by making
    ''' their borders transparent. The method has no Handles clause.
    ''' </summary>
    Private Sub GridMainView_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs)
        Dim View As GridView = CType(sender, GridView)
        View.Appearance.HorzLine.BorderColor = Color.Transparent
        View.Appearance.VertLine.BorderColor = Color.Transparent
    End Sub


    Private Sub SaveLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveLayoutToolStripMenuItem.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Save Current Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            'save user layout
            FuncLib.SaveGridSetting(GridMainView, FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the stored layout row for this grid's key. The grid on screen keeps its current
    ''' layout until the form is loaded again, which is why the message asks for a restart.
    ''' </summary>
    Private Sub RestoreDefaultLayoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreDefaultLayoutToolStripMenuItem.Click
        If FuncLib.ShowConfirmDialog("Are You Sure to Restore Default Grid Layout?") = Windows.Forms.DialogResult.Yes Then
            'delete existing user layout
            FuncLib.ExecSQL("Delete From AcFormSetting Where AcObjectId = " & FuncLib.stQuotedStr(Me.Name & ".GridMainView"))
            FuncLib.ShowWaitDialog("Please Close and Open the System to Reflect the Default Grid Layout", True, "")
            GridMainView.RefreshData()
        End If
    End Sub


    ''' <summary>
    ''' Counts ticks only while the payment form is closed, so payment pauses the count. At exactly
    ''' 30 it brings back the detail grid and stops itself, and RefreshScreen resets the count.
    ''' </summary>
    Private Sub timerSwitchView_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timerSwitchView.Tick
        If Not frmPayment.IsFormOpened Then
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
        End If
    End Sub

    ''' <summary>
    ''' A chosen colour replaces the background image and is stored in the settings, so
    ''' ChangeBackColor applies it again on the next Load.
    ''' </summary>
    Private Sub ChangeBackColourToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChangeBackColourToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.BackgroundImage = Nothing
            My.Settings.DisplayFormColour = ColorDialog1.Color
            ChangeBackColor()
        End If
    End Sub

    ''' <summary>
    ''' Applies the stored colour only when one is set. Nothing here compares against the empty
    ''' Color, which is the value tsRestoreBackColour stores. Any error is swallowed and the current
    ''' look is kept.
    ''' </summary>
    Private Sub ChangeBackColor()
        Try
            If My.Settings.DisplayFormColour <> Nothing Then
                Me.BackgroundImage = Nothing
                Me.BackColor = My.Settings.DisplayFormColour
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the stored colour makes ChangeBackColor skip on later loads, so the resource image
    ''' set here stays as the background.
    ''' </summary>
    Private Sub tsRestoreBackColour_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsRestoreBackColour.Click
        My.Settings.DisplayFormColour = Nothing
        Me.BackgroundImage = My.Resources.Blue_Button
    End Sub

    ''' <summary>
    ''' Full-size pictures exclude full-size video and "2In1" mode. Leaving "2In1" re-enables the
    ''' picture timer, and SetImage then stops and hides the video.
    ''' </summary>
    Private Sub imageSizeFull_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imageSizeFull.Click
        My.Settings.DisplayImageSize = "Full Size"

        My.Settings.DisplayVideoSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
            timerKiosk.Enabled = True
        End If
        SetImage()
    End Sub

    ''' <summary>
    ''' Choosing normal pictures also leaves "2In1" mode and reapplies the stretch ratio before the
    ''' picture layout is rebuilt.
    ''' </summary>
    Private Sub imageSizeNormal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles imageSizeNormal.Click
        My.Settings.DisplayImageSize = "Normal"
        If My.Settings.DisplayVideoMode = "2In1" Then
            My.Settings.DisplayVideoMode = "Normal"
            timerKiosk.Enabled = True
        End If
        If VideoMode = 1 Then
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = (VlcControl1.Width) & ":" & VlcControl1.Height
            End If
        End If
        SetImage()

    End Sub

    ''' <summary>
    ''' The scale setting is always saved, but in "2In1" mode SetImage is skipped, so the new scale
    ''' only shows the next time SetImage runs. The Stretch, Zoom and Center handlers follow the
    ''' same pattern.
    ''' </summary>
    Private Sub ImageScaleNormal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImageScaleNormal.Click
        My.Settings.DisplayImageScale = "Normal"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub

    Private Sub ImageScaleStretch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImageScaleStretch.Click
        My.Settings.DisplayImageScale = "Stretch"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub

    Private Sub ImageScaleZoom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImageScaleZoom.Click
        My.Settings.DisplayImageScale = "Zoom"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub

    ''' <summary>
    ''' Full-size video forces pictures back to normal size and leaves "2In1" mode. It then rebuilds
    ''' both layouts and starts a movie if none is playing.
    ''' </summary>
    Private Sub VideoSizeFullSize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VideoSizeFullSize.Click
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
    
    ''' <summary>
    ''' Sets normal video size and leaves "2In1" mode, then rebuilds the video layout and starts a
    ''' movie if VLC is idle.
    ''' </summary>
    Private Sub VideoSizeNormal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VideoSizeNormal.Click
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
    ''' With full-size pictures, the pictures fill the form and the video and second picture box are
    ''' stopped and hidden. Otherwise the video plays, or in "ConvertToImage" mode the movie-folder
    ''' pictures replace it, and the pictures dock to the top unless the video is full size. Any
    ''' scale setting other than Stretch, Zoom or Center falls back to Normal size mode.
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
    ''' Always hides the second picture box and its timer first. Full-size video fills the form and
    ''' hides the pictures. Otherwise video and pictures share the form, or the video is hidden when
    ''' the pictures are full size.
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

        ' In "Normal" mode without full-size video, the video fills the space that the top-docked
        ' pictures leave, and the stretch ratio is recomputed for that new size.
        If (My.Settings.DisplayVideoMode = "Normal") And (My.Settings.DisplayVideoSize <> "Full Size") Then
            VlcControl1.Dock = DockStyle.Fill
            If My.Settings.DisplayVideoScale = "Stretch" Then
                VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
            End If
        End If
    End Sub
    ''' <summary>
    ''' "2In1" mode cannot run with either area at full size, so both sizes are set back to normal
    ''' before the layout and the alternating cycle start.
    ''' </summary>
    Private Sub VideoMode2in1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VideoMode2in1.Click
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
    ''' Steps lstAuto2 cyclically into PicAuto2, the same way the kiosk timer steps lstAuto. Load
    ''' errors are logged under 50032 and the picture is cleared.
    ''' </summary>
    Private Sub TimerPicture2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerPicture2.Tick
        If lstAuto2.Items.Count = 0 Then Exit Sub
        If (lstAuto2.SelectedIndex < (lstAuto2.Items.Count - 1)) Then
            lstAuto2.SelectedIndex = lstAuto2.SelectedIndex + 1
        Else
            lstAuto2.SelectedIndex = 0
        End If
        If lstAuto2.SelectedItem.ToString <> "" Then
            Try
                PicAuto2.ImageLocation = lstAuto2.SelectedItem.ToString()
            Catch ex As Exception
                FuncLib.CatchError(50032, "Error Showing Kiosk Picture", ex.Message)
                PicAuto2.ImageLocation = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the mode and switches straight to the movie-folder pictures; SetImage and SetVideo are
    ''' not rerun here.
    ''' </summary>
    Private Sub VideoModeConvertToImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VideoModeConvertToImage.Click
        My.Settings.DisplayVideoMode = "ConvertToImage"
        ShowPicture2()
    End Sub

    ''' <summary>
    ''' In "ConvertToImage" mode the video is stopped and the second picture box is shown. Only when
    ''' pictures are not full size does the box fill the area; the list is then rescanned and the
    ''' first picture is shown at once. In any other mode the box is hidden and undocked, and VLC
    ''' resumes.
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
    Private Sub ImageScaleCenter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImageScaleCenter.Click
        My.Settings.DisplayImageScale = "Center"
        If My.Settings.DisplayVideoMode <> "2In1" Then
            SetImage()
        End If
    End Sub

    ''' <summary>
    ''' Normal mode enables both timers, so movies and pictures run side by side instead of taking
    ''' turns.
    ''' </summary>
    Private Sub VideoModeNormal_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VideoModeNormal.Click
        My.Settings.DisplayVideoMode = "Normal"
        SetVideo()

        If VlcControl1.IsPlaying = False Then
            PlayMovie()
        End If

        Timer1.Enabled = True
        timerKiosk.Enabled = True

    End Sub

    ''' <summary>
    ''' Starts the "2In1" cycle from its picture phase: it stops any movie in VideoMode 1, rewinds
    ''' the picture index so the first step shows picture 0, and keeps the movie timer off.
    ''' </summary>
    Private Sub Show2In1()
        If VideoMode = 1 Then
            If VlcControl1.IsPlaying = True Then
                VlcControl1.Stop()
            End If
        End If

        If lstAuto.Items.Count > 0 Then
            lstAuto.SelectedIndex = -1
        End If
        
        Timer1.Enabled = False

        ' This restarts the picture timer and runs one picture step immediately when it is stopped.
        If timerKiosk.Enabled = False Then
            timerKiosk.Enabled = True
            Timer2_Tick(Nothing, Nothing)
        Else
            timerKiosk.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Picks the libvlc folder from the process bitness: a 4-byte IntPtr means a 32-bit process and
    ''' uses win-x86, anything else uses win-x64.
    ''' </summary>
    Private Sub VlcControl1_VlcLibDirectoryNeeded(ByVal sender As System.Object, ByVal e As Vlc.DotNet.Forms.VlcLibDirectoryNeededEventArgs) Handles VlcControl1.VlcLibDirectoryNeeded
        If IntPtr.Size = 4 Then
            e.VlcLibDirectory = New DirectoryInfo(Application.StartupPath & "\libvlc\win-x86\")
        Else
            e.VlcLibDirectory = New DirectoryInfo(Application.StartupPath & "\libvlc\win-x64\")
        End If
    End Sub

    ''' <summary>
    ''' The ratio is taken from the control's size at this moment, e.g. 640x360 gives "640:360".
    ''' This is why the other methods recompute it after every layout change.
    ''' </summary>
    Private Sub StretchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StretchToolStripMenuItem.Click
        My.Settings.DisplayVideoScale = "Stretch"
        VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
    End Sub

    ''' <summary>
    ''' Replaces the width:height ratio set by Stretch with an empty value, and saves "Normal" so
    ''' later layout changes skip the stretch step.
    ''' </summary>
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        My.Settings.DisplayVideoScale = "Normal"
        VlcControl1.Video.AspectRatio = ""
    End Sub

End Class
