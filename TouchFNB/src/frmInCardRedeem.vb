Imports Newtonsoft.Json.Linq

''' <summary>
''' Pays part of the bill with the member's InCard points. The server's reply is kept as the
''' document's "IncardPointRedeem" result, so restoring an unfinished bill puts the payment back
''' without redeeming twice.
''' </summary>
Public Class frmInCardRedeem
    Public Sub New()
        InitializeComponent()
        ' The theme is applied only when the system theme is not "Default"; otherwise the form
        ' keeps the look set in its designer.
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmInCardRedeem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The label shows the card number of the card held on frmMain.NewSmartInCard, which is the
        ' card the redemption is made against.
        lblBalance.Text = "Card No : " & frmMain.NewSmartInCard.CardNo
    End Sub

    ''' <summary>Redeems the points in txtRedeem, or reapplies a redemption already made.</summary>
    Public Function PointRedeem() As Boolean
        ' The document number of the bill currently selected on frmMain is the key for both the
        ' stored result and the redemption request.
        Dim sDocumentNo As String = CType(frmMain.BSAccsm.Current, DataRowView).Row("DocumentNo").ToString
        Dim sResult As String = frmPayment.LoadSuccessResult(sDocumentNo, "IncardPointRedeem")
        ' "NotFound" means no earlier successful redemption is stored for this bill, so only then
        ' is the server called.
        If sResult = "NotFound" Then
            ' Val turns non-numeric text into 0. btnOk_Click already refuses amounts of 0 or less
            ' before calling this.
            sResult = New SmartIncardManager().RedeemPoint(frmMain.NewSmartInCard, sDocumentNo, frmPayment.sInCardPassword, CDec(Val(txtRedeem.Text)))
            If sResult = "" Then Return False
            ' When the status is not COMPLETE, the reply is shown on frmIncardProcess and nothing
            ' is stored, so the next attempt calls the server again.
            If JObject.Parse(sResult)("Status").ToString <> "COMPLETE" Then
                frmIncardProcess.Show()
                frmIncardProcess.lblfunction.Text = "Point Redemption"
                frmIncardProcess.ProcessJsonResult(sResult)
                Return False
            End If
            ' The result is stored only after COMPLETE, so a later call for the same bill takes
            ' the stored path.
            frmPayment.StoreSuccessResult(sDocumentNo, sResult, "IncardPointRedeem")
        End If
        Dim reply As JObject = JObject.Parse(sResult)
        ' The amount and approval number come from the server reply, stored or new, and not from
        ' txtRedeem.
        AddInCardPayment("INCARD", CDec(reply("Amount")), reply("ApprovalNo").ToString)
        Return True
    End Function

    ''' <summary>Adds (once) the bill's payment line of the given InCard payment type.</summary>
    Friend Shared Sub AddInCardPayment(ByVal sPaymentType As String, ByVal dAmount As Decimal, ByVal sApprovalNo As String)
        Dim sDocumentNo As String = CType(frmMain.BSAccsm.Current, DataRowView).Row("DocumentNo").ToString
        ' If the payment table already has a line of this type, nothing is added, so reapplying a
        ' stored result never creates a second line.
        If frmPayment.FNBDataSet.AcCSMPayment.Select("PaymentType = " & stQuotedStr(sPaymentType)).Length > 0 Then Exit Sub
        ' The payment code and description are taken from the first active AcPayment row of the
        ' given type.
        Dim dtPayment As DataTable = OpenSql("Select top 1 * from AcPayment where PaymentType = " & stQuotedStr(sPaymentType) & " and Active = 'Y'")
        Dim dr As DataRow = frmPayment.FNBDataSet.AcCSMPayment.NewRow
        dr("DocumentNo") = sDocumentNo
        dr("AcPaymentCode") = dtPayment.Rows(0)("AcPaymentCode")
        dr("AcPaymentDesc") = dtPayment.Rows(0)("AcPaymentDesc")
        dr("PaymentType") = sPaymentType
        dr("Amount") = dAmount
        dr("ApprovalCode") = sApprovalNo
        dr("CardNo") = frmMain.NewSmartInCard.CardNo
        dr("CreateBy") = frmLogin.sCashier
        dr("Terminal") = sTerminal
        frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(dr)
        ' The payment totals are recalculated after the new line is added.
        frmPayment.CalAcCSMPaymentAmount()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Val(txtRedeem.Text) <= 0 Then Exit Sub
        ' The dialog is disposed only after a successful redemption, so after a failure the
        ' cashier can retry.
        If PointRedeem() Then Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Dispose()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtRedeem.Text = ""
    End Sub

    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        If txtRedeem.Text <> "" Then txtRedeem.Text = txtRedeem.Text.Substring(0, txtRedeem.Text.Length - 1)
    End Sub
End Class
