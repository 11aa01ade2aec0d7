' Controls when the online-order list refreshes itself, and runs the driver-pickup, authentication
' and report-printing actions of the online order form. TimerRefresh runs only while the
' auto-refresh setting is "Y". TimerCheckSelectedRow pauses it whenever grid rows are selected or
' bIsUserActionInProgress is set. The action handlers stop it before their work and call
' ResumeTimerRefresh afterwards, so a refresh cannot reload the grid in the middle of an action.
' DoGetGivadoAuthentication keeps the access token and sets bIsAuthenticationSuccess, while
' DisableProcessButton clears that flag and disables the process buttons; the pickup flow checks a
' delivery order against the loaded AcCSMOnlineOrder table, takes unpaid orders through the main
' form's payment, then moves them to Shipping.
Imports System.Data.SqlClient

Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI


Imports RestSharp
Imports Newtonsoft.Json

Imports SmartO2OEComLibrary.LalamoveAPILibrary
Imports SmartO2OEComLibrary.LalamoveWebAPILibrary
Imports SmartO2OEComLibrary.LalamoveDeliveryLibrary
Imports SmartO2OEComLibrary.LalamoveWebAPILibrary.LalamoveWebAPIResult

Imports SmartO2OEComLibrary.GivadoAPILibrary
Imports SmartO2OEComLibrary.GivadoDeliveryLibrary

Imports SmartO2OEComLibrary.OpenAPILibrary
Imports SmartO2OEComLibrary.SharedModuleLibrary


Partial Public Class frmO2OEComOnlineOrder
    Inherits System.Windows.Forms.Form

