' Holds the payment form's state fields and public selection properties, applies a custom colour
' theme, and folds a bank charge into the net amount. Each property passes values straight to and
' from a backing field. The constructor builds the designer controls first and then themes them.
' CalcAfterBankCharge changes mNetAmount and then reruns the cash text-change handler, so the
' display is recalculated from the new total.
Imports DevExpress.XtraEditors
Imports TouchFNB.Promotion
Imports RevenueMonsterSDK
Imports System.Windows.Forms

Partial Public Class frmPayment
    Inherits System.Windows.Forms.Form

    Friend bReprint As Boolean = False
    Dim Report As New Stimulsoft.Report.StiReport
    Dim dtVoucher As DataTable = New DataTable
    Dim IsStaffmeal As Boolean = False
    ''' <summary>
    ''' Backing field for IsAllowCreditSales, which is off until a caller sets the property.
    ''' </summary>
    Private FIsAllowCreditSales As Boolean = False
    Private FIsCreditSalesDocument As Boolean = False
    Public bIsByPassIncardPin As Boolean = False
    Public CardName As String = String.Empty
    Public disPec As Decimal = 0.0
    Public curCardValue As Double = 0.0
    Public bIsOnlineOrderDocument As Boolean = False
    Public bIsPrintFassPay As Boolean = False
    Dim NewTouchNGO As New TOUCHNGO
    Public IsRefundfassPay As Boolean = False

    Public bIsRevenueRequestSuccess As Boolean = False
    ''' <summary>
    ''' The getter and setter copy the value with no checks, so an empty or null string is stored as
    ''' given; the properties below follow the same pattern.
    ''' </summary>
    Public Property SelectedPaymentType() As String
        Get
            Return FSelectedPaymentType
        End Get
        Set(ByVal value As String)
            FSelectedPaymentType = value
        End Set
    End Property
    Public Property SelectedPaymentValue() As Decimal
        Get
            Return FSelectedPaymentValue
        End Get
        Set(ByVal value As Decimal)
            FSelectedPaymentValue = value
        End Set
    End Property
    Public Property SelectedPaymentCode() As String
        Get
            Return FSelectedPaymentCode
        End Get
        Set(ByVal value As String)
            FSelectedPaymentCode = value
        End Set
    End Property
    Public Property SelectedIsForceBankName() As String
        Get
            Return FSelectedIsForceBankName
        End Get
        Set(ByVal value As String)
            FSelectedIsForceBankName = value
        End Set
    End Property
    Public Property SelectedIsForceCardNo() As String
        Get
            Return FSelectedIsForceCardNo
        End Get
        Set(ByVal value As String)
            FSelectedIsForceCardNo = value
        End Set
    End Property
    Public Property SelectedIsForceApprovalCode() As String
        Get
            Return FSelectedIsForceApprovalCode
        End Get
        Set(ByVal value As String)
            FSelectedIsForceApprovalCode = value
        End Set
    End Property
    ''' <summary>
    ''' Stored as a String rather than a Boolean, so callers compare its text.
    ''' </summary>
    Public Property IsEnableDeposit() As String
        Get
            Return FIsEnableDeposit
        End Get
        Set(ByVal value As String)
            FIsEnableDeposit = value
        End Set
    End Property

    Public Property IsAllowCreditSales() As Boolean
        Get
            Return FIsAllowCreditSales
        End Get
        Set(ByVal value As Boolean)
            FIsAllowCreditSales = value
        End Set
    End Property
    Public IsCardPayment As Boolean = False
    ''' <summary>
    ''' Adds the bank charge shown on the screen (txtBankCharges) to mNetAmount, then refreshes the
    ''' cash-dependent display. Both branches read it with CDec, so empty or non-numeric text raises
    ''' an exception instead of counting as zero.
    ''' </summary>
    Public Sub CalcAfterBankCharge()
        Dim _NetAmount As Decimal
        ' When sIsRoundCent is "Y", the sum is turned into a string and passed to
        ' FuncLib.stRoundCent. Otherwise the exact Decimal sum is used, for example a charge of
        ' 1.50 on 10.00 gives 11.50.
        If DefaultSetting.sIsRoundCent = "Y" Then
            _NetAmount = FuncLib.stRoundCent((CDec(txtBankCharges.Text) + mNetAmount).ToString())
        Else
            _NetAmount = CDec(txtBankCharges.Text) + mNetAmount
        End If
        ' mNetAmount is overwritten with the charged total, so calling this a second time adds the
        ' same charge again.
        mNetAmount = _NetAmount
        ' The handler is called with Nothing for both sender and event args so that its
        ' recalculation runs against the new mNetAmount. It must therefore not rely on either
        ' argument.
        txtCash_TextChanged(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Shared, so one flag is read and written by every frmPayment instance rather than kept per
    ''' form.
    ''' </summary>
    Public Shared Property IsFormOpened() As Boolean
        Get
            Return FIsFormOpened
        End Get
        Set(ByVal value As Boolean)
            FIsFormOpened = value
        End Set
    End Property
    Dim Promo As New MemberGroupPromotion
    Dim Promosetting As New PromotionSetting
    ''' <summary>
    ''' Each colour comes from ThemeLibrary.GetThemeColor by role: top panels, panel types 1, 3 and
    ''' 4, and action, cancel and normal buttons. This keeps the form in step with the rest of the
    ''' themed screens.
    ''' </summary>
    Public Sub LoadCustomTheme()
        pnlLeftTop.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlAutoClose.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        Panel10.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        gbCreditCard.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel13.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlInnerAutoClose.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)


        txtPaymentAmount.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)
        txtPaymentFilter.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType3)


        PanelControl3.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType4)
        btnPaymentOK2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnAdd.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)

        ' On these DevExpress buttons, Appearance.BackColor takes effect only when UseBackColor is
        ' True. Clearing the background image and resetting PaintStyle lets the theme colour show
        ' through.
        btnEnter.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnEnter.Appearance.Options.UseBackColor = True
        btnEnter.BackgroundImage = Nothing
        btnEnter.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

        btnCancel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
        btnPayDeposit.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        buttonClear.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        buttonClear.Appearance.Options.UseBackColor = True
        buttonClear.BackgroundImage = Nothing
        buttonClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        pnlPaymentTypeDeposit.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType4)
        ' The checked colour is the same PanelType4 used for pnlPaymentTypeDeposit, so the
        ' selected deposit option blends with its panel.
        rdDeposit.FlatAppearance.CheckedBackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType4)


    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Theming runs after InitializeComponent because it sets properties on controls that must
        ' already exist. With the "Default" theme, the designer's colours stay as they are.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
