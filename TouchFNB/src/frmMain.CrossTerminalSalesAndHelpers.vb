' Extends the main sales form with helpers for loading sales from another terminal, holding a sale
' as a quotation before handing it to home delivery, and close-counter checks. For cross-terminal
' work, the five sale table adapters are pointed at a terminal's connection string, and
' ResetRetrieveTerminalSalesVariable clears the cross-terminal flag, connection string and payment
' table before switching back to the local connection. The two row-state helpers discard pending
' changes on the sale tables and re-mark every row as Added or Modified, so a later adapter update
' writes the whole document again. The nested home delivery class drives the form's own hold
' routine and then opens the delivery service selection. The payment link controller reports
' whether paid payment link records are still waiting to be processed.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Connection Set"
#End Region

#Region "Cross-Terminal Collection Sales"
#End Region

    ''' <summary>
    ''' The argument only repoints the adapters and is not stored in the form's field of the same
    ''' name, so callers set that field themselves.
    ''' </summary>
    Sub SetTerminalPOSConnectionString(sTerminalConnectionStr As String)
        AcCSMTableAdapter.Connection.ConnectionString = sTerminalConnectionStr
        AcCSDTableAdapter.Connection.ConnectionString = sTerminalConnectionStr
        TAAccsdStockRemark.Connection.ConnectionString = sTerminalConnectionStr
        TAAccsdSerial.Connection.ConnectionString = sTerminalConnectionStr
        TAAccsdPromotionType.Connection.ConnectionString = sTerminalConnectionStr
    End Sub

    ''' <summary>
    ''' AcceptChanges first makes every remaining row Unchanged and drops rows marked Deleted, so
    ''' those deletions are never sent. SetAdded then works on every row, so an adapter update
    ''' issues an insert for each one.
    ''' </summary>
    Private Sub SetDataRowState_Add()
        Try
            Me.FNBDataSet.AcCSM.AcceptChanges()
            Me.FNBDataSet.AcCSD.AcceptChanges()
            Me.FNBDataSet.AcCSDStockRemark.AcceptChanges()
            Me.FNBDataSet.AcCSDSerial.AcceptChanges()
            Me.FNBDataSet.AcCSDPromotionType.AcceptChanges()
            For Each dcCSM As DataRow In Me.FNBDataSet.AcCSM.Rows
                ' This reads as (RowState = Added) = False, which means "not already Added".
                If dcCSM.RowState = DataRowState.Added = False Then dcCSM.SetAdded()
            Next
            For Each dcCSD As DataRow In Me.FNBDataSet.AcCSD.Rows
                If dcCSD.RowState = DataRowState.Added = False Then dcCSD.SetAdded()
            Next
            For Each dcCSDSRNo As DataRow In Me.FNBDataSet.AcCSDStockRemark.Rows
                If dcCSDSRNo.RowState = DataRowState.Added = False Then dcCSDSRNo.SetAdded()
            Next
            For Each dcCSDSNo As DataRow In Me.FNBDataSet.AcCSDSerial.Rows
                If dcCSDSNo.RowState = DataRowState.Added = False Then dcCSDSNo.SetAdded()
            Next
            For Each dcCSDPrct As DataRow In Me.FNBDataSet.AcCSDPromotionType.Rows
                If dcCSDPrct.RowState = DataRowState.Added = False Then dcCSDPrct.SetAdded()
            Next
        Catch ex As Exception
            ' The error is reported through FuncLib.CatchError and not rethrown, so the caller
            ' carries on with whatever row states were set.
            FuncLib.CatchError(50018, "Error Set DataRow State(Add).", ex.Message)
        End Try
    End Sub
    Private Sub SetDataRowState_Modified() 'to update CSD.IsSentToKit
        Try
            Me.FNBDataSet.AcCSM.AcceptChanges()
            Me.FNBDataSet.AcCSD.AcceptChanges()
            Me.FNBDataSet.AcCSDStockRemark.AcceptChanges()
            Me.FNBDataSet.AcCSDSerial.AcceptChanges()
            Me.FNBDataSet.AcCSDPromotionType.AcceptChanges()
            ' As in the Add variant, SetModified only accepts Unchanged rows, which the
            ' AcceptChanges calls above guarantee.
            For Each dcCSM As DataRow In Me.FNBDataSet.AcCSM.Rows
                If dcCSM.RowState = DataRowState.Modified = False Then dcCSM.SetModified()
            Next
            For Each dcCSD As DataRow In Me.FNBDataSet.AcCSD.Rows
                If dcCSD.RowState = DataRowState.Modified = False Then dcCSD.SetModified()
            Next
            For Each dcCSDSRNo As DataRow In Me.FNBDataSet.AcCSDStockRemark.Rows
                If dcCSDSRNo.RowState = DataRowState.Modified = False Then dcCSDSRNo.SetModified()
            Next
            For Each dcCSDSNo As DataRow In Me.FNBDataSet.AcCSDSerial.Rows
                If dcCSDSNo.RowState = DataRowState.Modified = False Then dcCSDSNo.SetModified()
            Next
            For Each dcCSDPrct As DataRow In Me.FNBDataSet.AcCSDPromotionType.Rows
                If dcCSDPrct.RowState = DataRowState.Modified = False Then dcCSDPrct.SetModified()
            Next
        Catch ex As Exception
            FuncLib.CatchError(50018, "Error Set DataRow State(Modified).", ex.Message)
        End Try
    End Sub

    Public Sub ResetRetrieveTerminalSalesVariable()
        bIsCrossTerminalDocument = False
        sTerminalConnectionStr = String.Empty
        dtAcCSMPayment_Terminal.Clear()
        SetLocalPOSConnectionString()
    End Sub

#Region "Home Delivery Shortening"
    Public Class frmMain_HDS_OrderInfoProcess
        Public _frm As frmMain
        Public Sub New(frm As frmMain)
            _frm = frm
        End Sub

        ''' <summary>
        ''' A DataException raised by the validation steps stops the flow before the delivery popup
        ''' opens. Any other exception reaches the caller.
        ''' </summary>
        Sub DoHDSDeliveryShorteningProcess(sHoldDocNo As String)
            Try
                Dim sBackedupDocumentNo = SendDocumentToHoldSales(sHoldDocNo)
                SendDocumentNoToDelivery(sBackedupDocumentNo)
            Catch ex As DataException
                'Do nothing, just stop the process flow
            End Try
        End Sub
        Private Sub SendDocumentNoToDelivery(DocNo As String)
            Dim frmPDSS As New frmPopUpHomeDeliveryServiceSelection(DocNo)
            frmPDSS.ShowDialog()
        End Sub
        ''' <summary>
        ''' The current document number is read before SetDocumentNo runs, because the restore file
        ''' and the audit rows are keyed by that old number.
        ''' </summary>
        Private Function SendDocumentToHoldSales(sHoldDocNo As String) As String 'to return the quotation document number as the parameter to send to HDS
            Dim AcCSMr As DataRow = CType(_frm.BSAccsm.Current, DataRowView).Row
            ' Both checks throw before the timer is disabled, so a rejected sale leaves the form's
            ' timer running.
            If _frm.CheckModGroupAllItem() Then Throw New DataException("CheckModGroupAllItem() = True")
            If Not _frm.DoSerialNumberValidation() Then Throw New DataException("DoSerialNumberValidation(), Stock serial number is not valid")
            AcCSMr("IsQuotation") = "Y"
            _frm.Timer1.Enabled = False
            Dim sCurrentDocumentNo = AcCSMr("DocumentNo").ToString
            _frm.RemoveRestoreFile(sCurrentDocumentNo)
            _frm.CalDetail()
            Dim Dp As Decimal = AcCSMr("Deposit")
            _frm.SetDocumentNo("RN", 0)
            _frm.holdsales()
            ' Audit entries for the old number are moved to the hold number the caller passed in,
            ' so the trail follows the held document.
            FuncLib.ExecSQL("Update AcAuditTrack Set DocumentNo = " & FuncLib.stQuotedStr(sHoldDocNo) & " Where DocumentNo=" & FuncLib.stQuotedStr(sCurrentDocumentNo)) '2023-05-27

            _frm.btnModifier.Text = "2"
            _frm.btnCatUp_Click(Nothing, Nothing)

            If _frm.TCSales.SelectedTabIndex = 3 Then _frm.btnModiferClose_Click(Nothing, Nothing)
            FuncLib.CustomerDisplay(DefaultSetting.sDisplay1, DefaultSetting.sDisplay2)

            ' In receipt printing mode 2, the print counter and header flag are reset, and paper
            ' is fed and cut only when sIsScanPrintCut is "Y".
            If DefaultSetting.iReceiptPrinting = 2 Then
                _frm.iPrintCount = 0
                _frm.sIsPrintHeader = "Y"

                If DefaultSetting.sIsScanPrintCut = "Y" Then
                    RawPrinter.FeedPaper()
                    RawPrinter.CutPaper()
                End If
            End If
            _frm.Timer1.Enabled = True
            ' The form's sHoldDocNo field is returned, not the parameter; it is read after
            ' holdsales has run.
            Return _frm.sHoldDocNo
        End Function


    End Class
#End Region

#Region "CloseCounter, Check Razer PaymentLink"
    ''' <summary>
    ''' The scan stops at the first live detail row flagged "Y". Deleted rows are skipped because
    ''' reading their fields raises an exception.
    ''' </summary>
    Function CheckPoisonCCategory_EnableCheckMemberInfo() As Boolean
        Dim bEnableCheckMember As Boolean = False
        For Each rowAcCSD As DataRow In FNBDataSet.AcCSD.Rows
            If rowAcCSD.RowState = DataRowState.Deleted Then Continue For
            If rowAcCSD("IsEnableReminderForPOS").ToString = "Y" Then
                bEnableCheckMember = True
                Exit For
            End If
        Next
        Return bEnableCheckMember
    End Function


    Public Class frmMain_CloseCounterCheck_RazerPaymentLink_Controller
        ''' <summary>
        ''' A Nothing result counts as "nothing pending". Otherwise, any record with status "00"
        ''' makes this True.
        ''' </summary>
        Public Function HasPaidPaymentLinkNotProcessFromGalsaro() As Boolean
            Dim RetrieveHelper As New frmRetrieve_DirectPaymentLinkHelper
            Dim RazerCBs = RetrieveHelper.FetchOpenSalesWithDPLGalsaroRecords
            If RazerCBs Is Nothing Then Return False
            Return RazerCBs.Where(Function(cb) cb.status = "00").Count > 0
        End Function

        ''' <summary>
        ''' PaymentStatus counts as paid when it is "00" or "PAID" in any letter case, for example
        ''' "Paid".
        ''' </summary>
        Public Function HasPaidPaymentLinkNotProcessInLocal() As Boolean
            Dim RetrieveHelper As New frmRetrieve_DirectPaymentLinkHelper
            Dim RazerCBs = RetrieveHelper.FetchOpenSalesWithLocalCSMRecords
            Return RazerCBs.Where(Function(cb) cb.PaymentStatus = "00" Or cb.PaymentStatus.ToUpper = "PAID").Count > 0
        End Function

    End Class
#End Region


End Class
