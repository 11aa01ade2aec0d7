' Loads saved Lalamove delivery data into the new-delivery-order form and saves a fetched
' quotation to the database. Nested helpers do this work and reach the form through `_frm`. In the
' form, stop control 0 is the pickup and stop control 1 is the first drop-off. One helper rebuilds
' the pickup stop, schedule, special requests and selected documents from stored rows. Another
' fetches a quotation by ID, removes earlier quoted records for the same document numbers, and
' inserts master, quotation, detail and document-number rows under one new guid. A third starts an
' order from a single document number, fills the first drop-off from the customer's shipping
' fields, then lets the form decide whether to quote or place the order.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports MailBee.Mime
Imports Newtonsoft.Json
Imports Stimulsoft.Report.Components
Imports TouchFNB.SmartLalamoveAPI
Imports TouchFNB.SmartLalamoveAPI.V3
Imports TouchFNB.SmartLalamoveAPI.V3.POCO

Partial Public Class frmLalamoveNewDeliveryOrder
    Inherits System.Windows.Forms.Form

#Region "Initialization with param"

    Partial Private Class InitializationWithGuidControllerV3

        ''' <summary>
        ''' Fills the pickup stop control from a stored detail row, so the row's stop address and
        ''' its DeliveryInfoTo contact become the pickup's address and contact.
        ''' </summary>
        Private Sub SetPickUpLocationInformation(firstDetailRecord As LalamoveDataSet.AcLalamoveDeliveryOrderDRow)
            Dim row As LalamoveDataSet.AcLalamoveDeliveryOrderDRow = firstDetailRecord
            Dim latitude As String = Nothing
            Dim longitude As String = Nothing
            Dim table As LalamoveDataSet.AcLalamoveDeliveryOrderDDataTable = DirectCast(firstDetailRecord.Table, LalamoveDataSet.AcLalamoveDeliveryOrderDDataTable)

            ' The raw column values are read first so DBNull can be tested, because the typed
            ' StopLatitude and StopLongitude getters throw when the column is null.
            Dim latitudeValue As Object = row(table.StopLatitudeColumn)
            Dim longitudeValue As Object = row(table.StopLongitudeColumn)
            Dim sLatitude As String = If(IsDBNull(latitudeValue), Nothing, row.StopLatitude)
            Dim sLongitude As String = If(IsDBNull(longitudeValue), Nothing, row.StopLongitude)

            ''only use the coordinates when both are available
            If Not String.IsNullOrWhiteSpace(sLongitude) AndAlso Not String.IsNullOrWhiteSpace(sLatitude) Then
                ' Both coordinates are copied only as a pair, so the control never receives one
                ' coordinate without the other; otherwise both stay Nothing.
                latitude = sLatitude
                longitude = sLongitude
            End If

            Dim address As String = row.StopAddress
            Dim contactName As String = firstDetailRecord.DeliveryInfoToContactName
            Dim contactNumber As String = firstDetailRecord.DeliveryInfoToContactNumber

            ' Index 0 is the pickup stop in the form's list of stop controls.
            Dim pickupControl As SmartucLalamoveStop = _frm.GetSmartucLalamoveStopControlByIndex(0)
            pickupControl.Latitude = latitude
            pickupControl.Longitude = longitude
            pickupControl.Address = address
            pickupControl.ContactName = contactName
            pickupControl.ContactPhoneNumber = contactNumber
            ' Runs after every property above is assigned, so the popup receives the complete set
            ' of values.
            pickupControl.SetPropertiesIntoPopUpAddressInfo()
        End Sub

        ''' <summary>
        ''' A schedule time in the past becomes "deliver now". For example, a stored 10:00 seen at
        ''' 10:05 sets the picker to 10:05 and checks deliver-now, while a stored 10:30 is kept and
        ''' deliver-now is unchecked.
        ''' </summary>
        Private Sub SetScheduleTime(scheduleAtDate As DateTime)
            Dim scheduleDateEdit As DateEdit = _frm.dateEdit_ScheduleDeliveryDate
            ''schedule time already passed, deliver now
            If scheduleAtDate < DateTime.Now Then
                scheduleDateEdit.DateTime = DateTime.Now
                _frm.chk_IsDeliveryNow.Checked = True
            Else
                scheduleDateEdit.DateTime = scheduleAtDate
                _frm.chk_IsDeliveryNow.Checked = False
            End If
        End Sub

        ''' <summary>
        ''' The service list is split on commas without trimming, so "A, B" yields " B", which
        ''' matches no checkbox. Each token checks the first CheckEdit in the panel whose
        ''' ValueChecked equals it, and unmatched tokens are ignored. The form's service-type
        ''' refresh runs before matching, so the matching uses the panel's current controls.
        ''' </summary>
        Private Sub SetAddtionalServices(AdditionalServices As String)
            Dim services As String() = AdditionalServices.Split(","c)
            _frm.ChangeSpecialRequest_OnChangeServiceTypeSelection_V3()
            Dim flpSpecialRequest As FlowLayoutPanel = _frm.FLP_SpecialRequest
            For Each service As String In services
                Dim matchedCheckEdit As CheckEdit = flpSpecialRequest.Controls.Cast(Of CheckEdit)().Where(Function(ce) ce.Properties.ValueChecked = service).FirstOrDefault()
                If matchedCheckEdit IsNot Nothing Then matchedCheckEdit.Checked = True
            Next
        End Sub

        ''' <summary>
        ''' Builds a map from document number to stop index for every document row stored under the
        ''' guid. Dictionary.Add throws ArgumentException if the same document number appears twice.
        ''' </summary>
        Private Function GetSelectedDocumentNoStopIndex(guid As Guid) As Dictionary(Of String, Integer)
            Dim ta As New TouchFNB.LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter()
            Dim dt As LalamoveDataSet.acvw_AcLalamoveDODocumentNoDataTable = ta.GetDataByAcLalamoveGuid(guid)
            Dim selectedDocNoStopIndex As New Dictionary(Of String, Integer)
            For Each row As LalamoveDataSet.acvw_AcLalamoveDODocumentNoRow In dt
                Dim documentNo As String = CStr(row(dt.DocumentNoColumn))
                Dim stopIndex As Integer = CInt(row(dt.StopIndexColumn))
                selectedDocNoStopIndex.Add(documentNo, stopIndex)
            Next
            Return selectedDocNoStopIndex
        End Function

        ''' <summary>
        ''' Queries AcCSM by each document number and gathers every returned row, since a number can
        ''' match either a document or a receipt number. The rows are stored on the form before it
        ''' is told to refresh, because both later form calls read that selection. Stop indexes in
        ''' the map are not used here.
        ''' </summary>
        Private Sub SetDocumentNoSelected(selectedDocumentNoToStopIndex As Dictionary(Of String, Integer))
            Dim documentNoSet As New HashSet(Of String)
            Dim selectedRows As List(Of DataRow)
            For Each documentNo As String In selectedDocumentNoToStopIndex.Keys
                documentNoSet.Add(documentNo)
            Next

            selectedRows = New List(Of DataRow)
            For Each documentNo As String In documentNoSet
                Dim ta As New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter()
                Dim dt As LalamoveDataSet.AcCSMDataTable = ta.GetDataByDocNo_OR_ReceiptNo(documentNo)
                For Each row As DataRow In dt
                    selectedRows.Add(row)
                Next
            Next

            ' The form's selection is replaced, not appended to.
            _frm._selectedDocumentNoDR = selectedRows.ToArray()
            _frm.SetSelectedDocumentNoToForm(_frm._selectedDocumentNoDR)
            _frm.GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()
        End Sub

    End Class

    ''' <summary>
    ''' Saves a quotation together with the stop controls' contact details as a set of QUOTED
    ''' delivery-order records.
    ''' </summary>
    Private Class frmLalamoveNewDeliveryOrder_QuotedDbRepo_V3

        Private _frm As frmLalamoveNewDeliveryOrder

        Public Sub New(frm As frmLalamoveNewDeliveryOrder)
            _frm = frm
        End Sub

        ''' <summary>
        ''' The quotation detail is fetched and checked before anything is deleted, so existing
        ''' records stay untouched if the fetch returns nothing. The four inserts share one new guid
        ''' and run in this order, and any insert that writes no row throws, which stops the
        ''' remaining inserts.
        ''' </summary>
        Public Sub DoSaveQuotationInfo(quotationID As String,
                                       DocumentOrderSelectedInStopIndexDic As Dictionary(Of String, Integer),
                                       DocumentNo_CustomerQuotedFee_Dic As Dictionary(Of String, Decimal))

            Dim getQuotationResponse As GetQuotationDetail_Response = New LalamoveV3_GetQuotationDetail_Controller().GetQuotationDetail(quotationID)

            If getQuotationResponse Is Nothing OrElse getQuotationResponse.data Is Nothing Then
                Throw New DataException("Quotation detail Response/data is empty. Unable to save data.")
            End If

            DeleteEachQuotedLalamoveRecordIfExist(DocumentOrderSelectedInStopIndexDic)

            Dim newGuid As Guid = Guid.NewGuid
            SaveQuotedMasterRecord(newGuid, getQuotationResponse)
            SaveNewQuotationRecord(newGuid, getQuotationResponse)
            SaveQuotationDetail(newGuid, getQuotationResponse)
            SaveQuotationNewDODocumentNoRecord(newGuid, DocumentOrderSelectedInStopIndexDic, DocumentNo_CustomerQuotedFee_Dic)

        End Sub

        ''' <summary>
        ''' For each selected document number, an earlier Lalamove guid is looked up. Guid.Empty
        ''' means no earlier record exists, so nothing is deleted for that number.
        ''' </summary>
        Private Sub DeleteEachQuotedLalamoveRecordIfExist(DocumentOrderSelectedInStopIndexDic As Dictionary(Of String, Integer))
            For Each DocumentNo As String In DocumentOrderSelectedInStopIndexDic.
                                                Keys
                Dim oldGuid As Guid = LalamoveDBRepo.GetLalamoveGuidByDocumentNo(DocumentNo)
                If oldGuid = Guid.Empty Then Continue For
                DeleteOldQuotedRecordByGuid(oldGuid)
            Next
        End Sub

        ''' <summary>
        ''' Removes the master, detail, quotation and document-number rows stored under the old
        ''' guid.
        ''' </summary>
        Private Sub DeleteOldQuotedRecordByGuid(oldGuid As Guid)
            Dim daMasterTable As New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderMTableAdapter
            Dim daDetailTable As New TouchFNB.LalamoveDataSetTableAdapters.lalamoveDS_AcLalamoveDeliveryOrderDTableAdapter
            Dim daQuotationTable As New TouchFNB.LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter
            Dim daDoDocNoTable As New LalamoveDataSetTableAdapters.acvw_AcLalamoveDODocumentNoTableAdapter
            daMasterTable.DeleteByAcLalamoveGUID(oldGuid)
            daDetailTable.DeleteByAcLalamoveGUID(oldGuid)
            daQuotationTable.DeleteByAcLalamoveGUID(oldGuid)
            daDoDocNoTable.DeleteByAcLalamoveGUID(oldGuid)
        End Sub

        ''' <summary>
        ''' Writes the master row with status QUOTED. The price comes from the quotation total, and
        ''' the requester comes from the pickup control, so the stop controls must already be
        ''' filled.
        ''' </summary>
        Public Sub SaveQuotedMasterRecord(guid As Guid,
                                          quotationDetailresponse As GetQuotationDetail_Response)

            Dim resp As GetQuotationDetail_Response.DataResponse = quotationDetailresponse.data

            Dim param As New Lalamove_DeliveryOrderM_DBParam

            '''''''''''''''Father Key'''''''''''''''
            param.AcLalamoveGuid = guid

            param.AcLalamoveDeliveryOrderMID = Nothing
            param.LalamoveOrderRef = Nothing
            param.LalamoveCustomerOrderId = Nothing
            param.DeliveryStatus = "QUOTED"
            '' Price should be stored as just number only, with the currency stored in AcLalamoveQuotation
            param.Price = Decimal.Parse(resp.GetTotalPrice)
            param.DriverId = Nothing

            param.ServiceType = resp.serviceType

            Dim newInfoControls As SmartucLalamoveStop() = _frm.GetSmartucLalamoveStopControls()

            Dim pickupInfoControl As SmartucLalamoveStop = newInfoControls(0)

            Dim requesterName As String = pickupInfoControl.ContactName
            Dim requesterContact As String = pickupInfoControl.ContactPhoneNumber

            param.RequesterName = requesterName
            param.RequesterContact = requesterContact

            param.AdditionalServices = resp.specialRequests ''this is special requests list
            param.ShareLink = Nothing

            ' DateTime.MinValue means the quotation had no scheduleAt. In that case the save time
            ' is used; otherwise the quotation's time is converted to local time.
            Dim ScheduleDate As DateTime = DateTime.MinValue
            If resp.scheduleAt <> DateTime.MinValue Then
                ''copy same schedule time as got by quotation
                ScheduleDate = resp.scheduleAt.ToLocalTime()
            Else

                ''If deliver now, then it is same as of datetime .now because scheduleAt is not set in V3, when schedule not on
                ScheduleDate = DateTime.Now
            End If
            param.ScheduleAt = ScheduleDate

            ' A return below 1 means no row was inserted.
            Dim saveMasterRecordResult As Integer = LalamoveDBRepo.InsertNewLalamoveNewDeliveryOrderM(param)
            If saveMasterRecordResult < 1 Then
                Throw New InvalidOperationException("Delivery Order Master record failed to insert into database.")
            End If

        End Sub


        ''' <summary>
        ''' Inserts one detail row per stop in the quotation response. The stop address and
        ''' coordinates come from the response, while contact name, phone and remark come from the
        ''' stop control at the same position.
        ''' </summary>
        Public Sub SaveQuotationDetail(guid As Guid,
                                       quotationResponse As GetQuotationDetail_Response)

            Dim DetailResponse As GetQuotationDetail_Response.DataResponse = quotationResponse.data

            Dim deliveryStops As GetQuotationDetail_Response._Stop() = DetailResponse.stops
            Dim SaveDetailResult As Object
            Dim stopIndex As Integer = 1

            Dim newInfoControls As SmartucLalamoveStop() = _frm.GetSmartucLalamoveStopControls()

            ' Stop indexes are zero-based. For example, three stops give indexes 0, 1 and 2, where
            ' 0 is the pickup, and indexing newInfoControls needs at least that many controls.
            Dim LastStopIndexInDB As Integer = deliveryStops.Length - 1
            For ControlStopInfo As Integer = 0 To LastStopIndexInDB
                Dim StopInfo As GetQuotationDetail_Response._Stop = deliveryStops(ControlStopInfo)
                Dim detailParam As New Lalamove_DeliveryOrderD_DBParam
                ''foreign key
                detailParam.AcLalamoveGUID = guid

                ''Data Param
                detailParam.DeliveryInfoToStopIndex = ControlStopInfo

                ''from stop info
                detailParam.StopLatitude = StopInfo?.coordinates?.lat
                ' Null-conditional access stores Nothing when a stop or its coordinates are
                ' missing, instead of throwing.
                detailParam.StopLongitude = StopInfo?.coordinates?.lng
                detailParam.StopAddress = StopInfo?.address

                ' The Lalamove settings are read from the database again for each stop, and their
                ' UN_Locode is stored as the stop's country.
                Dim lalamoveSetting As New LalamoveSetting()
                lalamoveSetting.GetSettingFromDatabase()
                ''working
                detailParam.StopCountry = lalamoveSetting.UN_Locode

                ''from control
                Dim newInfoStopControl As SmartucLalamoveStop = newInfoControls(ControlStopInfo)
                Dim ToContactName As String = newInfoStopControl.ContactName
                Dim ToContactNumber As String = newInfoStopControl.ContactPhoneNumber
                Dim Remark As String = newInfoStopControl.UserRemark

                ''working
                detailParam.DeliveryInfoToContactName = ToContactName
                ''working
                detailParam.DeliveryInfoToContactNumber = ToContactNumber
                ''working
                detailParam.Remark = Remark

                '' This is live ordered Delivery and hence there is no IsScheduled Delivery Order record
                SaveDetailResult = LalamoveDBRepo.InsertNewLalamoveNewDeliveryOrderD(detailParam)
                If SaveDetailResult < 1 Then
                    Throw New InvalidOperationException("Delivery Order detail record failed to insert as new record.")
                End If
            Next

        End Sub

        ''' <summary>
        ''' Links each selected document number to the new guid and its stop index. When a fee
        ''' dictionary is given, every document number must be a key in it, or the indexer throws
        ''' KeyNotFoundException. Without a dictionary, the fee stays at Decimal's default of 0.
        ''' </summary>
        Public Sub SaveQuotationNewDODocumentNoRecord(Guid As Guid,
                                                      SelectedDocNoInStops As Dictionary(Of String, Integer),
                                                      DocumentNo_CustomerQuotedFee_Dic As Dictionary(Of String, Decimal))
            For Each KvpPair As KeyValuePair(Of String, Integer) In SelectedDocNoInStops
                Dim documentNo As String = KvpPair.Key
                Dim stopIndex As Integer = KvpPair.Value

                Dim quotedFeePerDocNo As Decimal = Nothing
                If (DocumentNo_CustomerQuotedFee_Dic IsNot Nothing) Then
                    quotedFeePerDocNo = DocumentNo_CustomerQuotedFee_Dic(documentNo)
                End If

                Dim result = LalamoveDBRepo.InsertNewLalamoveNewDODoc(Guid, documentNo, stopIndex, quotedFeePerDocNo)
                If result < 1 Then
                    Throw New InvalidOperationException("Delivery Order DODocumentNo record failed to insert as new record.")
                End If
            Next

        End Sub

        ''' <summary>
        ''' Stores the full serialized response alongside the extracted total, currency, quotation
        ''' ID and local expiry time.
        ''' </summary>
        Public Sub SaveNewQuotationRecord(newGuid As Guid,
                                          quotationDetailResponse As GetQuotationDetail_Response)

            ''dont trim off the invalid objects details, just serialize it for record reference
            Dim JsonResponse As String = JsonConvert.SerializeObject(quotationDetailResponse)

            Dim data As GetQuotationDetail_Response.DataResponse = quotationDetailResponse.data

            ' data is read with ?. here, but the next lines dereference it directly. It relies on
            ' DoSaveQuotationInfo having already rejected a null data object.
            Dim totalAmount As Decimal = data?.GetTotalPrice
            Dim currency As String = data?.GetCurrency
            Dim LalamoveQuotationID As String = data.quotationId
            ' DateTime.ToLocalTime treats a Kind of Utc or Unspecified as UTC before converting.
            Dim ExpireAt As DateTime = data.expiresAt.ToLocalTime ''must convert from utc to local time

            Dim SaveQuotationresult As Integer = LalamoveDBRepo.InsertNewLalamoveQuotationRecordV3(newGuid, JsonResponse, totalAmount, currency, LalamoveQuotationID, ExpireAt)

            If SaveQuotationresult < 1 Then
                Throw New InvalidOperationException("Delivery Order Quotation record record failed to insert as new record.")
            End If
        End Sub


    End Class

    ''' <summary>
    ''' Starts a new delivery order from one document number, using that document's customer record
    ''' as the first drop-off.
    ''' </summary>
    Private Class InitializationWithDocumentNoController

        Private _frm As frmLalamoveNewDeliveryOrder

        Public Sub New(frm As frmLalamoveNewDeliveryOrder)
            _frm = frm
        End Sub

        ''' <summary>
        ''' This method initializes the AcCSM address of the DocumentNo as a LalamoveStop object
        ''' on first Delivery Order
        ''' Then it calls the form to check whether to quote or place the order
        ''' </summary>
        ''' <param name="DocumentNo"></param>
        Public Sub InitializeNewOrderWithDocumentNo(DocumentNo As String)

            ' The selection is set and the stops refreshed before the first drop-off is filled.
            ' The values written to the drop-off afterwards are therefore the ones in place when
            ' CheckDocumentQuoteOrPlaceOrder runs.
            Dim acCsmRecord As LalamoveDataSet.AcCSMRow = GetAcCSMRecord(DocumentNo)
            Dim DoQuotationTa As New TouchFNB.LalamoveDataSetTableAdapters.AcLalamoveDoQuotationTableAdapter

            ' The selection holds exactly one row, the first AcCSM match for the document number.
            _frm._selectedDocumentNoDR = {acCsmRecord}
            _frm.SetSelectedDocumentNoToForm(_frm._selectedDocumentNoDR)

            ''' Refresh available Stops from Document No Infop
            _frm.GetSelectedOrderIn_AllUcLalamoveStops_AndUpdateAllControl()

            SetFirstDestinationAddressInfo(acCsmRecord)

            ' Records the document as delivered at the first drop-off, which pairs the document
            ' with that stop.
            SetFirstDestinationSelectedDropOffDocNo(DocumentNo)

            ' Runs last, after the selection and the first drop-off are both set.
            _frm.CheckDocumentQuoteOrPlaceOrder()
        End Sub

        Private Sub SetFirstDestinationSelectedDropOffDocNo(documentNo As String)

            ' Index 1 is the first drop-off, directly after the pickup at index 0.
            Dim DropOffControl As SmartucLalamoveStop = _frm.GetSmartucLalamoveStopControlByIndex(1)

            ''this is for internal purpose not external purpose
            DropOffControl.SelectedDocNoDropOff = {documentNo}

        End Sub

        ''' <summary>
        ''' Returns only the first row matching the document or receipt number, or Nothing when
        ''' nothing matches.
        ''' </summary>
        Private Function GetAcCSMRecord(DocumentNo As String) As LalamoveDataSet.AcCSMRow

            Dim ta As New TouchFNB.LalamoveDataSetTableAdapters.AcCSMTableAdapter()
            Dim dt As LalamoveDataSet.AcCSMDataTable
            dt = ta.GetDataByDocNo_OR_ReceiptNo(DocumentNo)

            If dt.Rows.Count > 0 Then
                Return CType(dt.Rows(0), LalamoveDataSet.AcCSMRow)
            End If

            Return Nothing
        End Function

        ''' <summary>
        ''' Builds the shipping details from an AcCSM row, where ToString turns DBNull fields into
        ''' empty strings. The four address lines are joined with spaces and only the ends are
        ''' trimmed. For example, "Lot 1", "", "Town", "" gives "Lot 1  Town", keeping the inner
        ''' double space. The phone is ShipTel1 unless it is blank, in which case ShipTel2 is used.
        ''' </summary>
        Private Function GetShippingInfoFromAcCSM(AcCSMRecord As LalamoveDataSet.AcCSMRow) As AcCSMShippingInfo
            Dim row As LalamoveDataSet.AcCSMRow = AcCSMRecord
            With DirectCast(AcCSMRecord.Table, LalamoveDataSet.AcCSMDataTable)
                Dim sAddress1 As String = row(.ShipAddress1Column).ToString()
                Dim sAddress2 As String = row(.ShipAddress2Column).ToString()
                Dim sAddress3 As String = row(.ShipAddress3Column).ToString()
                Dim sAddress4 As String = row(.ShipAddress4Column).ToString()

                Dim StrBuilder As String() = {sAddress1, sAddress2, sAddress3, sAddress4}
                Dim ShipAddress As String = String.Join(" ", StrBuilder)

                ShipAddress = ShipAddress.Trim

                Dim Name As String = row(.CustomerNameColumn).ToString()
                Dim ShipTel1 As String = row(.ShipTel1Column).ToString()
                Dim ShipTel2 As String = row(.ShipTel2Column).ToString()
                Dim ShipContact As String = If(String.IsNullOrWhiteSpace(ShipTel1), ShipTel2, ShipTel1)

                Dim ShippingInfoObj As New AcCSMShippingInfo(ShipAddress, Name, ShipContact)

                Return ShippingInfoObj
            End With
        End Function

        ''' <summary>
        ''' Writes the customer's shipping details into the first drop-off control. The phone number
        ''' is normalised by HandleMalaysiaPhoneNo, and any remark is cleared. The address also goes
        ''' into the address box text before the popup is refreshed.
        ''' </summary>
        Private Sub SetFirstDestinationAddressInfo(acCSMRecord As LalamoveDataSet.AcCSMRow)

            Dim ShipingInfo As AcCSMShippingInfo = GetShippingInfoFromAcCSM(acCSMRecord)

            Dim DropOffControl As SmartucLalamoveStop = _frm.GetSmartucLalamoveStopControlByIndex(1)
            ''' CustomerName
            ''' CustomerShipAddress
            ''' CustomerShipTel1
            Dim sAddress As String = ShipingInfo.Address

            DropOffControl.Address = sAddress ''' Set for the Address property, can remove it
            DropOffControl.ContactName = ShipingInfo.Name
            DropOffControl.ContactPhoneNumber = LalamoveV3_ContactPhoneHelper.HandleMalaysiaPhoneNo(ShipingInfo.PhoneNo)
            DropOffControl.UserRemark = String.Empty
            DropOffControl.btnEdit_Address.Text = sAddress
            DropOffControl.SetPropertiesIntoPopUpAddressInfo()
        End Sub

        ''' <summary>
        ''' Holds the address, customer name and chosen phone number taken from an AcCSM row.
        ''' </summary>
        Private Class AcCSMShippingInfo
            Public Sub New(Address As String, name As String, phoneNo As String)
                Me.Address = Address
                Me.Name = name
                Me.PhoneNo = phoneNo
            End Sub

            Public Property Address As String
            Public Property Name As String
            Public Property PhoneNo As String
        End Class

    End Class


#End Region

End Class
