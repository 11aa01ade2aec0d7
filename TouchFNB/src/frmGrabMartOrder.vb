''' <summary>
''' The GrabMart orders screen, with the panels and buttons that the themes (CaringTheme, BigTheme) colour. No screen opens it yet.
''' </summary>
Public Class frmGrabMartOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls added later are docked first, so pnlTop lies against the top edge, pnlSearch sits
    ''' under it, pnlBottom takes the bottom and Panel1 fills what remains. Swapping the Add calls
    ''' for the two Top panels would swap their places.
    ''' </summary>
    Public Sub New()
        pnlTop = New System.Windows.Forms.Panel()
        pnlSearch = New System.Windows.Forms.Panel()
        pnlBottom = New System.Windows.Forms.Panel()
        Panel1 = New System.Windows.Forms.Panel()
        tileBarMainS2S = New DevExpress.XtraBars.Navigation.TileBar()
        btnRefreshData = New DevExpress.XtraEditors.SimpleButton()
        Panel1.Dock = DockStyle.Fill
        Controls.Add(Panel1)
        pnlBottom.Dock = DockStyle.Bottom
        Controls.Add(pnlBottom)
        pnlSearch.Dock = DockStyle.Top
        Controls.Add(pnlSearch)
        pnlTop.Dock = DockStyle.Top
        Controls.Add(pnlTop)
        pnlTop.Controls.Add(tileBarMainS2S)
        pnlBottom.Controls.Add(btnRefreshData)
        btnRefreshData.Text = "Refresh"
        Name = "frmGrabMartOrder"
        Text = "GrabMart orders"
        ' The theme is applied last, once every panel, the tile bar and the Refresh button are on
        ' the form, and it is applied without any check for "Default".
        ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Friend WithEvents pnlTop As System.Windows.Forms.Panel
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tileBarMainS2S As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents btnRefreshData As DevExpress.XtraEditors.SimpleButton
End Class
