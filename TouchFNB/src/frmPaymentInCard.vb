Imports System.IO

''' <summary>
''' The InCard member steps Payment runs when the sale is saved: the sale upload, card renewal and
''' its void, and the voids of points and credits redeemed on a refunded receipt.
''' </summary>
Partial Public Class frmPayment

    ''' <summary>The first table of the InCard host's XML answer, or Nothing when it cannot be read.</summary>
    Private Shared Function ReadInCardResult(ByVal result As String) As DataRow
        Try
            Dim ds As New DataSet()
            ds.ReadXml(New StringReader(result))
            Return ds.Tables(0).Rows(0)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Shared Function IsInCardApproved(ByVal dr As DataRow) As Boolean
        Return dr IsNot Nothing AndAlso (dr("Status").ToString = "BALANCE" Or dr("Status").ToString = "COMPLETE")
    End Function

    ''' <summary>Logs in to the InCard host when there is no session yet; False when it still has none.</summary>
    Private Shared Function InCardSession(ByVal mngr As SmartIncardManager) As Boolean
        If frmMain.NewSmartInCard.SesCode = "" Then mngr.DoLogin(frmMain.NewSmartInCard)
        Return frmMain.NewSmartInCard.SesCode <> ""
    End Function

    ''' <summary>Uploads the sale (or refund) of the current bill, before it is saved, to the member's card.</summary>
    Private Sub IncardSales()
        InCardSalesUpload.IncardSales()
    End Sub

    Private Function InCardRenewal() As Boolean
        Try
            Dim mngr As New SmartIncardManager
            If Not InCardSession(mngr) Then Return False
            Dim iRenewYear As Integer = CInt(Val(frmInCardRenew.edtRenewYear.Text))
            Dim dr As DataRow = ReadInCardResult(mngr.RenewCard(frmMain.NewSmartInCard, sdocumentNo, iRenewYear))
            If Not IsInCardApproved(dr) Then Return False
            UpdateInCompleteRenewInCard(iRenewYear)
            Return True
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "InCardRenewal() - " & ex.Message)
            Return False
        End Try
    End Function

    Private Function InCardRenewalVoid(ByVal sRefundReceipt As String) As Boolean
        Try
            Dim mngr As New SmartIncardManager
            If Not InCardSession(mngr) Then Return False
            Dim dtRenew As DataTable = OpenSql("Select CardNo, RenewalYear, '' as ApprovalNo from AcInCardRenew where InvoiceNo = " & stQuotedStr(sRefundReceipt))
            If dtRenew.Rows.Count = 0 Then Return False
            Dim r As DataRow = dtRenew.Rows(0)
            Dim dr As DataRow = ReadInCardResult(mngr.RenewCardVoid(frmMain.NewSmartInCard, r("CardNo").ToString, sdocumentNo, r("ApprovalNo").ToString, CInt(r("RenewalYear"))))
            If Not IsInCardApproved(dr) Then Return False
            frmMain.bIsSmartInCardRenewRefund = False
            Return True
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "InCardRenewalVoid() - " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>Voids the points redeemed on the refunded receipt.</summary>
    Private Function IncardRefundPoint(ByVal sRefundReceipt As String) As Boolean
        Return VoidInCardRedemption(sRefundReceipt, "INCARD", True)
    End Function

    ''' <summary>Voids the credits redeemed on the refunded receipt.</summary>
    Private Function IncardRefundCredit(ByVal sRefundReceipt As String) As Boolean
        Return VoidInCardRedemption(sRefundReceipt, "INCARDCR", False)
    End Function

    Private Function VoidInCardRedemption(ByVal sRefundReceipt As String, ByVal sPaymentType As String, ByVal bPoints As Boolean) As Boolean
        Try
            Dim mngr As New SmartIncardManager
            If Not InCardSession(mngr) Then Return False
            Dim dtOrg As DataTable = OpenSql("Select a.CardNo, a.Amount, IsNull(b.InCardRedeemApprovalNo,'') as ApprovalNo from AcCSMPayment a, AcCSM b where a.DocumentNo = b.DocumentNo and a.DocumentNo = " & stQuotedStr(sRefundReceipt) & " and a.PaymentType = " & stQuotedStr(sPaymentType) & " and a.Amount <> 0")
            If dtOrg.Rows.Count = 0 Then Return False
            Dim r As DataRow = dtOrg.Rows(0)
            Dim result As String
            If bPoints Then
                result = mngr.RedeemPointVoid(frmMain.NewSmartInCard, r("CardNo").ToString, sdocumentNo, r("ApprovalNo").ToString, CDec(r("Amount")))
            Else
                result = mngr.TopDownCreditVoid(frmMain.NewSmartInCard, r("CardNo").ToString, sdocumentNo, r("ApprovalNo").ToString, CDec(r("Amount")))
            End If
            Dim dr As DataRow = ReadInCardResult(result)
            If IsInCardApproved(dr) Then Return True
            frmIncardProcess.Show()
            frmIncardProcess.ProcessResult(result)
            Return False
        Catch ex As Exception
            CatchError(99004, "Member Process Error", "VoidInCardRedemption() - " & ex.Message)
            Return False
        End Try
    End Function
End Class
