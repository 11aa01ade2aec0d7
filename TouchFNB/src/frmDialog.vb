''' <summary>
''' Shows a dialog that takes its colors from the theme library unless the system theme is
''' "Default", and stays on top once loaded.
''' </summary>
Public Class frmDialog

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If

    End Sub

    ''' <summary>
    ''' The form and the first panel share the top-panel color, while the other two panels get the
    ''' panel-type-1 color.
    ''' </summary>
    Sub LoadCustomTheme()
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

    End Sub

    Private Sub frmDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the dialog above non-topmost windows while it is open.
        Me.TopMost = True
        Me.Focus()
    End Sub
End Class
