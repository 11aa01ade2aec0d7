''' <summary>
''' The GrabMart pause store screen, with the panels and buttons that the themes (CaringTheme, BigTheme) colour. No screen opens it yet.
''' </summary>
Public Class frmGrabMartTemporaryPauseStore
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' As with the other GrabMart dialogs, PanelControl2 is added first, so it is docked last and
    ''' fills only the area between PanelControl1 at the top and Panel1 at the bottom.
    ''' </summary>
    Public Sub New()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Panel1 = New System.Windows.Forms.Panel()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        btnOK = New System.Windows.Forms.Button()
        PanelControl2.Dock = DockStyle.Fill
        Controls.Add(PanelControl2)
        Panel1.Dock = DockStyle.Bottom
        Controls.Add(Panel1)
        PanelControl1.Dock = DockStyle.Top
        Controls.Add(PanelControl1)
        Panel1.Controls.Add(btnOK)
        btnOK.Text = "OK"
        ' OK carries DialogResult.OK, so a ShowDialog caller gets OK when the button is clicked or
        ' when Enter is pressed through AcceptButton.
        btnOK.DialogResult = DialogResult.OK
        AcceptButton = btnOK
        Name = "frmGrabMartTemporaryPauseStore"
        Text = "GrabMart pause store"
        ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
