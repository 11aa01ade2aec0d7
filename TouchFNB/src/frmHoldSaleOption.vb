''' <summary>
''' The result comes from each button's DialogResult, set in the designer: Yes means quotation, No
''' means hold sale, Cancel means close.
''' </summary>
Public Class frmHoldSaleOption
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        '''Load Theme From Setting
        If DefaultSetting.sSysTheme <> "Default" Then
            ' The "Default" theme keeps the designer colours.
            LoadCustomTheme()
        End If

    End Sub

    Sub LoadCustomTheme()
        '''FORM
        Me.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        '''Control
        '''top panel
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        ' The choice buttons reuse the header colour so they match the form.
        btnHoldSalesAsQuo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        btnHoldSales.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        '''Middle Panel
        PanelControl2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel5.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

    End Sub

    Private Sub frmHoldSaleOption_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.Focus()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub
End Class
