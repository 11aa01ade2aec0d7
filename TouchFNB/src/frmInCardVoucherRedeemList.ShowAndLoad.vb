' Sets up a voucher redeem list form whose logo depends on the system theme, and which loads
' voucher tables each time it loads. A show-only flag, read during Load, hides the apply and
' retype buttons; ViewOnly is set true on every load.
Partial Public Class frmInCardVoucherRedeemList
    Inherits System.Windows.Forms.Form

    Public sInCardPassword As String = ""
    Dim bShowOnly As Boolean = False
    Public bIsMainScreenCoupon As Boolean = False
    Public ViewOnly As Boolean = False

    Public Sub New()

        InitializeComponent()

        ' Themes other than these two keep the image set in the designer.
        If DefaultSetting.sSysTheme = "Big" Then
            Me.PictureBox2.BackgroundImage = My.Resources.BPOS_Incard_Logo
        ElseIf DefaultSetting.sSysTheme = "Caring" Then
            Me.PictureBox2.BackgroundImage = My.Resources.Regular_member_C_48x48
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Dispose()
    End Sub

    Public Sub ShowReDeem()
        FuncLib.ShowDialogWithSplash(frmInCardVoucherRedeem, Me)
    End Sub

    Public Sub ShowOnly()
        ' Load reads this flag, so the buttons are hidden only if it is set before the form loads.
        bShowOnly = True
        FuncLib.ShowDialogWithSplash(frmIncardCustomer, Me)
    End Sub

    Private Sub frmIncardRedeem_Load(sender As Object, e As EventArgs) Handles Me.Load
        ViewOnly = True
        Dim r As DataRow = DirectCast(frmMain.BSAccsm.Current, DataRowView).Row
        LoadVoucherTables()
        ' Both button sets are hidden so no apply or retype action is offered in show-only mode.
        If bShowOnly Then
            Me.btnApply.Visible = False
            Me.btnRetype.Visible = False
            Me.btnApply_bdc.Visible = False
            Me.btnRetype_bdc.Visible = False
        End If
    End Sub

End Class
