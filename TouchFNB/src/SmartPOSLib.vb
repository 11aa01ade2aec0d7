''' <summary>
''' Holds the current bill's date, time, location and selected item number, and computes and
''' displays bill totals. CalculateBillAmountGross sums ItemTotal over live line-item rows. That
''' gross feeds RefreshDisplayNetAmount, which picks the matching rebate tier, deducts it, rounds
''' the net through FuncLib.stRoundCent, and writes the net, rebate and cent-balance labels.
''' ClearDisplayAmount resets the labels, and the BindingSource helpers remove or locate line items,
''' the latter by the ItemNo property.
''' </summary>
Public Class SmartPOSLib
    Private FDocumentDate As DateTime
    Public Property DocumentDate As DateTime
        Get
            Return FDocumentDate
        End Get
        Set(value As DateTime)
            FDocumentDate = value
        End Set
    End Property

    Private FDocumentTime As DateTime
    Public Property DocumentTime As DateTime
        Get
            Return FDocumentTime
        End Get
        Set(value As DateTime)
            FDocumentTime = value
        End Set
    End Property

    Private FAcLocationID As String
    Public Property AcLocationID As String
        Get
            Return FAcLocationID
        End Get
        Set(value As String)
            FAcLocationID = value
        End Set
    End Property

    Private FBillAmountGross As Decimal = 0.0
    Public Property BillAmountGross As Decimal
        Get
            Return FBillAmountGross
        End Get
        Set(value As Decimal)
            FBillAmountGross = value
        End Set
    End Property

    Private FBillAmountNet As Decimal
    Public Property BillAmountNet As Decimal
        Get
            Return FBillAmountNet
        End Get
        Set(value As Decimal)
            FBillAmountNet = value
        End Set
    End Property

    ''' <summary>
    ''' Starts at 1; HighlightCurrentItem searches the line items for this value.
    ''' </summary>
    Private FItemNo As Integer = 1
    Public Property ItemNo As Integer
        Get
            Return FItemNo
        End Get
        Set(value As Integer)
            Me.FItemNo = value
        End Set
    End Property

    Public Sub New()

    End Sub

    Public Function CalculateBillAmountGross(dtAcPOSCSD As DataTable) As Decimal
        Dim iTotal As Decimal = 0.0
        For Each oRows As DataRow In dtAcPOSCSD.Rows
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If oRows.RowState <> DataRowState.Deleted Then
                iTotal += Convert.ToDecimal(oRows("ItemTotal"))
            End If
        Next
        Return iTotal
    End Function

    Public Sub RefreshDisplayTotalAmount(oLabel As DevExpress.XtraEditors.LabelControl, dtAcPOSCSD As DataTable)
        oLabel.Text = Me.CalculateBillAmountGross(dtAcPOSCSD).ToString("N2")
    End Sub

    Public Sub RefreshDisplayNetAmount(oNet As DevExpress.XtraEditors.LabelControl, oRebate As DevExpress.XtraEditors.LabelControl, oCent As DevExpress.XtraEditors.LabelControl, dtRebate As DataTable, GrossAmount As Decimal)
        ' With no rebate table or no matching tier, the labels keep their previous text, so
        ' callers reset them with ClearDisplayAmount.
        If dtRebate IsNot Nothing AndAlso dtRebate.Rows.Count > 0 Then
            ' The tier range includes its lower bound and excludes its upper one: with tiers 0–100
            ' and 100–200, a gross of 100 matches only the second.
            Dim dsRebateCommand As New SmartPOSCommand("@GrossAmount#n >= BillAmountEffectiveFrom And @GrossAmount#n < BillAmountInvalidWhen")
            dsRebateCommand.SetParameter("GrossAmount", GrossAmount)


            Dim rebateRows() As DataRow = dtRebate.Select(dsRebateCommand.GenerateScript(dsRebateCommand.SQL))
            If rebateRows.Length > 0 Then
                Dim rebate As Decimal = 0.0
                Dim centbalance As Decimal = 0.0

                ' A percentage tier scales the gross, so 150 at 5 gives 7.5; other types use
                ' DiscountValue as a fixed amount. When several tiers match, the last one in
                ' Select order sets the rebate.
                For Each rRow As DataRow In rebateRows
                    If rRow("DiscountType").ToString = "P" Then
                        rebate = GrossAmount / 100 * rRow("DiscountValue")
                    Else
                        rebate = rRow("DiscountValue")
                    End If

                Next
                '↓↓↓Performance issue↓↓↓
                Dim dNetAmount As Double = GrossAmount - rebate.ToString("N2") '這样做的目的是为了，扣减Rebate也有小数点，是否有Cent Balance.
                Dim dResult As Double = FuncLib.stRoundCent(dNetAmount.ToString("N2"))

                ' The cent balance is the amount the cent rounding adds to or removes from the
                ' two-decimal net, computed as the rounded result minus the unrounded net.
                centbalance = dResult.ToString("N2") - (GrossAmount - rebate.ToString("N2"))
                oCent.Text = "Cent Balance: " & centbalance.ToString("N2")
                '↑↑↑Performance issue↑↑↑
                oRebate.Text = "Cash Rebate: " & rebate.ToString("N2")
                ' The net label repeats the computation behind dResult instead of reusing it.
                oNet.Text = FuncLib.stRoundCent((GrossAmount - rebate.ToString("N2")).ToString("N2")).ToString("N2")
            End If
        End If

    End Sub

    Public Sub ClearDisplayAmount(oTotal As DevExpress.XtraEditors.LabelControl, oNet As DevExpress.XtraEditors.LabelControl, oCent As DevExpress.XtraEditors.LabelControl, oRebate As DevExpress.XtraEditors.LabelControl)
        oTotal.Text = "0.00"
        oNet.Text = "0.00"
        oRebate.Text = "Cash Rebate: 0.00"
        oCent.Text = "Cent Balance: 0.00"
    End Sub

    Public Sub DeleteCurrentItem(bsAcPOSCSD As BindingSource)
        ' The guard skips removal when the list is empty.
        If bsAcPOSCSD.Count > 0 Then
            bsAcPOSCSD.RemoveCurrent()
        End If
    End Sub

    Public Sub HighlightCurrentItem(bsAcPOSCSD As BindingSource)
        ' Find returns the index of the first row whose ItemNo column equals the ItemNo property.
        bsAcPOSCSD.Position = bsAcPOSCSD.Find("ItemNo", ItemNo)
    End Sub

    Public Shared Function BooleanToStringYN(paramInput As Boolean) As String
        If paramInput = True Then
            Return "Y"
        Else
            Return "N"
        End If
    End Function

End Class
