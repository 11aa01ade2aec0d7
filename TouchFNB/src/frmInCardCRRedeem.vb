Imports System.IO

''' <summary>
''' Pays part of the bill from the member's InCard prepaid credit. The server's reply is kept as
''' the document's "IncardPrepaidRedeem" result, so restoring an unfinished bill puts the payment
''' back without redeeming twice.
''' </summary>
Public Class frmInCardCRRedeem
    Public Sub New()
        InitializeComponent()
        If sSysTheme <> "Default" Then
            ThemeManager.ChangeTheme(sSysTheme, Me)
        End If
    End Sub

    Private Sub frmInCardCRRedeem_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The balance comes from the card shared through frmMain, and FormatNumber with 2 places
        ' shows 12.5 as 12.50.
        lblBalance.Text = "Credit Balance : " & FormatNumber(frmMain.NewSmartInCard.CardCreditBalance, 2)
    End Sub

    ''' <summary>Redeems the amount in txtRedeem, or reapplies a redemption already made.</summary>
    Public Function CreditRedeem() As Boolean
        Dim sDocumentNo As String = CType(frmMain.BSAccsm.Current, DataRowView).Row("DocumentNo").ToString
        ' The saved reply is keyed by the current bill's DocumentNo. Any result other than
        ' "NotFound" is a reply kept earlier, so the server call is skipped and that reply is
        ' applied again.
        Dim sResult As String = frmPayment.LoadSuccessResult(sDocumentNo, "IncardPrepaidRedeem")
        If sResult = "NotFound" Then
            sResult = New SmartIncardManager().TopDownCredit(frmMain.NewSmartInCard, sDocumentNo, Val(txtRedeem.Text), "2", frmPayment.sInCardPassword)
            ' An empty reply returns False before anything is stored, so the form stays open and
            ' OK can be pressed again.
            If sResult = "" Then Return False
            ' A status other than COMPLETE is shown by frmIncardProcess and is not stored, so the
            ' next try calls the server again.
            If ReadReply(sResult)("Status").ToString <> "COMPLETE" Then
                frmIncardProcess.Show()
                frmIncardProcess.lblfunction.Text = "Credit Redemption"
                frmIncardProcess.ProcessResult(sResult)
                Return False
            End If
            frmPayment.StoreSuccessResult(sDocumentNo, sResult, "IncardPrepaidRedeem")
        End If
        ' Both paths read the same reply, so the payment uses the server's Credit rather than the
        ' typed amount, and the shared card balance is updated from it.
        Dim reply As DataRow = ReadReply(sResult)
        frmMain.NewSmartInCard.CardCreditBalance = CDec(reply("CreditBalance"))
        frmInCardRedeem.AddInCardPayment("INCARDCR", CDec(reply("Credit")), reply("ApprovalNo").ToString)
        Return True
    End Function

    ''' <summary>
    ''' Takes the first row of the first table the XML yields; a reply with no rows makes Rows(0)
    ''' throw.
    ''' </summary>
    Private Function ReadReply(ByVal sXml As String) As DataRow
        Dim ds As New DataSet
        ds.ReadXml(New StringReader(sXml))
        Return ds.Tables(0).Rows(0)
    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' Val turns empty or non-numeric text into 0, so such input is ignored. The form closes
        ' only when CreditRedeem returns True.
        If Val(txtRedeem.Text) <= 0 Then Exit Sub
        If CreditRedeem() Then Me.Dispose()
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
