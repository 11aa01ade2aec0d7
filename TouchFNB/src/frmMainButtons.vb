''' <summary>
''' Holds one Boolean per main-screen button, fills those Booleans from the logged-in cashier's
''' database permissions, and applies them to the main form's controls. UserButtonVisibility is a
''' single shared object that owns a ButtonsManager, whose frmMainButtons instance holds the flags.
''' ReadUserButtonVisibilty sets each flag by calling IsAllow with a transaction code. IsAllow
''' queries the cashier's permission rows into a shared DataTable and looks up that code.
''' DoFormVisibility then copies the flags onto a frmMain's buttons and panels, so it reflects only
''' what the most recent read stored.
''' </summary>
Public Class frmMainButtons
    ''' <summary>
    ''' Each flag is written by ReadUserButtonVisibilty and read by DoFormVisibility; a flag that
    ''' neither method touches keeps whatever value the instance already has.
    ''' </summary>
    Property ButtonSellingPriceVisible As Boolean
    Property ButtonDiscountVisible As Boolean
    Property ButtonDeleteItemVisible As Boolean
    Property ButtonDeleteAllItemVisible As Boolean
    Property ButtonHoldSalesVisible As Boolean
    Property ButtonRetrieveSalesVisible As Boolean
    Property ButtonReprintReceiptVisible As Boolean
    Property ButtonFunctionViewVisible As Boolean
    Property ButtonChangeTableVisible As Boolean
    Property ButtonCustomerVisible As Boolean
    Property ButtonSalesPersonVisible As Boolean
    Property ButtonPaymentVisible As Boolean
    Property ButtonCashInOutVisible As Boolean
    Property ButtonCashCountVisible As Boolean
    Property ButtonReportVisible As Boolean
    Property ButtonEnquiryVisible As Boolean
    Property ButtonKickDrawerVisible As Boolean
    Property ButtonMaintenanceUserVisible As Boolean
    Property ButtonMaintenanceCustomerVisible As Boolean
    Property ButtonMaintenanceTableVisible As Boolean
    Property ButtonSystemSetupVisible As Boolean
    Property ButtonChangeMenuVisible As Boolean
    Property ButtonReservationVisible As Boolean
    Property ButtonMultiPrinterVisible As Boolean
    Property ButtonMaintenanceModifierVisible As Boolean
    Property ButtonItemModifierVisible As Boolean
    Property ButtonWaitingListVisible As Boolean
    Property ButtonRefundVisible As Boolean
    Property ButtonCancelItemTransactionVisible As Boolean
    Property ButtonTakeAwayButtonVisible As Boolean
    Property ButtonOutOfStockVisible As Boolean
    Property ButtonF10LookUpButtonVisible As Boolean
    Property ButtonStockLookUpButtonVisible As Boolean
    Property ButtonAddOnButtonVisible As Boolean
    Property ButtonTimeAttendanceButtonVisible As Boolean
    Property ButtonOpenCounterVisible As Boolean
    Property ButtonCloseCounterVisible As Boolean
    Property ButtonCreditControllerVisible As Boolean
    Property ButtonPurchaseHistoryVisible As Boolean
    Property ButtonBackupVisible As Boolean
    Property ButtonMifareBalanceVisible As Boolean
    Property ButtonPointRedemptionVisible As Boolean
    Property ButtonBIRVisible As Boolean
End Class

Public Class UserButtonVisibility
    ''' <summary>
    ''' Lazily created by Instance, so every caller shares one object and its ButtonsManager.
    ''' </summary>
    Private Shared FInstance As UserButtonVisibility
    Private FMyButtonManager As ButtonsManager
    ''' <summary>
    ''' Scratch table that IsAllow fills and filters; it is reused across every flag lookup within
    ''' one read.
    ''' </summary>
    Private FResultTable As DataTable

    ''' <summary>
    ''' Replacing the manager changes which flag set both the read and the apply methods use.
    ''' </summary>
    Public Property MyButtonManager As ButtonsManager
        Get
            Return FMyButtonManager
        End Get
        Set(value As ButtonsManager)
            FMyButtonManager = value
        End Set
    End Property

    ''' <summary>
    ''' Private, so a new object can only be created through Instance.
    ''' </summary>
    Private Sub New()
        FMyButtonManager = New ButtonsManager
    End Sub

    ''' <summary>
    ''' Creates the object on the first call and returns that same object on every later call.
    ''' </summary>
    Public Shared Function Instance() As UserButtonVisibility
        If FInstance Is Nothing Then
            FInstance = New UserButtonVisibility
        End If
        Return FInstance
    End Function

    ''' <summary>
    ''' UserID is not read; the cashier code passed to the database comes from frmLogin.sCashier
    ''' inside the query parameters.
    ''' </summary>
    Public Sub ReadUserButtonVisibilty(UserID As String)
        Dim sSQL As String

        FResultTable = New DataTable("Result")
        ' The left outer joins keep the cashier row even without a template, so that cashier
        ' yields one row with null IsAllow and TranID.
        sSQL = "Select b.IsAllow, c.TranID,c.TranCode " & _
                    "From acPersonal a " & _
                    "Left Outer Join AcPOSSysModuleButtonVisibilityTemplateD b On a.AcPOSSysModuleButtonVisibilityTemplateMID = b.AcPOSSysModuleButtonVisibilityTemplateMID " & _
                    "Left Outer Join SysModuleButtonVisibility c On b.TranID = c.TranID " & _
                    "Where a.code = @Code " & _
                    "Order By b.TranID"
        ' For User Maintenance Setting
        Dim da As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        ' Appending an empty string turns a Nothing cashier into an empty string before it is
        ' bound to @Code.
        da.SelectCommand.Parameters.AddWithValue("@Code", frmLogin.sCashier & "")
        da.Fill(FResultTable)
        ' The table is emptied after the fill, so the lookups below see only the rows that IsAllow
        ' loads itself.
        FResultTable.Clear()
        ' Codes are fixed per flag, and a code with no matching row gives False, so a cashier
        ' without a template sees every one of these flags set to False.
        With FMyButtonManager.MyfrmMainButtons
            .ButtonSellingPriceVisible = IsAllow(FResultTable, "10002")
            .ButtonDiscountVisible = IsAllow(FResultTable, "10003")
            .ButtonDeleteItemVisible = IsAllow(FResultTable, "10004")
            .ButtonDeleteAllItemVisible = IsAllow(FResultTable, "10005")
            .ButtonHoldSalesVisible = IsAllow(FResultTable, "10006")
            .ButtonRetrieveSalesVisible = IsAllow(FResultTable, "10007")
            .ButtonReprintReceiptVisible = IsAllow(FResultTable, "10008")
            .ButtonFunctionViewVisible = IsAllow(FResultTable, "10009")
            .ButtonCustomerVisible = IsAllow(FResultTable, "10011")
            .ButtonSalesPersonVisible = IsAllow(FResultTable, "10012")
            .ButtonPaymentVisible = IsAllow(FResultTable, "10013")
            .ButtonCashInOutVisible = IsAllow(FResultTable, "10015")
            .ButtonCashCountVisible = IsAllow(FResultTable, "10016")
            .ButtonReportVisible = IsAllow(FResultTable, "10017")
            .ButtonEnquiryVisible = IsAllow(FResultTable, "10019")
            .ButtonKickDrawerVisible = IsAllow(FResultTable, "10020")
            .ButtonMaintenanceUserVisible = IsAllow(FResultTable, "10021")
            .ButtonMaintenanceCustomerVisible = IsAllow(FResultTable, "10023")
            .ButtonSystemSetupVisible = IsAllow(FResultTable, "10025")
            .ButtonChangeMenuVisible = IsAllow(FResultTable, "10028")
            .ButtonCancelItemTransactionVisible = IsAllow(FResultTable, "10061")
            ' Both lookup flags use code 10113, so they are always equal after a read.
            .ButtonF10LookUpButtonVisible = IsAllow(FResultTable, "10113")
            .ButtonStockLookUpButtonVisible = IsAllow(FResultTable, "10113")
            .ButtonTimeAttendanceButtonVisible = IsAllow(FResultTable, "10115")
            .ButtonOpenCounterVisible = IsAllow(FResultTable, "10184")
            .ButtonCloseCounterVisible = IsAllow(FResultTable, "10185")
            .ButtonPurchaseHistoryVisible = IsAllow(FResultTable, "10222")
            .ButtonBackupVisible = IsAllow(FResultTable, "10230")
            .ButtonMifareBalanceVisible = IsAllow(FResultTable, "10231")
            .ButtonPointRedemptionVisible = IsAllow(FResultTable, "10237")
            .ButtonBIRVisible = IsAllow(FResultTable, "10264")
        End With
    End Sub

    ''' <summary>
    ''' Each call runs its own query, fills dtResult with the cashier's permission rows, and returns
    ''' True only when the first row whose TranID equals tranID has IsAllow equal to "Y".
    ''' </summary>
    Public Function IsAllow(dtResult As DataTable, tranID As String) As Boolean
        ' The True start value is always overwritten by one of the two branches below.
        Dim rVal As Boolean = True, sSQL As String
        Dim drFilter() As DataRow
        ' This query also returns the cashier code and template ID; filling them into a table that
        ' lacks those columns adds them to its schema.
        sSQL = "Select a.Code, a.AcPOSSysModuleButtonVisibilityTemplateMID , b.IsAllow, c.TranID,c.TranCode " & _
                    "From acPersonal a " & _
                    "Left Outer Join AcPOSSysModuleButtonVisibilityTemplateD b On a.AcPOSSysModuleButtonVisibilityTemplateMID = b.AcPOSSysModuleButtonVisibilityTemplateMID " & _
                    "Left Outer Join SysModuleButtonVisibility c On b.TranID = c.TranID " & _
                    "Where a.Code = @Code"

        Dim da As New SqlClient.SqlDataAdapter(sSQL, frmLogin.ConnectionString)
        da.SelectCommand.Parameters.AddWithValue("@Code", frmLogin.sCashier & "")
        ' Fill adds rows to whatever dtResult already holds, so repeated calls stack more rows
        ' into the same table.
        da.Fill(dtResult)
        da.Dispose()

        ' The expression compares TranID as a number; for example, tranID "10003" gives
        ' "TranID=10003", and rows with a null TranID never match.
        drFilter = dtResult.Select("TranID=" & tranID)
        If dtResult.Rows.Count > 0 AndAlso drFilter.Length > 0 Then
            drFilter = dtResult.Select("TranID=" & tranID)
            ' Any value other than exactly "Y", including a null IsAllow that becomes an empty
            ' string, gives False.
            rVal = drFilter(0).Item("IsAllow").ToString.Equals("Y")
        Else
            ' This branch covers an empty table and a code with no matching row, so a missing
            ' permission hides the button.
            rVal = False
        End If
        Return rVal
    End Function

    ''' <summary>
    ''' Call it after ReadUserButtonVisibilty; a form of any other type is left unchanged.
    ''' </summary>
    Public Sub DoFormVisibility(ByRef myForm As Form)
        If TypeOf myForm Is frmMain Then
            Dim myfrmMain = CType(myForm, frmMain)
            With myfrmMain
                ' Where a button has a companion panel, both take the same flag, so the panel
                ' shows only when the button does.
                .btnPrice.Visible = FMyButtonManager.MyfrmMainButtons.ButtonSellingPriceVisible
                .pnlPrice.Visible = FMyButtonManager.MyfrmMainButtons.ButtonSellingPriceVisible
                .btnDiscount.Visible = FMyButtonManager.MyfrmMainButtons.ButtonDiscountVisible
                .pnlDiscount.Visible = FMyButtonManager.MyfrmMainButtons.ButtonDiscountVisible
                .btnDelItem.Visible = FMyButtonManager.MyfrmMainButtons.ButtonDeleteItemVisible
                .btnDelAll.Visible = FMyButtonManager.MyfrmMainButtons.ButtonDeleteAllItemVisible
                .btnHold.Visible = FMyButtonManager.MyfrmMainButtons.ButtonHoldSalesVisible
                .pnlHold.Visible = FMyButtonManager.MyfrmMainButtons.ButtonHoldSalesVisible
                .btnRetrieve.Visible = FMyButtonManager.MyfrmMainButtons.ButtonRetrieveSalesVisible
                .pnlRetrieve.Visible = FMyButtonManager.MyfrmMainButtons.ButtonRetrieveSalesVisible
                .btnReprint.Visible = FMyButtonManager.MyfrmMainButtons.ButtonReprintReceiptVisible
                .pnlReprint.Visible = FMyButtonManager.MyfrmMainButtons.ButtonReprintReceiptVisible
                .btnFunction.Visible = FMyButtonManager.MyfrmMainButtons.ButtonFunctionViewVisible
                .btnSalesPerson.Visible = FMyButtonManager.MyfrmMainButtons.ButtonSalesPersonVisible
                .btnCustomer.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCustomerVisible
                .btnPayment.Visible = FMyButtonManager.MyfrmMainButtons.ButtonPaymentVisible
                .btnCashInOut.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCashInOutVisible
                .pnlCashInOut.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCashInOutVisible
                .btnCashCount.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCashCountVisible
                .pnlCashCount.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCashCountVisible
                .btnPreviewReport.Visible = FMyButtonManager.MyfrmMainButtons.ButtonReportVisible
                .pnlPreviewReport.Visible = FMyButtonManager.MyfrmMainButtons.ButtonReportVisible
                .btnEnquiry.Visible = FMyButtonManager.MyfrmMainButtons.ButtonEnquiryVisible
                .pnlEnquiry.Visible = FMyButtonManager.MyfrmMainButtons.ButtonEnquiryVisible
                .btnOpenDrawer.Visible = FMyButtonManager.MyfrmMainButtons.ButtonKickDrawerVisible
                .pnlOpenDrawer.Visible = FMyButtonManager.MyfrmMainButtons.ButtonKickDrawerVisible
                .btnUser.Visible = FMyButtonManager.MyfrmMainButtons.ButtonMaintenanceUserVisible
                .btnMainCustomer.Visible = FMyButtonManager.MyfrmMainButtons.ButtonMaintenanceCustomerVisible
                .btnSetting.Visible = FMyButtonManager.MyfrmMainButtons.ButtonSystemSetupVisible
                .pnlSetting.Visible = FMyButtonManager.MyfrmMainButtons.ButtonSystemSetupVisible
                .btnChangeMenu.Visible = FMyButtonManager.MyfrmMainButtons.ButtonChangeMenuVisible
                .btnUndoAll.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCancelItemTransactionVisible
                ' These two controls follow the F10 and stock lookup flags, which the read sets
                ' from the same code.
                .btnStockLookup.Visible = FMyButtonManager.MyfrmMainButtons.ButtonF10LookUpButtonVisible
                .btnMainStockLookUp.Visible = FMyButtonManager.MyfrmMainButtons.ButtonStockLookUpButtonVisible
                ' ReadUserButtonVisibilty never sets this flag, so btnAddon shows whatever value
                ' the flag set already holds.
                .btnAddon.Visible = FMyButtonManager.MyfrmMainButtons.ButtonAddOnButtonVisible
                .btnOpenCounter.Visible = FMyButtonManager.MyfrmMainButtons.ButtonOpenCounterVisible
                .pnlOpenCounter.Visible = FMyButtonManager.MyfrmMainButtons.ButtonOpenCounterVisible
                .btnCloseCounter.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCloseCounterVisible
                .pnlCloseCounter.Visible = FMyButtonManager.MyfrmMainButtons.ButtonCloseCounterVisible
                .btnMemberEnquiry.Visible = FMyButtonManager.MyfrmMainButtons.ButtonPurchaseHistoryVisible
                .pnlMemberEnquiry.Visible = FMyButtonManager.MyfrmMainButtons.ButtonPurchaseHistoryVisible
                .btnTimeAttendance.Visible = FMyButtonManager.MyfrmMainButtons.ButtonTimeAttendanceButtonVisible
                .btnBackup.Visible = FMyButtonManager.MyfrmMainButtons.ButtonBackupVisible
                .pnlBackup.Visible = FMyButtonManager.MyfrmMainButtons.ButtonBackupVisible
                .btnMifareBalance.Visible = FMyButtonManager.MyfrmMainButtons.ButtonMifareBalanceVisible
                .btnPointRedemption.Visible = FMyButtonManager.MyfrmMainButtons.ButtonPointRedemptionVisible
                .pnlPointRedemption.Visible = FMyButtonManager.MyfrmMainButtons.ButtonPointRedemptionVisible
                .btnBIR.Visible = FMyButtonManager.MyfrmMainButtons.ButtonBIRVisible
                ' Flags for table, reservation, printer and other features are never applied here,
                ' so the matching controls on frmMain keep their current visibility.
                .pnlBIR.Visible = FMyButtonManager.MyfrmMainButtons.ButtonBIRVisible
            End With
        End If
    End Sub
End Class
