''' <summary>
''' The GrabMart edit order screen, with the panels and buttons that the themes (CaringTheme, BigTheme) colour. No screen opens it yet.
''' </summary>
Public Class frmGrabMartEditOrder
    Inherits System.Windows.Forms.Form

    Public Sub New()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Panel5 = New System.Windows.Forms.Panel()
        Panel3 = New System.Windows.Forms.Panel()
        Panel3.Dock = DockStyle.Fill
        Controls.Add(Panel3)
        Panel5.Dock = DockStyle.Bottom
        Controls.Add(Panel5)
        PanelControl1.Dock = DockStyle.Top
        Controls.Add(PanelControl1)
        Name = "frmGrabMartEditOrder"
        Text = "GrabMart edit order"
        ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
