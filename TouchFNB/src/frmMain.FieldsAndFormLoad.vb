' Holds the main sale screen's shared state and runs its startup. The constructor builds the
' columns of three promotion tables and applies a colour theme. The Load handler then prepares the
' screen in order: it fills settings and transaction tables behind a wait dialog, loads menus,
' selects the first category and starts a new sale, then shows the customer display. After the
' wait dialog closes it applies cashier button visibility, grid layout, the logo and tax settings,
' starts report generation on a separate thread, and shows optional setup or stock-sync dialogs.
Imports System.Data.SqlClient
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.IO.Ports

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public dtUserAccess As New DataTable
    Public dtSysModule As New DataTable
    Public sbCmdUpdateRefundQty_DM As String = String.Empty
    Private dtPOSCatMenu As New DataTable
    Private dtPOSItemMenu As New DataTable
    Private dtModifier As New DataTable
    Private dtModifierGroup As New DataTable
    Private dtModifierItem As New DataTable
    Public sSplitAction As String = ""
    Public dDisplayValue As New Decimal(0)

    Dim Report As New Stimulsoft.Report.StiReport()

    ''' <summary>
    ''' Upper bound 2000, so the array holds 2001 elements, indexed 0 to 2000.
    ''' </summary>
    Dim sArrBody(2000) As String
    Dim iModGrpQtyZero As Boolean = True
    Dim bModQtyFollowMainQty As Boolean = False
    Dim dCardGroupDiscount As New Decimal(0)
    Dim bIsCardGrpDisc As Boolean = False
    Dim sCardGroup As String = "'"
    Friend sIsMember As String = "N"
    Friend divertPrintername As String = String.Empty

    ''' <summary>
    ''' These adapters are created with the form and filled in frmMain_Load before LoadData and
    ''' AddNew run.
    ''' </summary>
    Public TAAccsdPromotionType As New FNBDataSetTableAdapters.AcCSDPromotionTypeTableAdapter
    Public TAAccsdStockRemark As New FNBDataSetTableAdapters.AcCSDStockRemarkTableAdapter
    Public TAAccsdSerial As New FNBDataSetTableAdapters.AcCSDSerialTableAdapter
    Public TAAccidSerial As New FNBDataSetTableAdapters.AcCIDSerialTableAdapter
    Public TAAcPromotionTransaction As New FNBDataSetTableAdapters.AcPromotionTransactionTableAdapter
    Public TAAcCSDItemBonusPointPlan As New FNBDataSetTableAdapters.AcCSDItemBonusPointPlanTableAdapter

    Public sRefundCardNo As String = String.Empty
    Public NewSmartInCard As New SmartIncard
    Public IsStampRedeem As Boolean = False
    Public bIsRestoreUncompleteTrx As Boolean = False
    Public dtStampTerminalInfo As New DataTable

    Private GSTFirstAlert As Boolean = False
    Private GSTSecondAlert As Boolean = False
    Private GSTLastAlert As Boolean = False

    Public EwalletRefund As Boolean = False

    Public bIsRetrieveSales As Boolean = False
    Public bIsOnlineOrderPaymentComplete As Boolean = False
    Public bIsOnlineOrderDocument_RefundAsInCardPrepaidTopUp = False
    Public bIsOnlineOrderRefundComplete As Boolean = False
    Public bIsOnlineOrderDocument_RefundToDriver As Boolean = False
    Public bIsOnlineOrderDocument_RefundByItemAsInCardPrepaidTopUp = False
    Public bIsOnlineOrderDocument_RefundByItemToUser As Boolean = False
    Public bIsOnlineOrderDocument_RefundToUser As Boolean = False
    Public bIsRevenuePaymentRefund As Boolean = False
    Public RevenuePaymentAmount As Decimal = 0
    Public bIsLalamoveSetItem As Boolean = False

    Public bIsSkipZeroPriceItem As Boolean = True

    Private dsPromotionType As New DataSet

    Private dtPromotionAvailable As New DataTable
    Private dtPromotionCheck As New DataTable
    Private dtPromotionUpsell As New DataTable
    Public IsCalculatePromotion As Boolean = True

    Public bIsCrossTerminalDocument As Boolean = False
    Public sTerminalConnectionStr As String = String.Empty
    Public dtAcCSMPayment_Terminal As New DataTable
    Public GrantAccessUserCode As String = String.Empty

    Public Sub New()
        MyBase.New

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' The schemas are built once, here. Rows added later must use these column names and
        ' types: PromoSequence, MinValue and LeftAmount are Decimal and every other column is
        ' String.
        dtPromotionAvailable.Columns.Add("AcStockID", GetType(String))
        dtPromotionAvailable.Columns.Add("AcStockUOMID", GetType(String))
        dtPromotionAvailable.Columns.Add("BonusBuyProfile", GetType(String))
        dtPromotionAvailable.Columns.Add("BonusBuyNumber", GetType(String))
        dtPromotionAvailable.Columns.Add("BonusBuyDescription", GetType(String))
        dtPromotionAvailable.Columns.Add("IsMemberOnly", GetType(String))
        dtPromotionAvailable.Columns.Add("PromoTitle", GetType(String))
        dtPromotionAvailable.Columns.Add("PromoSequence", GetType(Decimal))
        dtPromotionAvailable.Columns.Add("IsStoreWide", GetType(String))

        dtPromotionCheck.Columns.Add("AcStockID", GetType(String))
        dtPromotionCheck.Columns.Add("AcStockUOMID", GetType(String))

        dtPromotionUpsell.Columns.Add("BonusBuyNumber", GetType(String))
        dtPromotionUpsell.Columns.Add("CouponType", GetType(String))
        dtPromotionUpsell.Columns.Add("Description", GetType(String))
        dtPromotionUpsell.Columns.Add("MinValue", GetType(Decimal))
        dtPromotionUpsell.Columns.Add("LeftAmount", GetType(Decimal))


        'IF USING SOFTWARE THEME
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If


    End Sub

    ''' <summary>
    ''' Colours panels, buttons and separators by role through ThemeLibrary. On the DevExpress
    ''' buttons, UseBackColor is turned on, the background image is cleared and PaintStyle is set to
    ''' Default, so the theme colour is painted instead of the designer image.
    ''' </summary>
    Public Sub LoadCustomTheme()
        'MAIN PANEL
        Panel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)

        plGridSubtotal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        pnlPayInfoRight.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlPayInfoLeft.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        plMainButton.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        pnlPayInfo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plMainScan.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        pnlProductContainer.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        TablePanel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plMainButton.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)


        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        FlowLayoutPanel1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType2)

        pnlPayInfoRightContainer.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        plleftBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        pnlScanItemNAmount.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)

        btnPayment.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.Options.UseBackColor = True
        btnOK.BackgroundImage = Nothing
        btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        btnDelAll.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)

        btnOrderInfo.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)

        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnClear.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnClear.Appearance.Options.UseBackColor = True
        btnClear.BackgroundImage = Nothing
        btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default


        'SPLITTERS
        SeparatorControl3.LineColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.Separator)
        SeparatorControl4.LineColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.Separator)
        SeparatorControl5.LineColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.Separator)
        SeparatorControl7.LineColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.Separator)
    End Sub
    ''' <summary>
    ''' Order matters: LoadData and DefaultValue must run before the labels and menus read
    ''' DefaultSetting, and the first category must be selected before AddNew opens the first
    ''' transaction.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStrip2.Renderer = New ToolStripOverride

        fRefundOtherAmount = 0

        ' Runs outside the Try, so a failure here leaves the handler before the wait dialog
        ' appears and before the Finally that restores opacity.
        Me.SysSettingTableAdapter.Fill(Me.FNBDataSet.SysSetting)

        Try
            ShowWaitDialog("Loading.... Please Wait.", False, "")

            If Screen.PrimaryScreen.Bounds.Width >= 1280 And Screen.PrimaryScreen.Bounds.Height >= 800 Then
            ElseIf Screen.PrimaryScreen.Bounds.Width >= 1280 And Screen.PrimaryScreen.Bounds.Height < 800 Then
            End If

            ' With lock value 0 and sTnPEvaVersion equal to 1, retail mode is forced on by setting
            ' sIsRetail to "Y".
            If frmLogin.iRockey = 0 Then
                If DefaultSetting.sTnPEvaVersion = 1 Then DefaultSetting.sIsRetail = "Y"
            End If
            ' Pemanik Kasir
            ' For DS Retail 1.0.0, 1.0.1, etc
            If frmLogin.iRockey = 5 Or frmLogin.sBasicRetail = True Then
            End If
            ' Pemanik Kasir
            ' For DS Retail 2.0.0
            ' Requirement changed; 11 Aug 2013
            If frmLogin.iRockey = 6 Or (frmLogin.sBasicRetail = True And frmLogin.sOneFNB = True) Then
            End If

            ' The screen always starts in sale mode, not refund mode.
            bRefund = False

            ' DoEvents processes pending window messages between the heavy steps, so the wait
            ' dialog can repaint while the UI thread is busy.
            Application.DoEvents()
            SetButtonFont()
            Application.DoEvents()

            SetOrderScreen()
            Application.DoEvents()

            ' The InCard button stays visible only when the settings loaded for index 0 include a
            ' secure code.
            NewSmartInCard.GetInCardSetting(0)

            If NewSmartInCard.SecureCode = "" Then
                btnIncardCustomer.Visible = False
            End If

            ' The MIFARE balance button is hidden only when a licence is activated and that
            ' licence lacks POS MIFARE integration; without activation it stays visible.
            If SmartLicenseInfo.Instance.IsActivated And Not SmartLicenseReader.Instance.POS_MIFARE_Integration Then
                btnMifareBalance.Visible = False
            End If


            If SmartLicenseInfo.Instance.IsActivated Then
                btnFassPay.Visible = False
            End If

            ' This line can only show the Touch n Go button, never hide it, so the designer
            ' default applies when no terminal ID is set.
            If DefaultSetting.sTouchNGOTerminalID <> "" Then btnTouchNGO.Visible = True

            Application.DoEvents()
            ' The order and check tables, plus the promotion, remark, serial and bonus-point
            ' tables, are all filled with the same fixed key before LoadData and AddNew run.
            AcCSDTableAdapter.Fill(Me.FNBDataSet.AcCSD, "@@@999")
            AcCSMTableAdapter.Fill(Me.FNBDataSet.AcCSM, "@@@999")
            AcCSDCheckTableAdapter.Fill(Me.FNBDataSet.AcCSDCheck, "@@@999")
            AcCSMCheckTableAdapter.Fill(Me.FNBDataSet.AcCSMCheck, "@@@999")

            TAAccsdPromotionType.Fill(FNBDataSet.AcCSDPromotionType, "@@@999")
            TAAccsdStockRemark.Fill(FNBDataSet.AcCSDStockRemark, "@@@999")
            TAAcPromotionTransaction.Fill(FNBDataSet.AcPromotionTransaction, "@@@999")
            TAAcCSDItemBonusPointPlan.Fill(FNBDataSet.AcCSDItemBonusPointPlan, "@@@999")
            TAAccsdSerial.Fill(FNBDataSet.AcCSDSerial, "@@@999")
            TAAccidSerial.Fill(FNBDataSet.AcCIDSerial, "@@@999")

            Application.DoEvents()
            LoadData()

            Application.DoEvents()
            ' DefaultValue runs after LoadData, and the labels and menu calls below read
            ' DefaultSetting only after it.
            DefaultSetting.DefaultValue()
            Application.DoEvents()

            lblSessionID.Text = DefaultSetting.sCompanyName
            lblBusinessDate.Text = DefaultSetting.sBusinessCutOffDate.ToShortDateString
            Application.DoEvents()

            SetCategoryMenu(DefaultSetting.sMenu, btnModifier.Text)

            LoadDynamicMenu()
            LoadMallButton()

            If Date.Today < CDate("2022-06-01") Then
            End If

            Application.DoEvents()
            ' Raising the first category's click fills the product buttons, so the screen is
            ' populated before AddNew starts the first transaction.
            btnCat1_Click(btnCat1, e)
            Application.DoEvents()
            AddNew()
            ' The wait dialog closes before the customer display form is shown, so that form is
            ' not hidden behind it.
            CloseWaitDialog(Me)

            ' The display is moved to (1032, 0) only when iDisplayPosition is 1; otherwise it
            ' opens at its default location. sIsUseNewScreenDisplay selects frmDisplay2 or
            ' frmDisplay for both the move and the Show.
            If DefaultSetting.sIsLinkScreenDisplay = "Y" Then
                If DefaultSetting.iDisplayPosition = 1 Then
                    If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                        frmDisplay2.Location = New Point(1032, 0)
                    Else
                        frmDisplay.Location = New Point(1032, 0)
                    End If
                End If

                If DefaultSetting.sIsUseNewScreenDisplay = "Y" Then
                    frmDisplay2.Show()
                Else
                    frmDisplay.Show()
                End If

            End If
            Application.DoEvents()
            ' Sends the two configured idle lines once the display form is already showing.
            CustomerDisplay(DefaultSetting.sDisplay1, DefaultSetting.sDisplay2)
            Application.DoEvents()

            ' Print counters and flags start clean for the first receipt of the session.
            iPrintCount = 0

            sIsPrintHeader = "Y"
            iPrint = "N"

            iScanPrintNo = 0
        Finally
            ' Form.Opacity treats values above 1.0 as fully opaque, so the form becomes visible
            ' even if any step in the Try throws.
            Me.Opacity = 99
        End Try

        ' The wizard is shown only on a new install, and modally after startup has finished, so it
        ' opens over a fully built screen.
        If DefaultSetting.sNewInstall = "Y" Then
            ShowDialogWithSplash(Me, frmSetupWizard)
        End If

        Application.DoEvents()

        ' Expects at least one acPersonal row for the logged-in cashier code, because Rows(0) is
        ' read below without a row count check.
        Dim dtacPersonal As DataTable = OpenSql("Select * from acPersonal Where Code=" & stQuotedStr(frmLogin.sCashier))

        ' The button-visibility template applies only when the column holds real text. NULL, an
        ' empty string and a single space (" ") all leave the buttons as configured above.
        If Not IsDBNull(dtacPersonal.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID")) Then
            If dtacPersonal.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID").ToString <> String.Empty Then
                If dtacPersonal.Rows(0)("acPOSSysModuleButtonVisibilityTemplateMID") <> " " Then
                    UserButtonVisibility.Instance.ReadUserButtonVisibilty(frmLogin.sCashier)
                    UserButtonVisibility.Instance.DoFormVisibility(Me)
                End If
            End If
        End If
        Application.DoEvents()

        ' The grid layout is looked up by form name plus ".GridMainView". The Using block disposes
        ' the adapter once the layout has been applied.
        Using TA As New FNBDataSetTableAdapters.AcFormSettingTableAdapter
            TA.FillByObjectId(Me.FNBDataSet.AcFormSetting, Me.Name & ".GridMainView")
            LoadGridSetting(Me.AdvBandedGridView1, Me.FNBDataSet.AcFormSetting)
        End Using

        ' Each assignment loads its own copy of the file. Any load error is swallowed, so a
        ' missing or unreadable logo leaves PicItem's designer images in place.
        If DefaultSetting.sLogoPicPath <> "" Then
            Try
                PicItem.InitialImage = Image.FromFile(DefaultSetting.sLogoPicPath)
                PicItem.Image = Image.FromFile(DefaultSetting.sLogoPicPath)
                PicItem.ErrorImage = Image.FromFile(DefaultSetting.sLogoPicPath)
            Catch
            End Try
        End If

        ' The thread is started but never joined, so the report templates are built while the
        ' cashier already uses the screen. It is not marked IsBackground, so it keeps the process
        ' alive until it finishes.
        Dim reportThread As New Thread(AddressOf GenReportDll)
        reportThread.Start()

        '***** 08 April 2011 - To Disable GST for SST *****'
        CheckCCTVSetting()
        ' Both tax singletons are recreated from current settings. When SST is enabled and
        ' effective, both GST flags are cleared, so the two taxes are never active together. The
        ' GST timer starts only after this choice is made.
        GstMalaysia.ReInstance()
        SSTMalaysia.ReInstance()
        If SSTMalaysia.Instance.SSTEnableAndEffective Then
            GstMalaysia.Instance.GSTEnable = False
            GstMalaysia.Instance.GSTEnableAndEffective = False
        End If
        TimerGST.Enabled = True

        ' When offline stock balance is used, a modal sync dialog runs before the sale screen
        ' takes input.
        If DefaultSetting.sIsUseOfflineStockBalance = "Y" Then
            ShowDialogWithSplash(Me, frmSyncStockBalance)
        End If

        ' The query returns a row only if some Razer store has both MerchantID and MerchantKey
        ' non-empty; IsNull turns NULL into '', so NULL counts as empty. This step can show the
        ' RMS button but never hides it.
        Dim dtAcRazerDtl As DataTable = openSql("Select 1 from AcRazerRMSStore where IsNull(MerchantID,'') <> '' and IsNull(MerchantKey,'') <> ''")

        If dtAcRazerDtl.Rows.Count > 0 Then
            btnRMS.Visible = True
        End If

        CheckDotNetFrameWork()

        ' This overwrites the company name set during loading, so the label ends up showing the
        ' current shift number.
        lblSessionID.Text = DefaultSetting.sCurrentShiftNo
        If Not IsXilnexSubmitActive() Then
            pnlUploadSale.Visible = False
        End If

        ' The BIR panel's visibility follows the cashier's grant for access code 10264, in both
        ' directions.
        If Not CheckUserAccessIsGranted("10264") Then
            pnlBIR.Visible = False
        Else
            pnlBIR.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on the worker thread started in frmMain_Load and builds the three report templates one
    ''' after another, in this order.
    ''' </summary>
    Private Sub GenReportDll()
        GenReportDlls("CashSales.mrt")
        GenReportDlls("HoldSales.mrt")
        GenReportDlls("HoldKitchen.mrt")
    End Sub

End Class
