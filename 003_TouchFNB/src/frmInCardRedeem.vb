Imports System.IO

''' <summary>
''' Pays part of the bill with the InCard member's points. The member's PIN is asked for, the host
''' redeems the amount, and the approved redemption becomes an INCARD payment line on frmPayment.
''' The host's answer is kept in the bill's restore folder first, so PointRedeem can add the line
''' again after a crash.
''' </summary>
Public Class frmInCardRedeem
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As New Panel With {.Dock = DockStyle.Top, .Height = 60}
    Friend WithEvents PictureBox1 As New PictureBox With {.Dock = DockStyle.Left, .Width = 120, .BackgroundImageLayout = ImageLayout.Zoom}
    Friend WithEvents lblInfo As New Label With {.Dock = DockStyle.Fill, .Font = New Font("Tahoma", 11), .TextAlign = ContentAlignment.MiddleLeft}
    Friend WithEvents Panel3 As New Panel With {.Dock = DockStyle.Fill}
    Friend WithEvents txtRedeem As New TextBox With {.Left = 20, .Top = 20, .Width = 260, .Font = New Font("Tahoma", 14)}
    Friend WithEvents btnOk As New DevExpress.XtraEditors.SimpleButton With {.Text = "OK", .Left = 20, .Top = 70, .Width = 80, .Height = 40}
    Friend WithEvents btnBackspace As New DevExpress.XtraEditors.SimpleButton With {.Text = "<-", .Left = 110, .Top = 70, .Width = 80, .Height = 40}
    Friend WithEvents btnClear As New DevExpress.XtraEditors.SimpleButton With {.Text = "Clear", .Left = 200, .Top = 70, .Width = 80, .Height = 40}

    ''' <summary>Payment type of the line, and the name the host's answer is kept under.</summary>
    Protected PaymentType As String = "INCARD"
    Protected ResultName As String = "IncardPointRedeem"

    Public Sub New()
        Name = "frmInCardRedeem"
        Text = "INCard Point Redemption"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(300, 190)
        Panel1.Controls.AddRange(New Control() {lblInfo, PictureBox1})
        Panel3.Controls.AddRange(New Control() {txtRedeem, btnOk, btnBackspace, btnClear})
        Controls.AddRange(New Control() {Panel3, Panel1})
    End Sub

    Private Sub frmInCardRedeem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If DefaultSetting.sSysTheme <> "Default" Then ThemeManager.ChangeTheme(DefaultSetting.sSysTheme, Me)
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        lblInfo.Text = "Member: " & drAcsm("InCardNo").ToString
        txtRedeem.Text = frmPayment.txtPaymentAmount.Text
        txtRedeem.Focus()
    End Sub

    ''' <summary>Asks the host to redeem; an approved answer is what PointRedeem and CreditRedeem read back.</summary>
    Protected Overridable Function RequestRedeem(mngr As SmartIncardManager, sDocNo As String, sPin As String, dAmount As Double) As String
        Return mngr.Redeem(frmMain.NewSmartInCard, sDocNo, sPin, dAmount, "2")
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim dAmount As Decimal
        If Not Decimal.TryParse(txtRedeem.Text, dAmount) OrElse dAmount <= 0 Then
            FuncLib.ShowWaitDialog("Please key in the Redeem Amount.", True, "")
            Exit Sub
        End If
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim mngr As New SmartIncardManager
        If frmMain.NewSmartInCard.SesCode = "" Then mngr.DoLogin(frmMain.NewSmartInCard)
        frmMain.NewSmartInCard.CardNo = drAcsm("InCardNo").ToString
        If frmPayment.sInCardPassword = "" Then
            Dim pin As New frmInCardPassword
            pin.ShowPaymentIncardPassword(frmPayment)
        End If
        If frmPayment.sInCardPassword = "" Then Exit Sub
        Dim result As String = RequestRedeem(mngr, drAcsm("DocumentNo").ToString, frmPayment.sInCardPassword, CDbl(dAmount))
        Dim answer As DataRow = ReadAnswer(result)
        If answer Is Nothing OrElse Not (answer("Status").ToString = "BALANCE" Or answer("Status").ToString = "COMPLETE") Then
            frmPayment.sInCardPassword = ""
            frmIncardProcess.Show()
            frmIncardProcess.lblfunction.Text = Text
            frmIncardProcess.ProcessResult(result)
            Exit Sub
        End If
        frmPayment.StoreSuccessResult(drAcsm("DocumentNo").ToString, result & vbLf & dAmount.ToString, ResultName)
        AddRedeemLine()
        Close()
    End Sub

    ''' <summary>Adds the payment line of the kept, approved redemption unless the bill already has it.</summary>
    Protected Sub AddRedeemLine()
        Dim drAcsm As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        Dim sDocNo As String = drAcsm("DocumentNo").ToString
        Dim kept As String = frmPayment.LoadSuccessResult(sDocNo, ResultName)
        If kept = "NotFound" Then Exit Sub
        If frmPayment.FNBDataSet.AcCSMPayment.Select("PaymentType = " & FuncLib.stQuotedStr(PaymentType)).Length > 0 Then Exit Sub
        Dim iSplit As Integer = kept.LastIndexOf(vbLf)
        Dim answer As DataRow = ReadAnswer(kept.Substring(0, iSplit))
        Dim dAmount As Decimal = CDec(kept.Substring(iSplit + 1))
        Dim dtPayment As DataTable = FuncLib.OpenSql("Select top 1 AcPaymentCode, AcPaymentDesc from AcPayment where PaymentType = " & FuncLib.stQuotedStr(PaymentType) & " and Active = 'Y'")
        Dim dr As DataRow = frmPayment.FNBDataSet.AcCSMPayment.NewRow
        dr("DocumentNo") = sDocNo
        dr("AcPaymentCode") = dtPayment.Rows(0)("AcPaymentCode")
        dr("AcPaymentDesc") = dtPayment.Rows(0)("AcPaymentDesc")
        dr("PaymentType") = PaymentType
        dr("Amount") = dAmount
        dr("CardNo") = drAcsm("InCardNo").ToString
        dr("ApprovalCode") = answer("ApprovalNo").ToString
        dr("DepositNo") = ""
        dr("CreateBy") = frmLogin.sCashier
        dr("Terminal") = DefaultSetting.sTerminal
        frmPayment.FNBDataSet.AcCSMPayment.Rows.Add(dr)
        drAcsm("InCardRedeemApprovalNo") = answer("ApprovalNo").ToString
        drAcsm("InCardRedeemAmount") = dAmount
        frmPayment.CalAcCSMPaymentAmount()
    End Sub

    ''' <summary>Adds the line of a point redemption the host approved before the payment screen was interrupted.</summary>
    Public Sub PointRedeem()
        AddRedeemLine()
    End Sub

    Private Shared Function ReadAnswer(ByVal result As String) As DataRow
        Try
            Dim ds As New DataSet()
            ds.ReadXml(New StringReader(result))
            Return ds.Tables(0).Rows(0)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub btnBackspace_Click(sender As Object, e As EventArgs) Handles btnBackspace.Click
        If txtRedeem.Text.Length > 0 Then txtRedeem.Text = txtRedeem.Text.Substring(0, txtRedeem.Text.Length - 1)
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        txtRedeem.Clear()
    End Sub
End Class
