' Gives the user two menu items that re-run the form's kiosk picture and movie loaders on demand,
' one item for each.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports TouchFNB.TouchPOSBLL
Imports TouchFNB.TouchPOSDAL
Imports Vlc.DotNet.Forms
Imports System.Drawing.Text
Imports System.Net.Mail
Imports DevExpress.Utils.Paint
Imports DevExpress.XtraEditors.Mask

Partial Public Class frmDisplay2
    Inherits Form

    Private Sub RefreshImageListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshImageListToolStripMenuItem.Click
        ' Runs synchronously on the UI thread, so the form waits during the click until the image
        ' reload finishes.
        GetKioskPicture()
    End Sub

    Private Sub RefreshVideoListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RefreshVideoListToolStripMenuItem.Click
        ' The video list refreshes the same way, through GetKioskMovie.
        GetKioskMovie()
    End Sub

End Class
