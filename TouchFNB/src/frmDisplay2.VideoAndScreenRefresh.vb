' Drives a customer-facing display that loops local video files through a VLC control and mirrors
' the current bill from frmMain. Timer1 repeatedly calls PlayMovie, which advances through
' lstMovie whenever playback has stopped. In "2In1" mode, once the last clip is reached, control
' passes to Timer2 or straight to timerKiosk and the PicAuto image. RefreshScreen pulls totals and
' bindings from frmMain's binding sources, so it needs frmMain's data to be loaded first.
#Region "Import"
Imports System.IO
Imports System.Web
Imports Atp
Imports System.Net.NetworkInformation
Imports System.Net.Http
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports TouchFNB.ApiClasses
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports Vlc.DotNet.Forms
#End Region

Partial Public Class frmDisplay2
    Inherits System.Windows.Forms.Form

    Private WithEvents client As Atp.Net.Ftp

    ''' <summary>
    ''' The custom theme is applied only when the system theme setting is something other than
    ''' "Default"; otherwise the designer colours stay.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub
    Public Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType2)
    End Sub

#Region "Scroll Text"
    Private FScrollText As String = String.Empty
    ''' <summary>
    ''' Reading this property also pushes the stored text into lblscroll as a side effect.
    ''' </summary>
    Public ReadOnly Property ScrollText As String
        Get

            lblscroll.Text = FScrollText
            Return FScrollText

        End Get
    End Property
#End Region

#Region "Video"
    Private VideoMode As Integer = 1
    ''' <summary>
    ''' Fires repeatedly but acts only while VLC is idle, so each tick after a clip ends starts the
    ''' next one.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If VlcControl1.IsPlaying = False Then
            PlayMovie()
            If My.Settings.DisplayVideoMode = "2In1" Then
                ' The last clip has just been loaded. With a single clip, the display switches to
                ' the image view at once. With several clips, Timer2 waits for the final clip to
                ' finish first.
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

    Private Sub Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Hands the screen to the kiosk image view only after the final clip has finished playing.
        If VlcControl1.IsPlaying = False Then
            Timer2.Enabled = False
            VlcControl1.Stop()
            VlcControl1.Visible = False
            lstAuto.SelectedIndex = -1
            timerKiosk.Enabled = True
            PicAuto.Visible = True
        End If
    End Sub


    Public Sub RefreshScreen()
        ' Runs before the empty check, so the screen show is turned off even when there is no
        ' bill.
        ActivateScreenShow(False)
        If frmMain.BSAccsm.Count = 0 Then Exit Sub
        TimerRefreshChange.Enabled = False
        Dim dbMst As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row

        lblAmount.Visible = True
        lblTotal.Visible = True

        lblAmount.Text = frmMain.lblAmount.Text
        BsAccsd.DataSource = frmMain.BSAccsD

        If BsAccsd.Count > 0 Then
            lblTotal.Text = "Total:"
            lblTotal.Font = New Font("Microsoft Sans Serif", 31)
            ' The displayed total includes the cent balance. For example, NetAmount 12.35 plus
            ' centbalance 0.05 shows "12.40".
            lblAmount.Text = FormatNumber(CDbl(dbMst.Item("NetAmount")) + CDbl(dbMst.Item("centbalance")))
            If frmPayment.IsFormOpened = False Then

                ' The panels are switched to the item grid only when the grid is hidden and no
                ' payment form is open, so an open payment view is left alone.
                If dgDetail.Visible = False Then
                    pnlPaymentDetail.Visible = False
                    pnlSubTotal.Visible = True
                    pnlTotal.Visible = True
                    dgDetail.Visible = True
                End If
            End If
            ' Resets the idle counter because there are items on the bill.
            FScreenIdleSeconds = 0
        Else
            lblTotal.Text = frmMain.lblTotal.Text
            lblAmount.Text = frmMain.lblAmount.Text
            If frmPayment.IsFormOpened = False Then
                timerSwitchView.Enabled = True
            End If

        End If
        ' When frmMain is showing change, the amount is copied into the balance/change label and a
        ' smaller font is used.
        If lblTotal.Text.Contains("Change") Then
            lblBalanceOrChangeValue.Text = lblAmount.Text
            lblTotal.Font = New Font("Microsoft Sans Serif", 21)
        End If
        ' Moves to the newest detail line so the latest item is shown.
        BsAccsd.MoveLast()
        BsAccsm.DataSource = frmMain.BSAccsm
    End Sub

    Public Sub CloseCounter()
        ActivateScreenShow(False)
        lblAmount.Visible = False
        lblTotal.Visible = False
    End Sub

    Private Sub PlayMovie()
        Try
            If lstMovie.Items.Count = 0 Then VlcControl1.Visible = False : Exit Sub
            If VlcControl1.IsPlaying = False Then
                ' Wraps around the list. With 3 items, index 2 goes to 0, and the starting index
                ' of -1 goes to 0.
                If lstMovie.SelectedIndex < lstMovie.Items.Count - 1 Then
                    lstMovie.SelectedIndex = lstMovie.SelectedIndex + 1
                Else
                    lstMovie.SelectedIndex = 0
                End If
                Dim myFI As New System.IO.FileInfo(lstMovie.SelectedItem.ToString)
                If myFI.Exists = True Then
                    VlcControl1.SetMedia(myFI)
                    ' Stretch mode sets the aspect ratio to the control's pixel size, for example
                    ' "800:600", so the video fills the control.
                    If My.Settings.DisplayVideoScale = "Stretch" Then VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                    ' The file is loaded either way but only played in these modes; in the others
                    ' it stays stopped.
                    If My.Settings.DisplayVideoMode <> "ConvertToImage" And My.Settings.DisplayImageSize <> "Full Size" Then
                        VlcControl1.Play()
                    Else
                        VlcControl1.Stop()
                    End If

                Else
                    GetKioskMovie()
                End If
            End If
        Catch ex As Exception
            GetKioskMovie()
        End Try
    End Sub
    Private Sub ContinueMovie()
        Try
            If VlcControl1.IsPlaying = False Then
                ' Reloads the currently selected clip without advancing. If nothing is selected,
                ' SelectedItem is Nothing, and the resulting exception falls through to
                ' GetKioskMovie.
                Dim myFI As New System.IO.FileInfo(lstMovie.SelectedItem.ToString)
                If myFI.Exists = True Then
                    VlcControl1.SetMedia(myFI)
                    If My.Settings.DisplayVideoScale = "Stretch" Then VlcControl1.Video.AspectRatio = VlcControl1.Width & ":" & VlcControl1.Height
                    If My.Settings.DisplayVideoMode <> "ConvertToImage" And My.Settings.DisplayImageSize <> "Full Size" Then
                        VlcControl1.Play()
                    Else
                        VlcControl1.Stop()
                    End If
                Else
                    GetKioskMovie()
                End If
            End If
        Catch ex As Exception
            GetKioskMovie()
        End Try
    End Sub
#End Region

End Class
