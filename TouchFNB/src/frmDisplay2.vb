' Declares the controls of a second display form: menu items for image and video size and mode, a
' list box, a picture box, a scrolling-text panel and label, a VLC video control, timers, and a
' DevExpress table layout with separators. It also holds three private fields: a file-name array
' and two integer counters.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDisplay2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These menu items are declared Friend WithEvents, so any method of this class can handle
    ''' their Click events with a Handles clause, and other code in the same assembly can reach them
    ''' directly.
    ''' </summary>
    Friend WithEvents KioskImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imageSizeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imageSizeFull As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleScratch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleZoom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoSizeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoSizeFullSize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoModeNormal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoModeConvertToImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageScaleCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoMode2in1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is one of three System.Windows.Forms timers declared here. Each raises Tick on the UI
    ''' thread, so its handlers can update these controls without Invoke.
    ''' </summary>
    Friend WithEvents TimerPicture2 As System.Windows.Forms.Timer
    Friend WithEvents lstAuto2 As System.Windows.Forms.ListBox
    Friend WithEvents PicAuto2 As System.Windows.Forms.PictureBox
    Friend WithEvents plScrollText As System.Windows.Forms.Panel
    Friend WithEvents lblscroll As System.Windows.Forms.Label
    Friend WithEvents FullScreenShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerscreenShow As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ScaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StretchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' VlcControl comes from the Vlc.DotNet.Forms library, which hosts libVLC media playback inside
    ''' a WinForms control.
    ''' </summary>
    Friend WithEvents VlcControl1 As Vlc.DotNet.Forms.VlcControl
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The DevExpress TablePanel arranges its child controls in rows and columns.
    ''' </summary>
    Friend WithEvents TablePanel1 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RefreshImageListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RefreshVideoListToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' A class-level Dim makes this field Private. The array stays Nothing until it is assigned, so
    ''' reading its Length before then throws.
    ''' </summary>
    Dim files() As String

    ''' <summary>
    ''' Both integer fields default to zero when the form is constructed.
    ''' </summary>
    Dim FScreenIdleSeconds As Integer

    Dim iIdleTime As Integer

End Class
