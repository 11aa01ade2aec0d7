''' <summary>
''' A detail dialog for one bonus-buy promotion. The caller sets BonusBuyNumber, Title and Profile
''' before the form loads. On load, the form shows Title and queries the promotion's "get" items,
''' along with discount type and value, by BonusBuyNumber. It also queries the "buy" items unless
''' Profile is Z001, Z002, Z004 or Z004Tier; for those profiles the buy panel and grid are hidden
''' and that query never runs. Save returns DialogResult.OK, double-clicking the buy view acts as
''' Save, and Escape closes the form.
''' </summary>
Public Class frmPromotionAvailableDetail
    Public BonusBuyNumber As String
    Public Title As String
    Public Profile As String
    Public Sub New()
        InitializeComponent()

        ' With the "Default" theme the designer colours stay as they are; any other theme value
        ' repaints the three panels.
        If DefaultSetting.sSysTheme = "Default" Then
        Else
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub frmKioskDetail_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub gvKiosk_DoubleClick(sender As Object, e As EventArgs) Handles gvBuyItems.DoubleClick
        ' The double-click counts as Save only while the Save button is visible.
        If btnSave.Visible = True Then btnSave.PerformClick()
    End Sub

    Private Sub gvKiosk_KeyDown(sender As Object, e As KeyEventArgs) Handles gvBuyItems.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and hands OK back to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmPromotionAvailableDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblkiosk.Text = Title
        ' k stays True unless Profile matches one of the four listed codes exactly.
        Dim k As Boolean = True
        If Profile = "Z001" Then
            k = False
        ElseIf Profile = "Z002" Then
            k = False
        ElseIf Profile = "Z004" Then
            k = False
        ElseIf Profile = "Z004Tier" Then
            k = False
        End If

        If k = False Then
            Me.Panel1.Visible = False
            grdBuyItems.Visible = False
        End If

        Dim dt As DataTable
        If k = True Then
            Dim sCmd As New SmartPOSCommand("SELECT a.AcStockID,b.Description,a.Quantity FROM AcCARPromoBuyItems a JOIN AcStkAll b ON a.AcStockID = b.Code AND a.AcStockUOMID = b.Uom WHERE a.BonusBuyNumber = @BonusBuyNumber#s")
            sCmd.SetParameter("BonusBuyNumber", Me.BonusBuyNumber, True)
            dt = sCmd.ExecuteDataTable
            Me.grdBuyItems.DataSource = dt
        End If

        ' The get items are loaded whatever the profile, so this grid is filled even when the buy
        ' grid is hidden.
        Dim sCmd2 As New SmartPOSCommand("SELECT a.AcStockID,b.Description,a.Quantity,a.DiscountType,a.DiscountValue FROM AcCARPromoGetItems a JOIN AcStkAll b ON a.AcStockID = b.Code AND a.AcStockUOMID = b.Uom WHERE a.BonusBuyNumber = @BonusBuyNumber#s")
        sCmd2.SetParameter("BonusBuyNumber", Me.BonusBuyNumber, True)
        Dim dt2 As DataTable = sCmd2.ExecuteDataTable
        Me.grdGetItems.DataSource = dt2

    End Sub
End Class