#Region "Timer settings"
    ''' <summary>
    ''' Restarts the refresh timer only when auto refresh is "Y". Unlike SetTimerStart, it leaves
    ''' the buttons and the Enabled flag alone, which makes it the resume step after an action has
    ''' paused the timer.
    ''' </summary>
    Private Sub ResumeTimerRefresh()
        If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
            Me.TimerRefresh.Start()
        End If
    End Sub

    ''' <summary>
    ''' Applies the auto-refresh setting to the UI. With "Y", the auto button shows and the timer
    ''' starts. Any other value, including an empty one, shows the wait button and stops the timer.
    ''' </summary>
    Private Sub SetTimerStart()
        If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
            btnWaitRefresh.Visible = False
            btnAutoRefresh.Visible = True
            TimerRefresh.Enabled = True
            ' SetTimerSetting runs before Start, so whatever it configures is already in place for
            ' the first tick.
            SetTimerSetting()

            TimerRefresh.Start()
        Else
            btnWaitRefresh.Visible = True
            btnAutoRefresh.Visible = False
            TimerRefresh.Enabled = False

            TimerRefresh.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Both timers are stopped because TimerCheckSelectedRow is the one that restarts TimerRefresh;
    ''' stopping only the refresh would let it come back on the next check tick.
    ''' </summary>
    Private Sub btnStopTimer_Click(sender As Object, e As EventArgs) Handles btnStopTimer.Click
        TimerCheckSelectedRow.Stop()
        TimerRefresh.Stop()

    End Sub

    ''' <summary>
    ''' Starts both timers whatever the auto-refresh setting is, so TimerRefresh runs here even when
    ''' the setting is not "Y".
    ''' </summary>
    Private Sub btnStartTimer_Click(sender As Object, e As EventArgs) Handles btnStartTimer.Click
        TimerCheckSelectedRow.Start()
        TimerRefresh.Start()

    End Sub
#End Region

#Region "System Form Control"

    ''' <summary>
    ''' Hides the payment button on load and shows the Shipped Out and Undelivered tiles only when
    ''' the delivery app setting is "Y".
    ''' </summary>
    Private Sub frmGivadoOnlineOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnPayment.Visible = False

        If DefaultSetting.sIsEnableSolvaDexDeliveryApp = "Y" Then
            SmartO2OEComOnlineOrderList.TileBarItemD4ShippedOut.Visible = True
            SmartO2OEComOnlineOrderList.TileBarItemD6UnDelivered.Visible = True
        Else
            SmartO2OEComOnlineOrderList.TileBarItemD4ShippedOut.Visible = False
            SmartO2OEComOnlineOrderList.TileBarItemD6UnDelivered.Visible = False
        End If

    End Sub

#End Region


#Region "Givado API Functions Access"
    '========================================================

    Private Sub DoGetGivadoAuthentication(baseApiUrl As String, sAPIKey As String)

        ' getResult stays Nothing when either argument is empty or when the call throws, and the
        ' check after the Try handles both cases by disabling the process buttons.
        Dim givadoAPIManager As New GivadoAPIManager(baseApiUrl)
        Dim getResult As POST_ApiAuthentication_Result = Nothing

        Try
            ' The request is sent only when both the URL and the key are non-empty.
            If Not String.IsNullOrEmpty(baseApiUrl) And Not String.IsNullOrEmpty(sAPIKey) Then
                getResult = givadoAPIManager.GetAPIAuthentication(sAPIKey)
            End If

        Catch ex As System.Net.WebException
            'Network/site might be down, or AccessToken has expired (if use tokenId to get the result).
            Dim givadoException As GivadoException = GivadoException.GetInstance()

            ' Only WebException is caught here, so any other exception goes up to the caller
            ' without the buttons being disabled.
            Dim exMsg As String = givadoException.HandleExceptionMessage(ex)
            MessageBox.Show(exMsg, "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Error)

            MessageBox.Show("You might not able to process the online orders now!" & vbCrLf & _
                            "Please re-open the screen or try again later.", "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            '# Disable Pickup/Update Status/Payment button
            DisableProcessButton()

        End Try

        ' The WebException path also arrives here with getResult Nothing, so DisableProcessButton
        ' runs again. The extra warning appears only when a URL was given, so an empty URL fails
        ' with just the disabled buttons.
        If getResult Is Nothing Then
            If Not String.IsNullOrEmpty(baseApiUrl) And Not String.IsNullOrEmpty(baseApiUrl) Then
                MessageBox.Show("You might not able to process the online orders now!" & vbCrLf & _
                                "Please re-open the screen or try again later.", "Givado Authentication Error.", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

            '# Disable Pickup/Update Status/Payment button
            DisableProcessButton()
        Else
            ' bIsAuthenticationSuccess is set to True only here, after the token has been stored.
            WebAPIAccessToken = getResult.data.access_token.ToString
            bIsAuthenticationSuccess = True
        End If

    End Sub

    ''' <summary>
    ''' Disables the payment, update-status and driver-pickup buttons and clears
    ''' bIsAuthenticationSuccess, so the form records that orders cannot be processed.
    ''' </summary>
    Private Sub DisableProcessButton()
        btnPayment.Enabled = False
        btnUpdateStatus.Enabled = False
        btnDriverPickup.Enabled = False
        bIsAuthenticationSuccess = False

    End Sub

#End Region

#Region "Givado Tabbed Menu (Action)"

    ''' <summary>
    ''' Asks for a delivery order number and checks that it exists in the list and is not already
    ''' Shipping. It then filters the grid to that order, collects payment for each unpaid row, and
    ''' finally updates the order status to Shipping. A failed check or payment exits without the
    ''' status change.
    ''' </summary>
    Private Sub btnDriverPickup_Click(sender As Object, e As EventArgs) Handles btnDriverPickup.Click
        Dim sDocumentNo As String
        Dim bIsPickupSuccessfully As Boolean

        Dim sDeliveryOrderNo As String = String.Empty
        Dim sbMsg As New Text.StringBuilder
        Dim sbSql As New Text.StringBuilder

        ' The flag keeps TimerCheckSelectedRow from restarting the refresh while the pickup
        ' dialogs and payment run. The Finally block clears it and restarts TimerRefresh, when auto
        ' refresh is "Y", on every Exit Sub below as well.
        bIsUserActionInProgress = True
        TimerRefresh.Stop()

        Try
            Dim frmGivadoOnlineOrderDeliveryPickup As New frmGivadoOnlineOrderDeliveryPickup()
            frmGivadoOnlineOrderDeliveryPickup.ShowDialog()
            ' The number is read even when the dialog is cancelled, but it is used only after the
            ' OK check.
            sDeliveryOrderNo = frmGivadoOnlineOrderDeliveryPickup.DriverDeliveryOrderNo

            If frmGivadoOnlineOrderDeliveryPickup.DialogResult = DialogResult.OK Then
                Dim iExpressDeliveryCount As Integer = 0
                Dim iUpdateStatusCount As Integer = 0

                '#Check existing Delivery Order in List
                iExpressDeliveryCount = SmartO2OEComOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartO2OEComOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And DeliveryOrderNo='" & sDeliveryOrderNo & "'")
                ' Compute counts rows in the loaded DataSet, not in the database. For example, an
                ' order number that the current list has not loaded gives 0, and the pickup stops
                ' here.
                If iExpressDeliveryCount = 0 Then
                    sbMsg.Clear()
                    sbMsg.AppendLine("Delivery Order No " & sDeliveryOrderNo & " Not Found!")
                    sbMsg.AppendLine("Not Allowed to proceed!")
                    ShowTrxWarningDialog(sbMsg.ToString, True)
                    Exit Sub
                End If

                '#Check in Shipping
                iExpressDeliveryCount = SmartO2OEComOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartO2OEComOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And OrderStatus='" & SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString & "' And DeliveryOrderNo='" & sDeliveryOrderNo & "'")
                ' Any row of this order already in Shipping blocks the pickup, so a delivery order
                ' cannot be sent out a second time.
                If iExpressDeliveryCount > 0 Then
                    sbMsg.Clear()
                    sbMsg.AppendLine("Delivery Order " & sDeliveryOrderNo & " is already in previous Shipping!")
                    sbMsg.AppendLine("Not Allowed to proceed!")
                    ShowTrxWarningDialog(sbMsg.ToString, True)
                    Exit Sub
                End If

                '#Check in Ready to Ship
                iUpdateStatusCount = SmartO2OEComOnlineOrderList.FNBDataSet.Tables("AcCSMOnlineOrder").Compute("COUNT(OrderStatus)", "DeliveryType='" & SmartO2OEComOnlineOrderList.OrderTypeOption.ExpressDelivery.ToString & "' And OrderStatus='" & SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.ReadyToShip.ToString & "'And DeliveryOrderNo='" & sDeliveryOrderNo & "'")

                ' The Ready to Ship and then All clicks leave All as the last tile clicked before
                ' DoFilterOrderByDeliveryOrderNo narrows the grid. iUpdateStatusCount, the Ready
                ' to Ship row count for this order, is used only in the final memo.
                SmartO2OEComOnlineOrderList.TileBarItemD3ReadyToShip.PerformItemClick()
                SmartO2OEComOnlineOrderList.TileBarItemD1All.PerformItemClick()

                SmartO2OEComOnlineOrderList.DoFilterOrderByDeliveryOrderNo(sDeliveryOrderNo)

                '#Payment 
                SmartO2OEComOnlineOrderList.gvMaster.SelectAll()

                ' SelectAll has made every filtered row part of GetSelectedRows, so the loop
                ' visits each row of the delivery order. sbMsg now collects their document numbers
                ' for the memo.
                sbMsg.Clear()

                For Each onlinerow As Integer In SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows()
                    sDocumentNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(onlinerow, "DocumentNo").ToString()
                    sbMsg.AppendLine(sDocumentNo)

                    ' Only rows whose status, upper-cased, equals UNPAID go to payment; PAID or
                    ' any other value passes straight through.
                    If SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(onlinerow, "SolvaDexPaymentStatus").ToString.ToUpper = SolvaDexPaymentStatus.UNPAID.ToString Then
                        ShowTrxDialog(String.Format("This online order {0} is COD!" & vbCrLf & "Please complete payment before proceed Driver Pickup Collection.", sDocumentNo), True)

                        '# Go to Payment
                        If CheckUserAccess("10013") = False Then Exit Sub

                        ' This flag tells frmPayment that it is settling an online order. Both
                        ' flags are reset on each outcome below, so the next sale does not inherit
                        ' them.
                        My.Forms.frmPayment.bIsOnlineOrderDocument = True
                        GoToSales(sDocumentNo)
                        ' Payment runs through the main form's button. The outcome is read from
                        ' frmMain.bIsOnlineOrderPaymentComplete once the handler returns.
                        If bIsSalesLoaded Then My.Forms.frmMain.btnPayment_Click(My.Forms.frmMain.btnPayment, EventArgs.Empty)

                        ' When GoToSales did not load the sale, payment never runs and the flag
                        ' stays False, so control falls to the failure branch.
                        If My.Forms.frmMain.bIsOnlineOrderPaymentComplete = True Then
                            My.Forms.frmPayment.bIsOnlineOrderDocument = False
                            My.Forms.frmMain.bIsOnlineOrderPaymentComplete = False

                            bIsPickupSuccessfully = True

                            ' Quotes in the document number are doubled before the UPDATE is
                            ' built. sbSql is not cleared between rows, so with two COD rows the
                            ' second ExecSQL also re-runs the first row's UPDATE, which sets the
                            ' same value again.
                            sbSql.AppendLine("UPDATE AcCSM SET SolvaDexPaymentStatus = 'PAID' WHERE DocumentNo = '" & sDocumentNo.Replace("'", "''") & "' ")
                            If Not String.IsNullOrEmpty(sbSql.ToString) Then
                                ExecSQL(sbSql.ToString)
                            End If

                        Else
                            My.Forms.frmPayment.bIsOnlineOrderDocument = False
                            My.Forms.frmMain.bIsOnlineOrderPaymentComplete = False

                            bIsPickupSuccessfully = False

                            ShowTrxWarningDialog(String.Format("PAYMENT is NOT COMPLETED! " & vbCrLf & _
                                                               "Delivery Order {0} Pickup IS NOT ALLOWED!", sDeliveryOrderNo), True)


                            ' Leaving here skips the Shipping update. Rows already marked PAID in
                            ' the database stay paid, while the order keeps its current status.
                            Exit Sub
                        End If
                    End If

                Next

                ' This point is reached only when every UNPAID row in the filtered list was paid,
                ' or when there was none.
                UpdateOrderStatus_Delivery(SmartO2OEComOnlineOrderList.TileBarItemOption_Delivery.Shipping.ToString)

                ShowTrxMemoDialog("Delivery Order " & sDeliveryOrderNo & " is now ready for Driver Pickup." & _
                                  "(Total Order:" & iUpdateStatusCount.ToString & ")" & vbCrLf & sbMsg.ToString, True, False)


                ' Reloads the list after the status change; TimerRefresh itself is resumed in the
                ' Finally block.
                DoRefreshData()
            End If

        Finally
            ' Runs on success, on each Exit Sub and on an exception, so TimerCheckSelectedRow can
            ' take back control of the refresh.
            bIsUserActionInProgress = False
            ResumeTimerRefresh()
        End Try
    End Sub

#End Region

#Region "Print Tabbed Menu (Actions)"

    ''' <summary>
    ''' Each print handler pauses TimerRefresh around S2GoOrder so that a refresh cannot change the
    ''' selected rows while the reports are built. It then resumes the timer only under the
    ''' auto-refresh setting.
    ''' </summary>
    Private Sub btnOrderList_Design_Click(sender As Object, e As EventArgs) Handles btnOrderList_Design.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "ORDERLIST"
        S2GoOrder(sReportType, PrintType.Design)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnOrderList_Preview_Click(sender As Object, e As EventArgs) Handles btnOrderList_Preview.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "ORDERLIST"
        S2GoOrder(sReportType, PrintType.Preview)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnOrderList_Print_Click(sender As Object, e As EventArgs) Handles btnOrderList_Print.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "ORDERLIST"
        S2GoOrder(sReportType, PrintType.Print)
        ResumeTimerRefresh()
    End Sub

    ''' <summary>
    ''' Same pause-and-resume pattern, producing one picking list per selected document.
    ''' </summary>
    Private Sub btnPickingList_Design_Click(sender As Object, e As EventArgs) Handles btnPickingList_Design.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLIST"
        S2GoOrder(sReportType, PrintType.Design)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnPickingList_Preview_Click(sender As Object, e As EventArgs) Handles btnPickingList_Preview.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLIST"
        S2GoOrder(sReportType, PrintType.Preview)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnPickingList_Print_Click(sender As Object, e As EventArgs) Handles btnPickingList_Print.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLIST"
        S2GoOrder(sReportType, PrintType.Print)
        ResumeTimerRefresh()

    End Sub

    ''' <summary>
    ''' The summary variant sends all the selected documents to a single report instead of one
    ''' report per row.
    ''' </summary>
    Private Sub btnPrintPickingListSumm_Design_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Design.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLISTSUMM"
        S2GoOrder(sReportType, PrintType.Design)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnPrintPickingListSumm_Preview_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Preview.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLISTSUMM"
        S2GoOrder(sReportType, PrintType.Preview)
        ResumeTimerRefresh()

    End Sub

    Private Sub btnPrintPickingListSumm_Print_Click(sender As Object, e As EventArgs) Handles btnPrintPickingListSumm_Print.Click
        Dim sReportType As String

        TimerRefresh.Stop()
        sReportType = "PICKLISTSUMM"
        S2GoOrder(sReportType, PrintType.Print)
        ResumeTimerRefresh()

    End Sub

    ''' <summary>
    ''' Builds a stored-procedure call for the report type and passes it to GenerateReport, with
    ''' PrintType converted by CInt. PICKLISTSUMM joins the selected document numbers with commas
    ''' into one call; for example, rows A1 and A2 give the single argument stQuotedStr("A1,A2").
    ''' The other types make one report for each selected row, and an unknown type produces nothing.
    ''' </summary>
    Private Sub S2GoOrder(sReportType As String, PrintType As String)
        Dim SQL As String = ""
        Dim sSelectedDocument As String = ""

        If sReportType = "PICKLISTSUMM" Then
            Dim sDocumentNo As String = String.Empty
            Dim First As Boolean = True

            For Each onlinerow As Integer In SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows()
                If First = True Then
                    sDocumentNo = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(onlinerow, "DocumentNo")

                    First = False
                Else
                    sDocumentNo = sDocumentNo + "," + SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(onlinerow, "DocumentNo")
                End If
            Next

            ' With no selected rows the summary is skipped; in the per-row branch the loop simply
            ' runs zero times.
            If sDocumentNo = String.Empty Then
                Exit Sub
            End If

            SQL = "Exec pfRpSolvadexPickingListSummary " & stQuotedStr(sDocumentNo)
            GenerateReport(SQL, "SolvaDex", "S2GoPickListSummary.mrt", CInt(PrintType), "")
        Else
            For Each onlinerow As Integer In SmartO2OEComOnlineOrderList.gvMaster.GetSelectedRows()
                sSelectedDocument = SmartO2OEComOnlineOrderList.gvMaster.GetRowCellValue(onlinerow, "DocumentNo")

                If sReportType = "ORDERLIST" Then
                    SQL = "Exec pfRpSolvadexOrder " & stQuotedStr(sSelectedDocument)
                    GenerateReport(SQL, "SolvaDex", "S2GoOrder.mrt", CInt(PrintType), "")
                ElseIf sReportType = "PICKLIST" Then
                    SQL = "Exec pfRpSolvadexPickingList " & stQuotedStr(sSelectedDocument)
                    GenerateReport(SQL, "SolvaDex", "S2GoPickList.mrt", CInt(PrintType), "")
                ElseIf sReportType = "SHIPPINGLABEL" Then
                    SQL = "Exec pfRpSolvadexOrder " & stQuotedStr(sSelectedDocument)
                    GenerateReport(SQL, "SolvaDex", "S2GoShippingLabel.mrt", CInt(PrintType), "")
                End If
            Next
        End If
    End Sub


#End Region

#Region "Timer"
    ''' <summary>
    ''' Applies the pause rule. Any selected row or an action in progress stops TimerRefresh; with
    ''' neither, the refresh restarts when auto refresh is "Y". Selecting rows to print or process
    ''' therefore freezes the list until the selection is cleared.
    ''' </summary>
    Private Sub TimerCheckSelectedRow_Tick(sender As Object, e As EventArgs) Handles TimerCheckSelectedRow.Tick

        If SmartO2OEComOnlineOrderList.gvMaster.SelectedRowsCount >= 1 Or bIsUserActionInProgress = True Then
            TimerRefresh.Stop()
        Else
            If DefaultSetting.sSolvaDexIsAutoRefresh = "Y" Then
                TimerRefresh.Start()
            End If
        End If
    End Sub

