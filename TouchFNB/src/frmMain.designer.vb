Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, False, False)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSaleScreen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFastMenu = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIncardCustomer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMall = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCustomer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSolvaDexTop = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRMS = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFunction = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSessionID = New System.Windows.Forms.Label()
        Me.lblCashier = New System.Windows.Forms.Label()
        Me.BSAccsm = New System.Windows.Forms.BindingSource(Me.components)
        Me.FNBDataSet = New TouchFNB.FNBDataSet()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnModifier1 = New System.Windows.Forms.ToolStripButton()
        Me.BSAccsD = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.plQty = New System.Windows.Forms.Panel()
        Me.btnNegative = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.btnQty1 = New System.Windows.Forms.Button()
        Me.btnQuantity = New System.Windows.Forms.Button()
        Me.plMainButtonScan = New System.Windows.Forms.Panel()
        Me.TCSales = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plMainButton = New System.Windows.Forms.Panel()
        Me.pnlItem1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl41 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl42 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl43 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl44 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl45 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl46 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl47 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl48 = New DevExpress.XtraEditors.PanelControl()
        Me.PlAddonUp = New System.Windows.Forms.Panel()
        Me.btnItemDown = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl49 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl50 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl51 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem6 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl52 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem5 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl53 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl54 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl55 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl56 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem1 = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlItem2 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl25 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl26 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl27 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl28 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl29 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl30 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl31 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl32 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl33 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem16 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl34 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS15 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem15 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl35 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS14 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem14 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl36 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS13 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem13 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl37 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS12 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem12 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl38 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS11 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem11 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl39 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem10 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl40 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem9 = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlItem3 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl12 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl14 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl16 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl18 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl20 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl22 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl24 = New DevExpress.XtraEditors.PanelControl()
        Me.btnItemUp = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl23 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS24 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem24 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl21 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS23 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem23 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl19 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS22 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem22 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl17 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS21 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem21 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl15 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS20 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem20 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl13 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS19 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem19 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl10 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS18 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem18 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOS17 = New DevExpress.XtraEditors.PanelControl()
        Me.lblOOS17 = New DevExpress.XtraEditors.LabelControl()
        Me.btnItem17 = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlCategory = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl66 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCatUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCatDown = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl64 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl63 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl62 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl61 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat6 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl60 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat5 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl59 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl58 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl57 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCat1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PnlMenu = New DevExpress.XtraEditors.PanelControl()
        Me.SeparatorControl8 = New DevExpress.XtraEditors.SeparatorControl()
        Me.tiFast = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.pnlCustomMod = New DevExpress.XtraEditors.PanelControl()
        Me.btnModAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnModifierKeyboard = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCustomModifier = New DevExpress.XtraEditors.TextEdit()
        Me.pnlModifierButtons = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl162 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl163 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrpUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnModGrpDown = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl164 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl165 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl166 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl167 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp6 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl168 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp5 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl169 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp4 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl170 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl171 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl172 = New DevExpress.XtraEditors.PanelControl()
        Me.btnModGrp1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl143 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnModGroupNUmber = New DevExpress.XtraEditors.SimpleButton()
        Me.btnModDown = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl144 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD33 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod33 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl146 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD29 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod29 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl148 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD25 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod25 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl150 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD21 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod21 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl152 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD17 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod17 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl154 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD13 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod13 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl156 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl158 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod5 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl160 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl124 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PanelControl125 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD34 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod34 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl127 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD30 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod30 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl129 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD26 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod26 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl131 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD22 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod22 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl133 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD18 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod18 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl135 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD14 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod14 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl137 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD10 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod10 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl139 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD6 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod6 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl141 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl89 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelControl90 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD35 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod35 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl92 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD31 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod31 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl110 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD27 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod27 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl112 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD23 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod23 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl114 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD19 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod19 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl116 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD15 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod15 = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlMod11 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD11 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod11 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl120 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD7 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod7 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl122 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl85 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblModPage = New System.Windows.Forms.Label()
        Me.btnModUp = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl87 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD36 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod36 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl108 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD32 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod32 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl94 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD28 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod28 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl96 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD24 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod24 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl98 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD20 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod20 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl100 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD16 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod16 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl102 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD12 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod12 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl104 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD8 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod8 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl106 = New DevExpress.XtraEditors.PanelControl()
        Me.pnlOOSMD4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMod4 = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlModifierTop = New System.Windows.Forms.Panel()
        Me.btnCustomMod = New DevExpress.XtraEditors.SimpleButton()
        Me.lblModGrpPrinter = New System.Windows.Forms.Label()
        Me.lblModGroup = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tiModifier = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlUploadSale = New DevExpress.XtraEditors.PanelControl()
        Me.btnUploadSale = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlCloseShift = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseShift = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlOpenShift = New DevExpress.XtraEditors.PanelControl()
        Me.btnOpenShift = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlbtnMagentoProductBal = New DevExpress.XtraEditors.PanelControl()
        Me.btnMagentoProductBalanceBuffer = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlChangePassword = New DevExpress.XtraEditors.PanelControl()
        Me.btnChangePassword = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBIR = New DevExpress.XtraEditors.PanelControl()
        Me.btnBIR = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlLalamove = New DevExpress.XtraEditors.PanelControl()
        Me.btnHomeDeliveryService = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlbtnOnlineOrder = New DevExpress.XtraEditors.PanelControl()
        Me.btnSolvaDex = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOnlineOrder = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlCashCount = New DevExpress.XtraEditors.PanelControl()
        Me.btnCashCount = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBackup = New DevExpress.XtraEditors.PanelControl()
        Me.btnBackup = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlSetting = New DevExpress.XtraEditors.PanelControl()
        Me.btnSetting = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlBarcodeLabel = New DevExpress.XtraEditors.PanelControl()
        Me.btnBarcodeLabel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlLogOut = New DevExpress.XtraEditors.PanelControl()
        Me.btnLogOut = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.pnlCloseCounter = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseCounter = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlOpenCounter = New DevExpress.XtraEditors.PanelControl()
        Me.btnOpenCounter = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlPreviewReport = New DevExpress.XtraEditors.PanelControl()
        Me.btnPreviewReport = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlCashInOut = New DevExpress.XtraEditors.PanelControl()
        Me.btnCashInOut = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlEnquiry = New DevExpress.XtraEditors.PanelControl()
        Me.btnEnquiry = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlOpenDrawer = New DevExpress.XtraEditors.PanelControl()
        Me.btnOpenDrawer = New DevExpress.XtraEditors.SimpleButton()
        Me.lblOperations = New DevExpress.XtraEditors.LabelControl()
        Me.tsSetting = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.btnCatPos = New System.Windows.Forms.ToolStripButton()
        Me.btnProductPos = New System.Windows.Forms.ToolStripButton()
        Me.btnItemPic = New System.Windows.Forms.ToolStripButton()
        Me.btnItemModifier = New System.Windows.Forms.ToolStripButton()
        Me.tiFunction = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.plMainScan = New System.Windows.Forms.Panel()
        Me.btnStockLookup = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBackSpace = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlProductContainer = New DevExpress.XtraEditors.PanelControl()
        Me.btnCoupon = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.pnlProductSelected = New DevExpress.XtraEditors.PanelControl()
        Me.pnlItemInfo = New DevExpress.XtraEditors.PanelControl()
        Me.lblPromotionType = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PicItem = New System.Windows.Forms.PictureBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TablePanel1 = New DevExpress.Utils.Layout.TablePanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tiBarcode = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.pnlMainCustomer = New DevExpress.XtraEditors.PanelControl()
        Me.btnMainCustomer = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlPointRedemption = New DevExpress.XtraEditors.PanelControl()
        Me.btnPointRedemption = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlMemberEnquiry = New DevExpress.XtraEditors.PanelControl()
        Me.btnMemberEnquiry = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlUser = New DevExpress.XtraEditors.PanelControl()
        Me.btnUser = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl76 = New DevExpress.XtraEditors.PanelControl()
        Me.btnTimeAttendance = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl69 = New DevExpress.XtraEditors.PanelControl()
        Me.btnChangeMenu = New DevExpress.XtraEditors.SimpleButton()
        Me.tsFNB = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.btnMifareBalance = New System.Windows.Forms.ToolStripButton()
        Me.btnEISResubmit = New System.Windows.Forms.ToolStripButton()
        Me.btnTouchNGO = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.btnInCard = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip4 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.btnHelp = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnFassPay = New System.Windows.Forms.ToolStripButton()
        Me.btnSwitchToBar = New System.Windows.Forms.Button()
        Me.btnModifier = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.btnModifier2 = New System.Windows.Forms.Button()
        Me.btnUndoAll = New System.Windows.Forms.Button()
        Me.gbLastTransaction = New System.Windows.Forms.GroupBox()
        Me.lblLastChange = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblLastTotal = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnSwitchToMain = New System.Windows.Forms.Button()
        Me.txtMemberNo = New System.Windows.Forms.Label()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblInCardId = New System.Windows.Forms.Label()
        Me.lblIncard = New System.Windows.Forms.Label()
        Me.lblcardName = New System.Windows.Forms.Label()
        Me.lblSalesNo = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblBusinessDate = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.plscrolltext = New System.Windows.Forms.Panel()
        Me.ScrollingNews2 = New ScrollingNews()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TimerDisplay = New System.Windows.Forms.Timer(Me.components)
        Me.StartTime = New System.Windows.Forms.Timer(Me.components)
        Me.AcCSMTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMTableAdapter()
        Me.AcCSDTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDTableAdapter()
        Me.BSAccsMStaffMeal = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSMStaffMealTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMStaffMealTableAdapter()
        Me.BSAccsDStaffMeal = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSDStaffMealTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDStaffMealTableAdapter()
        Me.plMainRight = New System.Windows.Forms.Panel()
        Me.plRight = New System.Windows.Forms.Panel()
        Me.plGrid = New System.Windows.Forms.Panel()
        Me.pnlScanItemNAmount = New DevExpress.XtraEditors.PanelControl()
        Me.pnlGridView = New DevExpress.XtraEditors.PanelControl()
        Me.dgDetail = New DevExpress.XtraGrid.GridControl()
        Me.cmsGrid = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreDefaultLayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDelete = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.btnDelete = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colBarCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStockID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.txtNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colCreateBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRecNo = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colItemAmount = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEditBy = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colEditDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colUOM = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colMinimumPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSmCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colVoidReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIsTradeIn = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.chkTradeIn = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.chkType = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colDiscountWGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colItemTotalWGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colfGSTAmt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStockDescription = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStockDescription1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAcGstTaxCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiscPercent = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colUomQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDiscount = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPriceWGST = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colItemTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ001 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ001DiscPerQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ001PromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ002 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ002DiscPerQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ002PromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003BuyID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003DiscPerQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003PromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003GetID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ003PromoQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004FixDiscAmt = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004HighestPromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004PromoQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004Tier = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004TierPromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004TierDiscPerQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ004TierPromoQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005BuyID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005DiscPerQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005GetID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005PromoPrice = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ005PromoQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ006 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ006BuyID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ006GetID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZ006PromoQty = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.pnlPayInfo = New DevExpress.XtraEditors.PanelControl()
        Me.pnlPayInfoLeft = New DevExpress.XtraEditors.PanelControl()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.TablePanel2 = New DevExpress.Utils.Layout.TablePanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.pnlPayInfoRightContainer = New DevExpress.XtraEditors.PanelControl()
        Me.pnlPayInfoRight = New DevExpress.XtraEditors.PanelControl()
        Me.btnClearMallMember = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblSalutation = New System.Windows.Forms.Label()
        Me.plBarcode = New System.Windows.Forms.Panel()
        Me.txtFastBarcode = New System.Windows.Forms.TextBox()
        Me.btnBarCode = New System.Windows.Forms.Button()
        Me.btnMainStockLookUp = New System.Windows.Forms.Button()
        Me.plleftBottom = New System.Windows.Forms.Panel()
        Me.btnOrderInfo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelItem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPayment = New DevExpress.XtraEditors.SimpleButton()
        Me.plGridSubtotal = New System.Windows.Forms.Panel()
        Me.lblRemoveReferral = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferral = New DevExpress.XtraEditors.TextEdit()
        Me.pnlHiddenItems = New DevExpress.XtraEditors.PanelControl()
        Me.btnAddon = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalesPerson = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSalesperson = New DevExpress.XtraEditors.TextEdit()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pnlPrice = New DevExpress.XtraEditors.PanelControl()
        Me.btnPrice = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlDiscount = New DevExpress.XtraEditors.PanelControl()
        Me.btnDiscount = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlPromotion = New DevExpress.XtraEditors.PanelControl()
        Me.btnPromotion = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlHold = New DevExpress.XtraEditors.PanelControl()
        Me.btnHold = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlRetrieve = New DevExpress.XtraEditors.PanelControl()
        Me.btnRetrieve = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlReprint = New DevExpress.XtraEditors.PanelControl()
        Me.btnReprint = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlUserLock2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnUserLock2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUserLock = New DevExpress.XtraEditors.SimpleButton()
        Me.BSSysSetting = New System.Windows.Forms.BindingSource(Me.components)
        Me.SysSettingTableAdapter = New TouchFNB.FNBDataSetTableAdapters.SysSettingTableAdapter()
        Me.TimerDisplayDateTIm = New System.Windows.Forms.Timer(Me.components)
        Me.ScrollingNews1 = New ScrollingNews()
        Me.BSAccsMCheck = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSMCheckTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSMCheckTableAdapter()
        Me.BSAccsDCheck = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcCSDCheckTableAdapter = New TouchFNB.FNBDataSetTableAdapters.AcCSDCheckTableAdapter()
        Me.TimerClearMemory = New System.Windows.Forms.Timer(Me.components)
        Me.AcCIMTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCIMTableAdapter()
        Me.AcCIDTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.AcCIDTableAdapter()
        Me.TimerGST = New System.Windows.Forms.Timer(Me.components)
        Me.SysCompanyProfileTableAdapter1 = New TouchFNB.FNBDataSetTableAdapters.SysCompanyProfileTableAdapter()
        Me.auiMgrOnlineOrder = New DevExpress.Utils.VisualEffects.AdornerUIManager(Me.components)
        Me.badgeOnlineOrder = New DevExpress.Utils.VisualEffects.Badge()
        Me.fswOnlineOrder = New System.IO.FileSystemWatcher()
        Me.TimerLogout = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.FlowLayoutPanel6.SuspendLayout()
        CType(Me.BSAccsm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FNBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.BSAccsD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plQty.SuspendLayout()
        Me.plMainButtonScan.SuspendLayout()
        CType(Me.TCSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TCSales.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.plMainButton.SuspendLayout()
        CType(Me.pnlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItem1.SuspendLayout()
        CType(Me.PanelControl41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl41.SuspendLayout()
        CType(Me.PanelControl42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl42.SuspendLayout()
        CType(Me.PanelControl43, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl43.SuspendLayout()
        CType(Me.PanelControl44, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl44.SuspendLayout()
        CType(Me.PanelControl45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl45.SuspendLayout()
        CType(Me.PanelControl46, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl46.SuspendLayout()
        CType(Me.PanelControl47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl47.SuspendLayout()
        CType(Me.PanelControl48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl48.SuspendLayout()
        Me.PlAddonUp.SuspendLayout()
        CType(Me.PanelControl49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl49.SuspendLayout()
        CType(Me.pnlOOS8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS8.SuspendLayout()
        CType(Me.PanelControl50, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl50.SuspendLayout()
        CType(Me.pnlOOS7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS7.SuspendLayout()
        CType(Me.PanelControl51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl51.SuspendLayout()
        CType(Me.pnlOOS6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS6.SuspendLayout()
        CType(Me.PanelControl52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl52.SuspendLayout()
        CType(Me.pnlOOS5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS5.SuspendLayout()
        CType(Me.PanelControl53, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl53.SuspendLayout()
        CType(Me.pnlOOS4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS4.SuspendLayout()
        CType(Me.PanelControl54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl54.SuspendLayout()
        CType(Me.pnlOOS3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS3.SuspendLayout()
        CType(Me.PanelControl55, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl55.SuspendLayout()
        CType(Me.pnlOOS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS2.SuspendLayout()
        CType(Me.PanelControl56, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl56.SuspendLayout()
        CType(Me.pnlOOS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS1.SuspendLayout()
        CType(Me.pnlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItem2.SuspendLayout()
        CType(Me.PanelControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl25.SuspendLayout()
        CType(Me.PanelControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl26.SuspendLayout()
        CType(Me.PanelControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl27.SuspendLayout()
        CType(Me.PanelControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl28.SuspendLayout()
        CType(Me.PanelControl29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl29.SuspendLayout()
        CType(Me.PanelControl30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl30.SuspendLayout()
        CType(Me.PanelControl31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl31.SuspendLayout()
        CType(Me.PanelControl32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl33.SuspendLayout()
        CType(Me.pnlOOS16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS16.SuspendLayout()
        CType(Me.PanelControl34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl34.SuspendLayout()
        CType(Me.pnlOOS15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS15.SuspendLayout()
        CType(Me.PanelControl35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl35.SuspendLayout()
        CType(Me.pnlOOS14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS14.SuspendLayout()
        CType(Me.PanelControl36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl36.SuspendLayout()
        CType(Me.pnlOOS13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS13.SuspendLayout()
        CType(Me.PanelControl37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl37.SuspendLayout()
        CType(Me.pnlOOS12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS12.SuspendLayout()
        CType(Me.PanelControl38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl38.SuspendLayout()
        CType(Me.pnlOOS11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS11.SuspendLayout()
        CType(Me.PanelControl39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl39.SuspendLayout()
        CType(Me.pnlOOS10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS10.SuspendLayout()
        CType(Me.PanelControl40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl40.SuspendLayout()
        CType(Me.pnlOOS9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS9.SuspendLayout()
        CType(Me.pnlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItem3.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.PanelControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl12.SuspendLayout()
        CType(Me.PanelControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl14.SuspendLayout()
        CType(Me.PanelControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl16.SuspendLayout()
        CType(Me.PanelControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl18.SuspendLayout()
        CType(Me.PanelControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl20.SuspendLayout()
        CType(Me.PanelControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl22.SuspendLayout()
        CType(Me.PanelControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl24.SuspendLayout()
        CType(Me.PanelControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl23.SuspendLayout()
        CType(Me.pnlOOS24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS24.SuspendLayout()
        CType(Me.PanelControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl21.SuspendLayout()
        CType(Me.pnlOOS23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS23.SuspendLayout()
        CType(Me.PanelControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl19.SuspendLayout()
        CType(Me.pnlOOS22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS22.SuspendLayout()
        CType(Me.PanelControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl17.SuspendLayout()
        CType(Me.pnlOOS21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS21.SuspendLayout()
        CType(Me.PanelControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl15.SuspendLayout()
        CType(Me.pnlOOS20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS20.SuspendLayout()
        CType(Me.PanelControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl13.SuspendLayout()
        CType(Me.pnlOOS19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS19.SuspendLayout()
        CType(Me.PanelControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl10.SuspendLayout()
        CType(Me.pnlOOS18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS18.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.pnlOOS17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOS17.SuspendLayout()
        CType(Me.pnlCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCategory.SuspendLayout()
        CType(Me.PanelControl66, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl66.SuspendLayout()
        CType(Me.PanelControl64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl64.SuspendLayout()
        CType(Me.PanelControl63, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl63.SuspendLayout()
        CType(Me.PanelControl62, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl62.SuspendLayout()
        CType(Me.PanelControl61, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl61.SuspendLayout()
        CType(Me.PanelControl60, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl60.SuspendLayout()
        CType(Me.PanelControl59, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl59.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl58.SuspendLayout()
        CType(Me.PanelControl57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl57.SuspendLayout()
        CType(Me.PnlMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMenu.SuspendLayout()
        CType(Me.SeparatorControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel4.SuspendLayout()
        CType(Me.pnlCustomMod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCustomMod.SuspendLayout()
        CType(Me.txtCustomModifier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlModifierButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlModifierButtons.SuspendLayout()
        CType(Me.PanelControl162, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl162.SuspendLayout()
        CType(Me.PanelControl163, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl163.SuspendLayout()
        CType(Me.PanelControl164, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl164.SuspendLayout()
        CType(Me.PanelControl165, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl165.SuspendLayout()
        CType(Me.PanelControl166, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl166.SuspendLayout()
        CType(Me.PanelControl167, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl167.SuspendLayout()
        CType(Me.PanelControl168, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl168.SuspendLayout()
        CType(Me.PanelControl169, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl169.SuspendLayout()
        CType(Me.PanelControl170, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl170.SuspendLayout()
        CType(Me.PanelControl171, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl171.SuspendLayout()
        CType(Me.PanelControl172, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl172.SuspendLayout()
        CType(Me.PanelControl143, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl143.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PanelControl144, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl144.SuspendLayout()
        CType(Me.pnlOOSMD33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD33.SuspendLayout()
        CType(Me.PanelControl146, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl146.SuspendLayout()
        CType(Me.pnlOOSMD29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD29.SuspendLayout()
        CType(Me.PanelControl148, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl148.SuspendLayout()
        CType(Me.pnlOOSMD25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD25.SuspendLayout()
        CType(Me.PanelControl150, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl150.SuspendLayout()
        CType(Me.pnlOOSMD21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD21.SuspendLayout()
        CType(Me.PanelControl152, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl152.SuspendLayout()
        CType(Me.pnlOOSMD17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD17.SuspendLayout()
        CType(Me.PanelControl154, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl154.SuspendLayout()
        CType(Me.pnlOOSMD13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD13.SuspendLayout()
        CType(Me.PanelControl156, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl156.SuspendLayout()
        CType(Me.pnlOOSMD9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD9.SuspendLayout()
        CType(Me.PanelControl158, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl158.SuspendLayout()
        CType(Me.pnlOOSMD5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD5.SuspendLayout()
        CType(Me.PanelControl160, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl160.SuspendLayout()
        CType(Me.pnlOOSMD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD1.SuspendLayout()
        CType(Me.PanelControl124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl124.SuspendLayout()
        CType(Me.PanelControl125, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl125.SuspendLayout()
        CType(Me.pnlOOSMD34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD34.SuspendLayout()
        CType(Me.PanelControl127, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl127.SuspendLayout()
        CType(Me.pnlOOSMD30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD30.SuspendLayout()
        CType(Me.PanelControl129, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl129.SuspendLayout()
        CType(Me.pnlOOSMD26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD26.SuspendLayout()
        CType(Me.PanelControl131, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl131.SuspendLayout()
        CType(Me.pnlOOSMD22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD22.SuspendLayout()
        CType(Me.PanelControl133, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl133.SuspendLayout()
        CType(Me.pnlOOSMD18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD18.SuspendLayout()
        CType(Me.PanelControl135, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl135.SuspendLayout()
        CType(Me.pnlOOSMD14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD14.SuspendLayout()
        CType(Me.PanelControl137, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl137.SuspendLayout()
        CType(Me.pnlOOSMD10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD10.SuspendLayout()
        CType(Me.PanelControl139, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl139.SuspendLayout()
        CType(Me.pnlOOSMD6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD6.SuspendLayout()
        CType(Me.PanelControl141, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl141.SuspendLayout()
        CType(Me.pnlOOSMD2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD2.SuspendLayout()
        CType(Me.PanelControl89, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl89.SuspendLayout()
        CType(Me.PanelControl90, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl90.SuspendLayout()
        CType(Me.pnlOOSMD35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD35.SuspendLayout()
        CType(Me.PanelControl92, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl92.SuspendLayout()
        CType(Me.pnlOOSMD31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD31.SuspendLayout()
        CType(Me.PanelControl110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl110.SuspendLayout()
        CType(Me.pnlOOSMD27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD27.SuspendLayout()
        CType(Me.PanelControl112, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl112.SuspendLayout()
        CType(Me.pnlOOSMD23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD23.SuspendLayout()
        CType(Me.PanelControl114, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl114.SuspendLayout()
        CType(Me.pnlOOSMD19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD19.SuspendLayout()
        CType(Me.PanelControl116, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl116.SuspendLayout()
        CType(Me.pnlOOSMD15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD15.SuspendLayout()
        CType(Me.pnlMod11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMod11.SuspendLayout()
        CType(Me.pnlOOSMD11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD11.SuspendLayout()
        CType(Me.PanelControl120, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl120.SuspendLayout()
        CType(Me.pnlOOSMD7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD7.SuspendLayout()
        CType(Me.PanelControl122, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl122.SuspendLayout()
        CType(Me.pnlOOSMD3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD3.SuspendLayout()
        CType(Me.PanelControl85, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl85.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PanelControl87, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl87.SuspendLayout()
        CType(Me.pnlOOSMD36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD36.SuspendLayout()
        CType(Me.PanelControl108, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl108.SuspendLayout()
        CType(Me.pnlOOSMD32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD32.SuspendLayout()
        CType(Me.PanelControl94, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl94.SuspendLayout()
        CType(Me.pnlOOSMD28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD28.SuspendLayout()
        CType(Me.PanelControl96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl96.SuspendLayout()
        CType(Me.pnlOOSMD24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD24.SuspendLayout()
        CType(Me.PanelControl98, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl98.SuspendLayout()
        CType(Me.pnlOOSMD20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD20.SuspendLayout()
        CType(Me.PanelControl100, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl100.SuspendLayout()
        CType(Me.pnlOOSMD16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD16.SuspendLayout()
        CType(Me.PanelControl102, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl102.SuspendLayout()
        CType(Me.pnlOOSMD12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD12.SuspendLayout()
        CType(Me.PanelControl104, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl104.SuspendLayout()
        CType(Me.pnlOOSMD8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD8.SuspendLayout()
        CType(Me.PanelControl106, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl106.SuspendLayout()
        CType(Me.pnlOOSMD4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOOSMD4.SuspendLayout()
        Me.pnlModifierTop.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pnlUploadSale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUploadSale.SuspendLayout()
        CType(Me.pnlCloseShift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCloseShift.SuspendLayout()
        CType(Me.pnlOpenShift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOpenShift.SuspendLayout()
        CType(Me.pnlbtnMagentoProductBal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlbtnMagentoProductBal.SuspendLayout()
        CType(Me.pnlChangePassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChangePassword.SuspendLayout()
        CType(Me.pnlBIR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBIR.SuspendLayout()
        CType(Me.pnlLalamove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLalamove.SuspendLayout()
        CType(Me.pnlbtnOnlineOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlbtnOnlineOrder.SuspendLayout()
        CType(Me.pnlCashCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCashCount.SuspendLayout()
        CType(Me.pnlBackup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBackup.SuspendLayout()
        CType(Me.pnlSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetting.SuspendLayout()
        CType(Me.pnlBarcodeLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBarcodeLabel.SuspendLayout()
        CType(Me.pnlLogOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLogOut.SuspendLayout()
        CType(Me.pnlCloseCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCloseCounter.SuspendLayout()
        CType(Me.pnlOpenCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOpenCounter.SuspendLayout()
        CType(Me.pnlPreviewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPreviewReport.SuspendLayout()
        CType(Me.pnlCashInOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCashInOut.SuspendLayout()
        CType(Me.pnlEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEnquiry.SuspendLayout()
        CType(Me.pnlOpenDrawer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOpenDrawer.SuspendLayout()
        Me.tsSetting.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.plMainScan.SuspendLayout()
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.pnlProductContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProductContainer.SuspendLayout()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlProductSelected, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProductSelected.SuspendLayout()
        CType(Me.pnlItemInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItemInfo.SuspendLayout()
        CType(Me.PicItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel1.SuspendLayout()
        CType(Me.pnlMainCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMainCustomer.SuspendLayout()
        CType(Me.pnlPointRedemption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPointRedemption.SuspendLayout()
        CType(Me.pnlMemberEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMemberEnquiry.SuspendLayout()
        CType(Me.pnlUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUser.SuspendLayout()
        CType(Me.PanelControl76, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl76.SuspendLayout()
        CType(Me.PanelControl69, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl69.SuspendLayout()
        Me.tsFNB.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        Me.ToolStrip4.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gbLastTransaction.SuspendLayout()
        Me.plscrolltext.SuspendLayout()
        CType(Me.BSAccsMStaffMeal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAccsDStaffMeal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.plMainRight.SuspendLayout()
        Me.plRight.SuspendLayout()
        Me.plGrid.SuspendLayout()
        CType(Me.pnlScanItemNAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScanItemNAmount.SuspendLayout()
        CType(Me.pnlGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGridView.SuspendLayout()
        CType(Me.dgDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsGrid.SuspendLayout()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnDelete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTradeIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPayInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayInfo.SuspendLayout()
        CType(Me.pnlPayInfoLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayInfoLeft.SuspendLayout()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablePanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TablePanel2.SuspendLayout()
        CType(Me.pnlPayInfoRightContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayInfoRightContainer.SuspendLayout()
        CType(Me.pnlPayInfoRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayInfoRight.SuspendLayout()
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.plBarcode.SuspendLayout()
        Me.plleftBottom.SuspendLayout()
        Me.plGridSubtotal.SuspendLayout()
        CType(Me.txtReferral.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlHiddenItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHiddenItems.SuspendLayout()
        CType(Me.lblSalesperson.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.pnlPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPrice.SuspendLayout()
        CType(Me.pnlDiscount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDiscount.SuspendLayout()
        CType(Me.pnlPromotion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPromotion.SuspendLayout()
        CType(Me.pnlHold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHold.SuspendLayout()
        CType(Me.pnlRetrieve, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRetrieve.SuspendLayout()
        CType(Me.pnlReprint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReprint.SuspendLayout()
        CType(Me.pnlUserLock2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlUserLock2.SuspendLayout()
        CType(Me.BSSysSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAccsMCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSAccsDCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.auiMgrOnlineOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fswOnlineOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        SplashScreenManager1.ClosingDelay = 500
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents FlowLayoutPanel6 As FlowLayoutPanel
    Friend WithEvents btnSaleScreen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFastMenu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIncardCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMall As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSolvaDexTop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFunction As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSessionID As Label
    Friend WithEvents lblCashier As Label

    Friend WithEvents BSAccsm As BindingSource
    Friend WithEvents FNBDataSet As TouchFNB.FNBDataSet
    Friend WithEvents Label50 As Label
    Friend WithEvents lblDateTime As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ToolStrip2 As ToolStrip
    Friend WithEvents btnModifier1 As ToolStripButton
    Friend WithEvents BSAccsD As BindingSource
    Friend WithEvents Label24 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents plQty As Panel
    Friend WithEvents btnNegative As Button
    Friend WithEvents Button20 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents btnQty1 As Button
    Friend WithEvents btnQuantity As Button
    Friend WithEvents plMainButtonScan As Panel
    Friend WithEvents TCSales As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents plMainButton As Panel
    Friend WithEvents pnlItem1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl41 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl42 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl43 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl44 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl45 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl46 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl47 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl48 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PlAddonUp As Panel
    Friend WithEvents btnItemDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl49 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl50 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl51 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl52 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl53 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl54 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl55 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl56 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlItem2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl31 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl33 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl36 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl37 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl38 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl39 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl40 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlItem3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnItemUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOS17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblOOS17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnItem17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlCategory As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl66 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCatUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCatDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl64 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl63 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl62 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl61 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl60 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl59 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl58 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl57 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCat1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PnlMenu As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SeparatorControl8 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents tiFast As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents pnlCustomMod As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnModifierKeyboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCustomModifier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlModifierButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl162 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl163 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrpUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnModGrpDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl164 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl165 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl166 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl167 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl168 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl169 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl170 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl171 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl172 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnModGrp1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl143 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel6 As Panel
    Friend WithEvents btnModGroupNUmber As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnModDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl144 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD33 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod33 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl146 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD29 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod29 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl148 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD25 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl150 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD21 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl57 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl152 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD17 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl58 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl154 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD13 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl59 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl156 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl60 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl158 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl61 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl160 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl62 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl124 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel5 As Panel
    Friend WithEvents PanelControl125 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD34 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod34 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl127 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD30 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl129 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD26 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl47 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl131 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD22 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl133 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD18 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl49 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl135 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD14 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl137 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl139 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl141 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl89 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PanelControl90 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD35 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod35 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl92 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD31 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl110 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD27 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod27 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl112 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD23 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl114 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD19 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl116 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD15 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlMod11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD11 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl120 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl122 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl85 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel3 As Panel
    Friend WithEvents lblModPage As Label
    Friend WithEvents btnModUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl87 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD36 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod36 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl108 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD32 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod32 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl94 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD28 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod28 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl96 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD24 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl98 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD20 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl100 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD16 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl102 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD12 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl104 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl106 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlOOSMD4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMod4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlModifierTop As Panel
    Friend WithEvents btnCustomMod As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblModGrpPrinter As Label
    Friend WithEvents lblModGroup As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents tiModifier As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents pnlUploadSale As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUploadSale As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlCloseShift As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCloseShift As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlOpenShift As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOpenShift As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlbtnMagentoProductBal As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnMagentoProductBalanceBuffer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlChangePassword As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnChangePassword As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBIR As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBIR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlLalamove As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnHomeDeliveryService As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlbtnOnlineOrder As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSolvaDex As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOnlineOrder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlCashCount As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCashCount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBackup As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlSetting As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSetting As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlBarcodeLabel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnBarcodeLabel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlLogOut As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnLogOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlCloseCounter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCloseCounter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlOpenCounter As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOpenCounter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlPreviewReport As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPreviewReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlCashInOut As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCashInOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlEnquiry As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnEnquiry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlOpenDrawer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOpenDrawer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblOperations As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tsSetting As ToolStrip
    Friend WithEvents ToolStripLabel4 As ToolStripLabel
    Friend WithEvents btnCatPos As ToolStripButton
    Friend WithEvents btnProductPos As ToolStripButton
    Friend WithEvents btnItemPic As ToolStripButton
    Friend WithEvents btnItemModifier As ToolStripButton
    Friend WithEvents tiFunction As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents plMainScan As Panel
    Friend WithEvents btnStockLookup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As FlowLayoutPanel
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel5 As FlowLayoutPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBackSpace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlProductContainer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCoupon As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents pnlProductSelected As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlItemInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblPromotionType As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PicItem As PictureBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents SeparatorControl6 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents Label47 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents TablePanel1 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents Label16 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents tiBarcode As DevComponents.DotNetBar.TabItem
    Friend WithEvents pnlMainCustomer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnMainCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlPointRedemption As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPointRedemption As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlMemberEnquiry As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnMemberEnquiry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlUser As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUser As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl76 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnTimeAttendance As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl69 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnChangeMenu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tsFNB As ToolStrip
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents btnMifareBalance As ToolStripButton
    Friend WithEvents btnEISResubmit As ToolStripButton
    Friend WithEvents btnTouchNGO As ToolStripButton
    Friend WithEvents ToolStrip5 As ToolStrip
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents btnInCard As ToolStripButton
    Friend WithEvents ToolStrip4 As ToolStrip
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents btnHelp As ToolStripButton
    Friend WithEvents ToolStrip3 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents btnFassPay As ToolStripButton
    Friend WithEvents btnSwitchToBar As Button
    Friend WithEvents btnModifier As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label9 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents btnModifier2 As Button
    Friend WithEvents btnUndoAll As Button
    Friend WithEvents gbLastTransaction As GroupBox
    Friend WithEvents lblLastChange As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents lblLastTotal As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents btnSwitchToMain As Button
    Friend WithEvents txtMemberNo As Label
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents lblInCardId As Label
    Friend WithEvents lblIncard As Label
    Friend WithEvents lblcardName As Label
    Friend WithEvents lblSalesNo As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents lblBusinessDate As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents plscrolltext As Panel
    Friend WithEvents ScrollingNews2 As ScrollingNews
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents TimerDisplay As Timer
    Friend WithEvents StartTime As Timer
    Friend WithEvents AcCSMTableAdapter As FNBDataSetTableAdapters.AcCSMTableAdapter
    Friend WithEvents AcCSDTableAdapter As FNBDataSetTableAdapters.AcCSDTableAdapter
    Private WithEvents BSAccsMStaffMeal As BindingSource
    Private WithEvents AcCSMStaffMealTableAdapter As FNBDataSetTableAdapters.AcCSMStaffMealTableAdapter
    Private WithEvents BSAccsDStaffMeal As BindingSource
    Private WithEvents AcCSDStaffMealTableAdapter As FNBDataSetTableAdapters.AcCSDStaffMealTableAdapter
    Friend WithEvents plMainRight As Panel
    Friend WithEvents plRight As Panel
    Friend WithEvents plGrid As Panel
    Friend WithEvents pnlScanItemNAmount As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlGridView As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dgDetail As DevExpress.XtraGrid.GridControl
    Friend WithEvents cmsGrid As ContextMenuStrip
    Friend WithEvents SaveLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RestoreDefaultLayoutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdvBandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colDelete As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colBarCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStockID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents txtNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRecNo As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colItemAmount As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEditBy As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colEditDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colUOM As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colMinimumPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSmCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colVoidReason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colIsTradeIn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkTradeIn As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents chkType As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colDiscountWGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colItemTotalWGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colfGSTAmt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStockDescription As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStockDescription1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAcGstTaxCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiscPercent As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colUomQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDiscount As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPriceWGST As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colItemTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ001 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ001DiscPerQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ001PromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ002 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ002DiscPerQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ002PromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003BuyID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003DiscPerQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003PromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003GetID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ003PromoQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004FixDiscAmt As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004HighestPromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004PromoQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004Tier As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004TierPromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004TierDiscPerQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ004TierPromoQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005BuyID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005DiscPerQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005GetID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005PromoPrice As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ005PromoQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ006 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ006BuyID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ006GetID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZ006PromoQty As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents pnlPayInfo As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlPayInfoLeft As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SeparatorControl7 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl5 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents TablePanel2 As DevExpress.Utils.Layout.TablePanel
    Friend WithEvents Label45 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents pnlPayInfoRightContainer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents pnlPayInfoRight As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClearMallMember As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel7 As FlowLayoutPanel
    Friend WithEvents lblSalutation As Label
    Friend WithEvents plBarcode As Panel
    Friend WithEvents txtFastBarcode As TextBox
    Friend WithEvents btnBarCode As Button
    Friend WithEvents btnMainStockLookUp As Button
    Friend WithEvents plleftBottom As Panel
    Friend WithEvents btnOrderInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPayment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents plGridSubtotal As Panel
    Friend WithEvents lblRemoveReferral As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferral As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlHiddenItems As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAddon As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalesPerson As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSalesperson As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAmount As Label
    Friend WithEvents lblTotal As Label
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents pnlPrice As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPrice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlDiscount As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnDiscount As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlPromotion As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPromotion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlHold As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnHold As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlRetrieve As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRetrieve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlReprint As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnReprint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pnlUserLock2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnUserLock2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUserLock As DevExpress.XtraEditors.SimpleButton
    Private WithEvents BSSysSetting As BindingSource
    Private WithEvents SysSettingTableAdapter As FNBDataSetTableAdapters.SysSettingTableAdapter
    Friend WithEvents TimerDisplayDateTIm As Timer
    Friend WithEvents ScrollingNews1 As ScrollingNews
    Private WithEvents BSAccsMCheck As BindingSource
    Friend WithEvents AcCSMCheckTableAdapter As FNBDataSetTableAdapters.AcCSMCheckTableAdapter
    Private WithEvents BSAccsDCheck As BindingSource
    Friend WithEvents AcCSDCheckTableAdapter As FNBDataSetTableAdapters.AcCSDCheckTableAdapter
    Friend WithEvents TimerClearMemory As Timer
    Private WithEvents AcCIMTableAdapter1 As FNBDataSetTableAdapters.AcCIMTableAdapter
    Private WithEvents AcCIDTableAdapter1 As FNBDataSetTableAdapters.AcCIDTableAdapter
    Friend WithEvents TimerGST As Timer
    Private WithEvents SysCompanyProfileTableAdapter1 As FNBDataSetTableAdapters.SysCompanyProfileTableAdapter
    Friend WithEvents auiMgrOnlineOrder As DevExpress.Utils.VisualEffects.AdornerUIManager
    Private WithEvents badgeOnlineOrder As DevExpress.Utils.VisualEffects.Badge
    Friend WithEvents fswOnlineOrder As System.IO.FileSystemWatcher
    Friend WithEvents TimerLogout As Timer
End Class
