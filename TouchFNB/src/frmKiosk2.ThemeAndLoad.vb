' Sets up the kiosk form's look and starting state. The constructor applies theme colours when the
' configured theme is not "Default". The Load handler then clears the barcode, member and stock
' labels, reveals extra price and cost labels by user access, adjusts labels for GST, sets the
' barcode timer interval and logo, and finally calls the price-check button's handler. Timer1
' keeps the date-time label current.
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient

Partial Public Class frmKiosk2
    Inherits System.Windows.Forms.Form

	Dim dsDetail As DataSet = New DataSet
	Dim dsBalance As DataSet = New DataSet
	Dim SQLCounter As DataTable = New DataTable
	Dim bIsFetchLookupStock As Boolean = False
	Sub New()

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		If DefaultSetting.sSysTheme <> "Default" Then
			LoadCustomTheme()
		End If
	End Sub

    ''' <summary>
    ''' Colours are fetched from ThemeLibrary by role, so both top panels share one colour and all
    ''' four action buttons share another.
    ''' </summary>
    Sub LoadCustomTheme()
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlEnquiryLeft.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        btnIncardCheck.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnMemberCheck.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnCheckPrice.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnMemberPoint.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
    End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		lblDateTime.Text = DateTime.Now.ToString
    End Sub

	Private Sub frmKiosk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
            lblCompanyName.Text = DefaultSetting.sCompanyName
			lblBarCode.Text = ""
			lblMemberNo.Text = ""
			lblStockId.Text = ""
			ClearItem()
			LabelQty.Visible = False
			lblQty.Visible = False

			' Each price or cost label pair is only ever switched on here, never off, and each
			' pair has its own access code; when iStartupScreen is 5 none of them are checked.
			If DefaultSetting.iStartupScreen <> 5 Then
				If FuncLib.CheckOnlyUserAccess("10232") Then
					lPrice2.Visible = True : lblPrice2.Visible = True
				End If
				If FuncLib.CheckOnlyUserAccess("10233") Then
					lPrice3.Visible = True : lblPrice3.Visible = True
				End If
				If FuncLib.CheckOnlyUserAccess("10234") Then
					lPrice4.Visible = True : lblPrice4.Visible = True
				End If
				If FuncLib.CheckOnlyUserAccess("10235") Then
					lPrice5.Visible = True : lblPrice5.Visible = True
				End If
				If FuncLib.CheckOnlyUserAccess("10236") Then
					lCost.Visible = True : lblCost.Visible = True
				End If
			End If

            If GstMalaysia.Instance().GSTEnableAndEffective Then
                lblPriceInclusiveGST.Text = "Price Inclusive GST:"
                lblTaxCode.Visible = True
            End If

			' The setting is in seconds and Interval is in milliseconds, so a setting of 5 gives
			' 5000.
			TimerBarcode.Interval = 1000 * DefaultSetting.iKioskRefreshTime

			If DefaultSetting.sLogoPicPath <> "" Then
				' A missing or unreadable logo file is ignored so the rest of the form still
				' loads.
				Try
					PicAuto.InitialImage = Image.FromFile(DefaultSetting.sLogoPicPath)
					PicAuto.Image = Image.FromFile(DefaultSetting.sLogoPicPath)
					PicAuto.ErrorImage = Image.FromFile(DefaultSetting.sLogoPicPath)
				Catch
				End Try
			End If

			btnCheckPrice_Click(sender, e)
        Catch ex As Exception
            ' Any other failure during load goes to FuncLib.CatchError with code 10231 and the
            ' exception message.
            FuncLib.CatchError(10231, "Please Make Sure Windows Media Player is Installed", ex.Message)
        End Try
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerKiosk.Tick
    End Sub

	Private Sub GetKioskPicture()

	End Sub

	Private Sub GetKioskMovie()

	End Sub

End Class
