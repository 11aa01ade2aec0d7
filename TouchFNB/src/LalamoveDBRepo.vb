' Stores and reads back delivery-order data for the Lalamove integration through typed dataset
' table adapters, covering master order rows, per-stop detail rows, document-number links,
' quotations, drivers and a status-history log. Most functions create a fresh table adapter per
' call and return either its affected-row count or a data table. Master inserts and status updates
' that change at least one row also write a history row through
' InsertNewAcOnlineDeliveryHistoryMovement. UpdateOrderDetailIntoDB takes an order-detail API
' response and edits the master row in memory. It saves the row through UpdateMOrderByDataRow and
' then UpdateMOrderByGuid, and finally writes each stop's proof-of-delivery status. Quotations are
' kept as request JSON plus fee columns and read back either rebuilt into request/response objects
' or as the raw row.
Imports LalamoveAPI
Imports Newtonsoft.Json
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Public Module LalamoveDBRepo

    ''' <summary>
    ''' Boolean flags are stored as one-character text. UpdateMOrderByDataRow reads them back by
    ''' comparing with TRUE_CHAR, so any stored value other than "Y" reads as False.
    ''' </summary>
    Private Const TRUE_CHAR As String = "Y"
    Private Const FALSE_CHAR As String = "N"
    ''' <summary>
    ''' Written as the vendor on every status-history row this module creates.
    ''' </summary>
    Private Const LALAMOVE_VENDOR As String = "LALAMOVE"
    ''' <summary>
    ''' Column name used both when UpdateOrderDetailIntoDB sets the new status and when
    ''' UpdateMOrderByDataRow reads it back.
    ''' </summary>
    Private Const DELIVERYORDER_M_DELIVERYSTATUS As String = "DeliveryStatus"

    ''' <summary>
    ''' Inserts a master order row with create and edit stamps both set to the current time and
    ''' frmLogin.sCashier. A history row is written only when the insert reports at least one row.
    ''' </summary>
    Public Function InsertNewLalamoveNewDeliveryOrderM(dbParam As Lalamove_DeliveryOrderM_DBParam) As Integer
        ' A null service list becomes an empty array, so the stored text is empty. Otherwise it is
        ' comma-joined, e.g. {"A","B"} is stored as "A,B".
        Dim additionalServices As String() = If(dbParam.AdditionalServices, New String() {})
        Dim AdditionServiceStr As String = String.Empty
        If additionalServices.Length > 0 Then AdditionServiceStr = String.Join(",", additionalServices)
        ' The fleet option is stored by its enum name, which UpdateMOrderByDataRow parses back
        ' with Enum.TryParse.
        Dim fleetOptionStr As String = fleetOptionEnumHelper.GetName(dbParam.FleetOption)
        Dim IsRequireProofOfDelivery As Char = If(dbParam.IsRequireProofOfDelivery, TRUE_CHAR, FALSE_CHAR)
        Dim IsSMSNotification As Char = If(dbParam.IsSMSNotification, TRUE_CHAR, FALSE_CHAR)

        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter

        Dim inserted As Integer = tblAdapt.InsertNewOrderM(
        dbParam.AcLalamoveGuid,
        dbParam.AcLalamoveDeliveryOrderMID,
        dbParam.LalamoveOrderRef,
        dbParam.LalamoveCustomerOrderId,
        dbParam.DeliveryStatus,
        dbParam.Price,
        dbParam.DriverId,
        dbParam.ServiceType.ToString,
        dbParam.RequesterName,
        dbParam.RequesterContact,
        AdditionServiceStr,
        IsRequireProofOfDelivery,
        IsSMSNotification,
        fleetOptionStr,
        dbParam.ShareLink,
        dbParam.ScheduleAt,
        Date.Now,
        frmLogin.sCashier,
        Date.Now,
        frmLogin.sCashier)

        ' Here the history reference is LalamoveOrderRef, whereas UpdateMOrderByGuid logs
        ' AcLalamoveDeliveryOrderMID.
        If inserted > 0 Then InsertNewAcOnlineDeliveryHistoryMovement(dbParam.AcLalamoveGuid, dbParam.LalamoveOrderRef, dbParam.DeliveryStatus)

        Return inserted

    End Function

    Public Function InsertNewLalamoveNewDeliveryOrderD(dbParam As Lalamove_DeliveryOrderD_DBParam) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter

        ' Missing coordinates are replaced with empty strings before the insert call.
        dbParam.StopLatitude = If(dbParam.StopLatitude, String.Empty)
        dbParam.StopLongitude = If(dbParam.StopLongitude, String.Empty)
        Dim inserted As Integer = 0

        With dbParam
            inserted = tblAdapt.InsertNewOrderD(.AcLalamoveGUID, .DeliveryInfoToStopIndex, .PODStatus, .StopLongitude, .StopLatitude, .StopAddress, .StopCountry, .DeliveryInfoToContactName, .DeliveryInfoToContactNumber, .Remark, .StopId)
        End With

        Return inserted
    End Function

    ''' <summary>
    ''' Links a document number to a delivery order for one stop, with the customer quoted fee
    ''' recorded as 0.
    ''' </summary>
    Public Function InsertNewLalamoveNewDODoc(Guid As Guid, DocumentNo As String, stopIndex As Integer) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter

        Dim inserted As Integer = 0
        inserted = tblAdapt.InsertNew(Guid, DocumentNo, stopIndex, 0)

        Return inserted
    End Function

    ''' <summary>
    ''' Same link as the overload above, but records the given customer quoted fee.
    ''' </summary>
    Public Function InsertNewLalamoveNewDODoc(Guid As Guid, DocumentNo As String, stopIndex As Integer, CustomerQuotedFee As Decimal) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter

        Dim inserted As Integer = 0
        inserted = tblAdapt.InsertNew(Guid, DocumentNo, stopIndex, CustomerQuotedFee)

        Return inserted
    End Function

    ''' <summary>
    ''' Throws DataException when no master row exists for the GUID, and InvalidOperationException
    ''' when the save changes no row. Stop POD statuses are written only after the master row is
    ''' saved.
    ''' </summary>
    Public Sub UpdateOrderDetailIntoDB(lalamoveGUID As Guid, orderDetail As GetOrderDetail_Response)
        Dim data As GetOrderDetail_Response.DataResponse = orderDetail.data
        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter

        Dim tblMaster As DataTable = tblAdapt.GetDataByGUID(lalamoveGUID)
        If tblMaster.Rows.Count < 1 Then
            Throw New DataException($"No master record of {lalamoveGUID.ToString}")
        End If

        ' Driver, status and share link are set on the in-memory row only; nothing reaches the
        ' database until UpdateMOrderByDataRow reads the row and saves it.
        With tblMaster.Rows(0)
            .Item("DriverID") = data.driverId.ToString
            .Item(DELIVERYORDER_M_DELIVERYSTATUS) = data.status.ToString
            .Item("ShareLink") = data.shareLink.ToString

            Dim succeed As Integer = UpdateMOrderByDataRow(tblMaster.Rows(0))
            If succeed < 1 Then Throw New InvalidOperationException("Delivery Order Master record failed to update row into database.")
        End With

        Dim stops As GetOrderDetail_Response._Stop() = data.stops
        ' With no stops, only the master row is updated.
        If stops Is Nothing OrElse stops.Length < 1 Then Exit Sub

        ' The loop starts at 1, so the first stop gets no POD update. With three stops, detail
        ' rows with stop indexes 1 and 2 are updated, each matched by its array position.
        For stopIndex As Integer = 1 To stops.Length - 1
            Dim item As GetOrderDetail_Response._Stop = stops(stopIndex)
            Dim pod As GetOrderDetail_Response.POD = item.POD
            UpdateOrderDetailPodStatus(lalamoveGUID, stopIndex, pod.status)
        Next
    End Sub

    ''' <summary>
    ''' Updates the status by order M ID. The history row carries Guid.Empty and uses the order M ID
    ''' as its reference.
    ''' </summary>
    Public Function UpdateMOrderDeliveryStatus(orderMID As String, status As String) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter

        Dim updated As Integer = tblAdapt.UpdateOrderStatusByOrderMID(status, orderMID)
        If updated > 0 Then InsertNewAcOnlineDeliveryHistoryMovement(Guid.Empty, orderMID, status)
        Return updated
    End Function

    ''' <summary>
    ''' Updates the status by GUID. The history row carries an empty order reference.
    ''' </summary>
    Public Function UpdateMOrderDeliveryStatusByGuid(Guid As Guid, status As String) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter

        Dim updated As Integer = tblAdapt.UpdateQueryByAcLalamoveGUID(status, Guid)
        If updated > 0 Then InsertNewAcOnlineDeliveryHistoryMovement(Guid, "", status)
        Return updated
    End Function

    ''' <summary>
    ''' Rewrites every master column for the row with this GUID. Create stamps come from the
    ''' existing row when one is found, and edit stamps are always the current time and cashier.
    ''' </summary>
    Public Function UpdateMOrderByGuid(dbParam As Lalamove_DeliveryOrderM_DBParam) As Integer
        Dim emptyData = String.Empty

        ' The service list is joined as given. Rows coming through UpdateMOrderByDataRow
        ' round-trip: stored "A,B" splits to {"A","B"} and joins back to "A,B".
        Dim AdditionServiceStr As String = String.Join(",", dbParam.AdditionalServices)
        Dim fleetOptionStr As String = fleetOptionEnumHelper.GetName(dbParam.FleetOption)
        Dim IsRequireProofOfDelivery As Char = If(dbParam.IsRequireProofOfDelivery, TRUE_CHAR, FALSE_CHAR)
        Dim IsSMSNotification As Char = If(dbParam.IsSMSNotification, TRUE_CHAR, FALSE_CHAR)

        Dim doCreateBy As String = String.Empty
        ' This fallback to the auto-print cashier applies only when frmLogin.sCashier is Nothing,
        ' while _editBy below also falls back on an empty string.
        If String.IsNullOrEmpty(dbParam.CreateBy) Then
            doCreateBy = If(frmLogin.sCashier, LalamoveAutoPrintContainer.GetInstance.CashierName)
        Else
            doCreateBy = dbParam.CreateBy
        End If

        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
        Dim _createBy As String = doCreateBy
        Dim _createAt As DateTime = Date.Now
        Dim alreadyHaveData As LalamoveDataSet.AcvwLalmoveDeliveryOrderMDataTable = tblAdapt.GetDataByGUID(dbParam.AcLalamoveGuid)
        If alreadyHaveData.Rows.Count > 0 Then
            ' A stored CreateAt that cannot be parsed leaves _createAt as DateTime.MinValue rather
            ' than the current time, because TryParse sets its result to the default on failure.
            DateTime.TryParse(alreadyHaveData.Rows(0)("CreateAt").ToString, _createAt)
            _createBy = alreadyHaveData.Rows(0)("CreateBy").ToString
        End If
        ' EditBy is the logged-in cashier, or the auto-print cashier when none is logged in.
        Dim _editBy As String = If(String.IsNullOrEmpty(frmLogin.sCashier), LalamoveAutoPrintContainer.GetInstance.CashierName, frmLogin.sCashier)
        ' Held as a String, so the current time is converted to text before being passed to
        ' UpdateByGUID.
        Dim _editAt As String = Date.Now

        Dim updated As Integer = tblAdapt.UpdateByGUID(
        dbParam.AcLalamoveDeliveryOrderMID,
        dbParam.LalamoveOrderRef,
        dbParam.LalamoveCustomerOrderId,
        dbParam.DeliveryStatus,
        dbParam.Price,
        dbParam.DriverId,
        dbParam.ServiceType.ToString,
        dbParam.RequesterName,
        dbParam.RequesterContact,
        AdditionServiceStr,
        IsRequireProofOfDelivery,
        IsSMSNotification,
        fleetOptionStr,
        dbParam.ShareLink,
        dbParam.ScheduleAt,
        _createAt,
        _createBy,
        _editAt,
        _editBy,
        dbParam.AcLalamoveGuid)

        ' The history reference here is AcLalamoveDeliveryOrderMID.
        If updated > 0 Then InsertNewAcOnlineDeliveryHistoryMovement(dbParam.AcLalamoveGuid, dbParam.AcLalamoveDeliveryOrderMID, dbParam.DeliveryStatus)

        Return updated
    End Function

    ''' <summary>
    ''' Turns a master DataRow into a DBParam and saves it through UpdateMOrderByGuid, which keeps
    ''' the stored create stamps and refreshes the edit stamps.
    ''' </summary>
    Public Function UpdateMOrderByDataRow(dr As DataRow) As Integer
        Dim updated As Integer = 0

        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter

        'Assign para
        Dim _price As Decimal = 0.0D
        ' A price that does not parse is saved as 0.
        Dim isPriceParseSuccess As Boolean = Decimal.TryParse(dr.Item("Price"), _price)

        ' Falls back to an empty Guid only when the item is Nothing.
        Dim AcLalamoveGUID As Guid = If(dr.Item("AcLalamoveGUID"), New Guid)
        Dim LalamoveOrderRef As String = dr.Item("LalamoveOrderRef").ToString
        Dim LalamoveCustomerOrderId As String = dr.Item("LalamoveCustomerOrderId").ToString
        Dim DeliveryStatus As String = dr.Item(DELIVERYORDER_M_DELIVERYSTATUS).ToString
        Dim Price As Decimal = If(isPriceParseSuccess, _price, 0.0)
        Dim DriverId As String = dr.Item("DriverId").ToString
        Dim ServiceType As String = dr.Item("ServiceType").ToString
        Dim RequesterName As String = dr.Item("RequesterName").ToString
        Dim RequesterContact As String = dr.Item("RequesterContact").ToString
        Dim AdditionalServicesStr As String = dr.Item("AdditionalServices").ToString
        Dim IsRequireProofOfDeliveryStr As String = dr.Item("IsRequireProofOfDelivery").ToString
        Dim IsSMSNotificationStr As String = dr.Item("IsSMSNotification").ToString
        Dim FleetOptionStr As String = dr.Item("FleetOption").ToString
        Dim ShareLink As String = dr.Item("ShareLink").ToString
        ' ScheduleAt and CreateAt are assigned directly to Date variables, so these columns must
        ' hold convertible dates.
        Dim ScheduleAt As Date = dr.Item("ScheduleAt")
        Dim CreateAt As Date = dr.Item("CreateAt")
        Dim CreateBy As String = dr.Item("CreateBy").ToString
        Dim AcLalamoveDeliveryOrderMID As String = dr.Item("AcLalamoveDeliveryOrderMID").ToString

        Dim entity As New Lalamove_DeliveryOrderM_DBParam
        entity.AcLalamoveGuid = AcLalamoveGUID
        entity.AcLalamoveDeliveryOrderMID = AcLalamoveDeliveryOrderMID
        entity.LalamoveOrderRef = LalamoveOrderRef
        entity.LalamoveCustomerOrderId = LalamoveCustomerOrderId
        entity.DeliveryStatus = DeliveryStatus
        entity.Price = Price
        entity.DriverId = DriverId
        entity.ServiceType = ServiceType
        entity.RequesterName = RequesterName
        entity.RequesterContact = RequesterContact
        ' Splitting an empty stored value gives a one-element array holding an empty string, which
        ' joins back to an empty string.
        entity.AdditionalServices = AdditionalServicesStr.Split(",")
        ' Only an exact "Y" maps to True.
        entity.IsRequireProofOfDelivery = (IsRequireProofOfDeliveryStr = TRUE_CHAR)
        entity.IsSMSNotification = (IsSMSNotificationStr = TRUE_CHAR)
        Dim vFleetOptionStr As fleetOptionEnum = Nothing
        ' When the stored name does not parse, FleetOption gets the enum's default value.
        Dim isFleetEnumParseSuccess As Boolean = [Enum].TryParse(Of fleetOptionEnum)(FleetOptionStr, vFleetOptionStr)
        entity.FleetOption = vFleetOptionStr
        entity.ShareLink = ShareLink
        entity.ScheduleAt = ScheduleAt
        entity.CreateAt = CreateAt
        entity.CreateBy = CreateBy

        updated = UpdateMOrderByGuid(entity)

        Return updated
    End Function

    ''' <summary>
    ''' Updates the detail row identified by both the GUID and DeliveryInfoToStopIndex.
    ''' </summary>
    Public Function UpdateOrderDetailByGuid(orderD_dbParam As Lalamove_DeliveryOrderD_DBParam) As Integer
        Dim updated As Integer = 0

        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter

        With orderD_dbParam
            updated = tblAdapt.UpdateByGuid(.PODStatus, .StopLongitude, .StopLatitude, .StopAddress, .StopCountry, .DeliveryInfoToContactName, .DeliveryInfoToContactNumber, .Remark, .StopId, .AcLalamoveGUID, .DeliveryInfoToStopIndex)
        End With

        Return updated
    End Function

    ''' <summary>
    ''' toStop is matched against the stored stop index, the same number UpdateOrderDetailIntoDB
    ''' passes as the stop's array position.
    ''' </summary>
    Public Function UpdateOrderDetailPodStatus(AcLalamoveGUID As Guid, toStop As Integer, status As String) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter

        Return tblAdapt.UpdatePodStatus(status, AcLalamoveGUID, toStop)

    End Function

    Public Function InsertNewLalamoveDriver(driver As Lalamove_AcLalamoveDriver_DBParam) As Integer
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDriverTableAdapter

        Dim inserted As Integer = 0
        With driver
            inserted = tblAdapt.Insert(.DriverID, .DriverName, .DriverPhone, .VehiclePlateNo, .DriverPhotoUrl, .DriverPhotoBinary, .Latitude, .Longitude)
        End With

        Return inserted
    End Function

    ''' <summary>
    ''' Calls the adapter's insert-or-update query keyed by DriverID and returns the table it
    ''' produces.
    ''' </summary>
    Public Function InsertNewUpdateExistLalamoveDriver(driver As Lalamove_AcLalamoveDriver_DBParam) As DataTable
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDriverTableAdapter

        Dim shownRecord As DataTable = Nothing
        With driver
            shownRecord = tblAdapt.Get_InsertNewUpdateExistByDriverID(.DriverID, .DriverName, .DriverPhone, .VehiclePlateNo, .DriverPhotoUrl, .DriverPhotoBinary, .Latitude, .Longitude)
        End With

        Return shownRecord
    End Function

    Public Function GetSysCompanyProfile() As LalamoveDataSet.SysCompanyProfileDataTable
        Dim tblAdapt As New LalamoveDataSetTableAdapters.SysCompanyProfileTableAdapter

        Return tblAdapt.GetData
    End Function

    ''' <summary>
    ''' Stores a quotation without a quotation ID or expiry, passing an empty ID and Nothing.
    ''' </summary>
    Public Function InsertNewLalamoveQuotationRecord(LalamoveGuid As Guid, quotationParamJson As String, totalfee As Decimal, TotalFeeCurrency As String)
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter

        Dim inserted As Integer = 0
        inserted = tblAdapt.InsertNew(LalamoveGuid, quotationParamJson, totalfee, TotalFeeCurrency, String.Empty, Nothing)

        Return inserted
    End Function

    ' For API V3
    Public Function InsertNewLalamoveQuotationRecordV3(LalamoveGuid As Guid, quotationParamJson As String, totalfee As Decimal, TotalFeeCurrency As String, quotationID As String, expireAt As DateTime) As Integer
        ' The expiry is stored in local time. A value with unspecified kind is treated as UTC by
        ' ToLocalTime.
        Dim expiredAtLocalTime As DateTime = expireAt.ToLocalTime
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter

        Dim inserted As Integer = 0
        inserted = tblAdapt.InsertNew(LalamoveGuid, quotationParamJson, totalfee, TotalFeeCurrency, quotationID, expiredAtLocalTime)

        Return inserted
    End Function

    ''' <summary>
    ''' Throws DataException when no quotation exists for the GUID, and otherwise rebuilds the first
    ''' row into request and response objects.
    ''' </summary>
    Public Function GetLalamoveQuotationRecordByGuid(LalamoveGuid As Guid) As GetQuotationParamAndResponse
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter

        Dim quotationDT As LalamoveDataSet.AcLalamoveDoQuotationDataTable = tblAdapt.GetDataByAcLalamoveGUID(LalamoveGuid)
        If quotationDT.Rows.Count < 1 Then
            Throw New System.Data.DataException("No quotation found for this order. GUID: " + LalamoveGuid.ToString)
        End If

        Return TransformIntoParamRequest(quotationDT)
    End Function

    ' For API V3
    Public Function GetLalamoveQuotationRecordByGuid_V3(LalamoveGuid As Guid) As LalamoveDataSet.AcLalamoveDoQuotationRow
        Dim tblAdapt As New LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter

        Dim quotationDT As LalamoveDataSet.AcLalamoveDoQuotationDataTable = tblAdapt.GetDataByAcLalamoveGUID(LalamoveGuid)
        If quotationDT.Rows.Count < 1 Then
            Throw New System.Data.DataException("No quotation found for this order. GUID: " + LalamoveGuid.ToString)
        End If

        Return quotationDT.Rows(0)
    End Function

    ''' <summary>
    ''' Looks the GUID up through the document-number query. When no row matches, Nothing converts
    ''' to Guid.Empty, which callers can test for.
    ''' </summary>
    Public Function GetLalamoveGuidByDocumentNo(DocumentNo As String) As Guid
        Dim tblAdapt As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter

        Dim tblDocNo As LalamoveDataSet.acvw_AcLalamoveDODocumentNoDataTable = tblAdapt.GetDataByDocNoAndQuotedStatus(DocumentNo)
        If tblDocNo.Rows.Count > 0 Then
            Dim rowDocNo = DirectCast(tblDocNo.Rows(0), LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow)
            Return rowDocNo.AcLalamoveGuid
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Deserializes the stored request JSON and pairs it with a response that holds only the stored
    ''' total fee and currency.
    ''' </summary>
    Private Function TransformIntoParamRequest(quoatationDT As LalamoveDataSet.AcLalamoveDoQuotationDataTable) As GetQuotationParamAndResponse
        Dim quotationRow As LalamoveDataSet.AcLalamoveDoQuotationRow = DirectCast(quoatationDT.Rows(0), LalamoveDataSet.AcLalamoveDoQuotationRow)
        Dim quotationJSONstr As String = quotationRow.Item(quoatationDT.QuotationJSONColumn)
        Dim deserializedParam As GetQuotationRequestParam = JsonConvert.DeserializeObject(Of GetQuotationRequestParam)(quotationJSONstr)

        Dim quotationTotalFee As Decimal = quotationRow.Item(quoatationDT.TotalFeeColumn)
        Dim quotationTotalFeeCurrency As String = quotationRow.Item(quoatationDT.TotalFeeCurrencyColumn).ToString
        Dim quotationResponse As New GetQuotationResponse With {
            .totalFee = quotationTotalFee,
            .totalFeeCurrency = quotationTotalFeeCurrency
        }

        Dim result As New GetQuotationParamAndResponse(quotationResponse, deserializedParam)

        Return result
    End Function

    ''' <summary>
    ''' Each call writes a new history row with a fresh ID; the delivery GUID is stored as text.
    ''' </summary>
    Public Function InsertNewAcOnlineDeliveryHistoryMovement(DeliveryGuid As Guid, DeliveryOrderRef As String, DeliveryStatus As String) As Integer
        Dim dbParam As New DeliveryOrderStatusHistory_DBParam
        dbParam.AcDeliveryOrderStatusHistoryID = Guid.NewGuid
        dbParam.DeliveryGUID = DeliveryGuid.ToString
        dbParam.DeliveryID = DeliveryOrderRef
        dbParam.DeliveryStatus = DeliveryStatus
        dbParam.DeliveryVendor = LALAMOVE_VENDOR

        Dim vCashier As String = String.Empty
        ' Both create and edit fields use the logged-in cashier, or the auto-print cashier when
        ' sCashier is null or empty.
        If String.IsNullOrEmpty(frmLogin.sCashier) Then vCashier = LalamoveAutoPrintContainer.GetInstance.CashierName Else vCashier = frmLogin.sCashier

        dbParam.EditBy = vCashier
        dbParam.EditDate = Date.Now
        dbParam.CreateBy = vCashier
        dbParam.CreateDate = Date.Now

        'insert db
        Dim tbladapt As New LalamoveDataSetTableAdapters.AcDeliveryOrderStatusHistoryTableAdapter

        Dim inserted As Integer = 0
        With dbParam
            inserted = tbladapt.InsertNew(.AcDeliveryOrderStatusHistoryID, .DeliveryGUID, .DeliveryID, .DeliveryStatus, .DeliveryVendor, .EditDate, .EditBy, .CreateDate, .CreateBy)
        End With

        Return inserted
    End Function

    ''' <summary>
    ''' Returns the adapter's default-value rows for building a delivery order from the given
    ''' document number.
    ''' </summary>
    Public Function GetLalamoveDODefaultValueByDocNo(DocumentNo As String) As LalamoveDataSet.AcLalamoveCreateDeliveryOrderWithDefaultValueDataTable
        Dim tbladapt As New LalamoveDataSetTableAdapters.AcLalamoveCreateDeliveryOrderWithDefaultValueTableAdapter

        Return tbladapt.GetDataByDocNo(DocumentNo)
    End Function

End Module