#End Region

#Region "Incard Insert Record"
    ''' <summary>
    ''' Looks up a card number through SmartIncardManager. It logs in first when there is no session
    ''' code, and searches only if a session exists after that. When the response status is COMPLETE
    ''' and exactly one card with a number comes back, that member's details are copied into
    ''' frmMain.NewSmartInCard; zero or several matches insert nothing.
    ''' </summary>
    Private Sub InCardInsertMemberRecord(ByVal sInCardNo As String)
        Dim sService As New SmartIncardManager
        Dim sScard As New SmartIncard
        If My.Forms.frmMain.NewSmartInCard.SesCode = "" Then sService.DoLogin(My.Forms.frmMain.NewSmartInCard)
        Dim sResult As String
        If My.Forms.frmMain.NewSmartInCard.SesCode <> "" Then sResult = sService.MemberSearch(sInCardNo, "", "", 0, Nothing)

        If sResult <> "" Then
            ' The JSON response is mapped to INCardMember, and only its first CardMember entry is
            ' used below.
            Dim Data As SmartIncardManager.INCardMember = JsonConvert.DeserializeObject(Of SmartIncardManager.INCardMember)(sResult)

            If Data.Status = "COMPLETE" Then
                If Data.TotalCard = 1 Then
                    If Data.CardMember(0).CardNumber <> "" Then
                        My.Forms.frmMain.NewSmartInCard.InCardInsertMemberRecord(Data.CardMember(0).CardNumber,
                                                                       Data.CardMember(0).CardCustomerName,
                                                                       Data.CardMember(0).IDNo,
                                                                       Data.CardMember(0).Expiry,
                                                                       Data.CardMember(0).CardPackageID,
                                                                       Data.CardMember(0).MemberLvl,
                                                                       Data.CardMember(0).PriceLvl,
                                                                       Data.CardMember(0).CardType,
                                                                       Data.CardMember(0).StampEn,
                                                                       Data.CardMember(0).Addr1,
                                                                       Data.CardMember(0).Addr2,
                                                                       Data.CardMember(0).Poskod,
                                                                       Data.CardMember(0).City,
                                                                       Data.CardMember(0).State,
                                                                       Data.CardMember(0).RegDate,
                                                                       Data.CardMember(0).Mobile,
                                                                       Data.CardMember(0).HomeNo,
                                                                       Data.CardMember(0).MAPEn,
                                                                       Data.CardMember(0).LastName,
                                                                       Data.CardMember(0).Salutation)
                    End If
                End If
            End If
        End If
    End Sub
#End Region

End Class
