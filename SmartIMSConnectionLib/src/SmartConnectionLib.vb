Imports System.Data
Imports System.IO
Imports RemObjects.DataAbstract
Imports RemObjects.DataAbstract.Server
Imports RemObjects.SDK
Imports SmartIMSConnectionLib.SmartIMSLibrary
Imports SmartAccLibrary

''' <summary>
''' Holds the client side of a RemObjects SDK connection to the back-office service, and runs SQL,
''' e-invoice and DoMagentoOrderStatusUpdate calls through it. The DB methods catch their own
''' exceptions, add one text line to eRsc and return an empty or zero result, so callers must check
''' eRsc as well as the return value. The constructors are Protected, and Instance and ResetInstance
''' hand out the object kept in FInstance.
''' </summary>
Public Class SmartConnectionLib

    ''' <summary>
    ''' The one object that Instance and ResetInstance create on first use and return afterwards.
    ''' </summary>
    Private Shared FInstance As SmartConnectionLib
    '********** Property: Start ********** 
    Private FServerURL As String
    ''' <summary>
    ''' Only stored. Setting it after construction does not move the channel, so ResetInstance sets
    ''' both the channel's TargetURL and this together.
    ''' </summary>
    Public Property ServerURL() As String
        Get
            Return FServerURL
        End Get
        Set(ByVal Value As String)
            FServerURL = Value
        End Set
    End Property
    Private FServiceName As String
    ''' <summary>
    ''' Copied into SmartRemoteService.ServiceName by the constructors and by ResetInstance; setting
    ''' only this property changes nothing on the connection.
    ''' </summary>
    Public Property ServiceName() As String
        Get
            Return FServiceName
        End Get
        Set(ByVal Value As String)
            FServiceName = Value
        End Set
    End Property

    Private FSmartLoginService As ISmartMultiDBLoginService
    ''' <summary>
    ''' Created by both constructors on the same message and channel as SmartDynamicSQL.
    ''' </summary>
    Public Property SmartLoginService() As ISmartMultiDBLoginService
        Get
            Return FSmartLoginService
        End Get
        Set(ByVal Value As ISmartMultiDBLoginService)
            FSmartLoginService = Value
        End Set
    End Property

    Private FSmartUserInfo As UserInfo
    Public Property SmartUserInfo() As UserInfo
        Get
            Return FSmartUserInfo
        End Get
        Set(ByVal Value As UserInfo)
            FSmartUserInfo = Value
        End Set
    End Property

    Private FSmartRemoteService As RemoteService
    ''' <summary>
    ''' Binds the service name to the shared channel and message, and is what SmartRemoteDataAdapter
    ''' talks through.
    ''' </summary>
    Public Property SmartRemoteService() As RemoteService
        Get
            Return FSmartRemoteService
        End Get
        Set(ByVal Value As RemoteService)
            FSmartRemoteService = Value
        End Set
    End Property

    Private Shared FSmartClientChannel As IpHttpClientChannel
    ''' <summary>
    ''' Shared, so every instance uses the same channel. Each constructor replaces it with a new
    ''' one, while ResetInstance retargets the existing one in place.
    ''' </summary>
    Public Shared Property SmartClientChannel() As IpHttpClientChannel
        Get
            Return FSmartClientChannel
        End Get
        Set(ByVal Value As IpHttpClientChannel)
            FSmartClientChannel = Value
        End Set
    End Property

    Private FSmartBinDataStreamer As Bin2DataStreamer
    ''' <summary>
    ''' Decodes the binary stream from CustomSQLGetData into a DataTable in DBGetTableFromSQL.
    ''' </summary>
    Public Property SmartBinDataStreamer() As Bin2DataStreamer
        Get
            Return FSmartBinDataStreamer
        End Get
        Set(ByVal Value As Bin2DataStreamer)
            FSmartBinDataStreamer = Value
        End Set
    End Property

    Private FSmartMessage As BinMessage
    ''' <summary>
    ''' The one message object shared by the remote service and both proxies. Both constructors turn
    ''' compression on and the maximum-size check off.
    ''' </summary>
    Public Property SmartMessage() As BinMessage
        Get
            Return FSmartMessage
        End Get
        Set(ByVal Value As BinMessage)
            FSmartMessage = Value
        End Set
    End Property

    Private FSmartRemoteAdapter As RemoteDataAdapter
    ''' <summary>
    ''' Wired to SmartRemoteService and SmartBinDataStreamer with DynamicSelect on by both
    ''' constructors.
    ''' </summary>
    Public Property SmartRemoteDataAdapter() As RemoteDataAdapter
        Get
            Return FSmartRemoteAdapter
        End Get
        Set(ByVal Value As RemoteDataAdapter)
            FSmartRemoteAdapter = Value
        End Set
    End Property
    '********** Property: End ********** 
    '********** Procedure: Start ********** 
    ' Smart Connection Library
    Private FSmartDynamicSQL As ISmartIMSService

    ''' <summary>
    ''' Proxy that the DB and DoMagentoUpdateOrderStatus methods call. The e-invoice updates reach
    ''' it through SmartCommand, which calls SmartConnectionLib.Instance rather than Me.
    ''' </summary>
    Public Property SmartDynamicSQL() As ISmartIMSService
        Get
            Return FSmartDynamicSQL
        End Get
        Set(ByVal Value As ISmartIMSService)
            FSmartDynamicSQL = Value
        End Set
    End Property
#Region "DB Method"

    ''' <summary>
    ''' Asks the server for the rows of sSQL as a binary stream, passing True and iMaxRecords on
    ''' unchanged, then decodes the stream into a table named sTableName. A failure adds
    ''' "DBGetTableFromSQL Exception with message: " plus the text to eRsc and still returns the
    ''' table, so an empty table alone does not tell no rows from an error.
    ''' </summary>
    Public Function DBGetTableFromSQL(sTableName As String, _
                                      sSQL As String, ByRef eRsc As SmartAccErrMsgList, _
                                      Optional iMaxRecords As Integer = -1) As DataTable
        ' Created before the Try, so the caller gets a table even when the call throws.
        Dim dataTable As New DataTable(sTableName)
        Try
            'Header
            Dim binaryStream As Types.Binary

            'Get binaryStream
            binaryStream = SmartDynamicSQL.CustomSQLGetData(sSQL, True, iMaxRecords)

            'Read binaryStream to DataTable
            SmartBinDataStreamer.ReadDataTable(binaryStream, "SQLResult", dataTable, True, True)

        Catch e As Exception
            eRsc.Add("DBGetTableFromSQL Exception with message: " & e.Message)
        End Try
        Return dataTable
    End Function
    ''' <summary>
    ''' The server sends the dataset as XML with its schema. That schema is read back, so the tables
    ''' keep the server's column types.
    ''' </summary>
    Public Function DBGetDatasetFromSQL(paramDatasetName As String, _
                                        sSQL As String, ByRef eRsc As SmartAccErrMsgList) As DataSet
        Dim dataSet As New DataSet(paramDatasetName)
        Try
            'Header
            Dim binaryStream As Types.Binary

            'Get binaryStream
            binaryStream = SmartDynamicSQL.CustomSQLGetDataset(sSQL)

            ' A Nothing stream adds no message to eRsc; the caller then sees only a DataSet with
            ' no tables.
            If Not binaryStream Is Nothing Then
                dataSet.ReadXml(binaryStream, XmlReadMode.ReadSchema)
            End If

        Catch e As Exception
            eRsc.Add("DBGetDatasetFromSQL Exception with message: " & e.Message)
        End Try
        Return dataSet
    End Function

    Public Function DBExecuteSQL(sSQL As String, ByRef eRsc As SmartAccErrMsgList) As Integer
        ' Stays 0 when the call throws, so 0 together with an eRsc line means failure. The
        ' e-invoice updates here treat anything not above 0 as False.
        Dim totalResultRecord As Integer
        Try
            'Execute SQL
            totalResultRecord = SmartDynamicSQL.CustomSQLExecuteCommand(sSQL)

        Catch e As Exception
            eRsc.Add("DBExecuteSQL Exception with message: " & e.Message)
        End Try
        Return totalResultRecord
    End Function
#End Region
#Region "Magento Method"
    ''' <summary>
    ''' Passes every argument to DoMagentoOrderStatusUpdate on the server and returns the dataset it
    ''' sends back. paramResult is True only when the first row of the first table has
    ''' RequestIsSuccess equal to "Y".
    ''' </summary>
    Public Function DoMagentoUpdateOrderStatus(paramAcMagentoStoreID As String, paramAcMagentoStoreDesc As String, paramIsActive As String, _
                                                    paramMagentoStoreID As String, paramMagentoAPIUrl As String, paramMagentoUserName As String, paramMagentoPassword As String, _
                                                    paramMG_Entity_ID As Int64, paramMG_Increment_ID As String, paramMG_Status_UpdateTo As String, _
                                                    paramAcClientSocketID As String, paramAcLocationID As String, paramAcTerminalID As String, paramAcPersonalID As String, _
                                                    ByRef eRsc As SmartAccErrMsgList, ByRef paramResult As Boolean) As DataSet
        Dim bResult As Boolean = False
        Dim dataSet As New DataSet("MagentoOrderStatus")
        Try
            Dim BinaryStream As Types.Binary
            BinaryStream = Me.SmartDynamicSQL.DoMagentoOrderStatusUpdate(paramAcMagentoStoreID, paramAcMagentoStoreDesc, paramIsActive, _
                                                     paramMagentoStoreID, paramMagentoAPIUrl, paramMagentoUserName, paramMagentoPassword, _
                                                     paramMG_Entity_ID, paramMG_Increment_ID, paramMG_Status_UpdateTo, _
                                                     paramAcClientSocketID, paramAcLocationID, paramAcTerminalID, paramAcPersonalID)
            ' A Nothing stream leaves paramResult False and adds nothing to eRsc.
            If Not BinaryStream Is Nothing Then
                dataSet.ReadXml(BinaryStream, XmlReadMode.ReadSchema)

                ' Tables(0) throws when the XML held no table. The catch below turns that into an
                ' eRsc line and a False result.
                Dim dataTable As DataTable = dataSet.Tables(0)

                If dataTable.Rows.Count > 0 Then
                    ' String.Equals is ordinal and case-sensitive, so only exactly "Y" succeeds;
                    ' "y" or "Yes" gives False.
                    If dataTable.Rows(0)("RequestIsSuccess").ToString.Equals("Y") Then
                        bResult = True
                    Else
                        bResult = False
                    End If
                Else
                    bResult = False
                    ' An empty result table is the only non-exception case here that records a
                    ' message.
                    eRsc.Add(String.Format("Server socket unable to create record for the request of {0}", paramMG_Increment_ID))
                End If
            End If

        Catch e As Exception
            bResult = False
            eRsc.Add(String.Format("DoMagentoUpdateOrderStatus Exception with message: {0}", e.Message))
        End Try

        ' Set after the Try, so the caller's flag is written even when an exception was caught.
        paramResult = bResult
        Return dataSet
    End Function
#End Region
#Region "EInvoice Method"
    ' The e-invoice record of a document is the AcEInvoiceTransactionM row of its type and number.
    Private Const EInvoiceWhere As String = " Where DocumentType=@DocumentType#s And DocumentNumber=@DocumentNumber#s"

    ''' <summary>
    ''' Appends the document filter to sSQL and fills it. For type INV and number A'1, the tail
    ''' becomes Where DocumentType='INV' And DocumentNumber='A''1', because #s values are quoted
    ''' with inner quotes doubled.
    ''' </summary>
    Private Function EInvoiceCommand(sSQL As String, paramDocumentType As String, paramDocumentNo As String) As SmartCommand
        Dim cmd As New SmartCommand(sSQL & EInvoiceWhere)
        cmd.SetParameter("DocumentType", paramDocumentType)
        cmd.SetParameter("DocumentNumber", paramDocumentNo)
        Return cmd
    End Function

    ''' <summary>
    ''' Runs through DBGetDatasetFromSQL on Me, so the rows come with their schema, and a failure
    ''' shows as a DataSet with no tables plus an eRsc line.
    ''' </summary>
    Public Function DoEInvoiceGetEInvoiceReportData(paramDocumentType As String, paramDocumentNo As String, ByRef eRsc As SmartAccErrMsgList) As DataSet
        Dim cmd = EInvoiceCommand("Select * From AcEInvoiceTransactionM", paramDocumentType, paramDocumentNo)
        Return DBGetDatasetFromSQL("EInvoiceReportData", cmd.GenerateScript(cmd.SQL), eRsc)
    End Function

    Public Function DoEInvoiceUpdateBuyerInfo(paramDocumentType As String, paramDocumentNo As String, paramRegName As String, paramRegTIN As String, paramRegNumber As String, _
                                              paramIsMalaysian As String, paramRegType As String, paramRegNumberNRIC As String, paramRegNumberPassport As String, _
                                              paramRegNumberBRN As String, paramRegNumberArmy As String, paramRegSSTNumber As String, paramRegEmail As String, _
                                              paramRegContactNumber As String, paramAddressLine0 As String, paramAddressLine1 As String, paramAddressLine2 As String, _
                                              paramAddressPostalZone As String, paramAddressCityName As String, paramAddressStateID As String, paramAddressCountryID As String, _
                                              ByRef eRsc As SmartAccErrMsgList) As Boolean
        ' Every marker here is #s, so each buyer value is written as quoted text, whatever it
        ' holds.
        Dim cmd = EInvoiceCommand("Update AcEInvoiceTransactionM Set EInvoiceRegName_Buyer=@RegName#s, EInvoiceRegTIN_Buyer=@RegTIN#s, EInvoiceRegNumber_Buyer=@RegNumber#s, " &
            "EInvoiceBuyerIsMalaysian=@IsMalaysian#s, EInvoiceBuyerRegType=@RegType#s, EInvoiceBuyerRegNumber_NRIC=@NRIC#s, EInvoiceBuyerRegNumber_PASSPORT=@Passport#s, " &
            "EInvoiceBuyerRegNumber_BRN=@BRN#s, EInvoiceBuyerRegNumber_ARMY=@Army#s, EInvoiceRegSSTNumber_Buyer=@SST#s, EInvoiceRegEmail_Buyer=@Email#s, " &
            "EInvoiceRegContactNumber_Buyer=@Contact#s, EInvoiceAddressLine0_Buyer=@Line0#s, EInvoiceAddressLine1_Buyer=@Line1#s, EInvoiceAddressLine2_Buyer=@Line2#s, " &
            "EInvoiceAddressPostalZone_Buyer=@Postal#s, EInvoiceAddressCityName_Buyer=@City#s, AcEInvoiceAddressStateID_Buyer=@State#s, AcEInvoiceAddressCountryID_Buyer=@Country#s",
            paramDocumentType, paramDocumentNo)
        ' values and names pair by index, so both arrays must keep the same order and length. A
        ' name with no marker in the SQL makes SetParameter throw an ArgumentException that is not
        ' caught here. A Nothing value becomes '' through Convert.ToString.
        Dim values = New String() {paramRegName, paramRegTIN, paramRegNumber, paramIsMalaysian, paramRegType, paramRegNumberNRIC, paramRegNumberPassport, paramRegNumberBRN,
            paramRegNumberArmy, paramRegSSTNumber, paramRegEmail, paramRegContactNumber, paramAddressLine0, paramAddressLine1, paramAddressLine2, paramAddressPostalZone,
            paramAddressCityName, paramAddressStateID, paramAddressCountryID}
        Dim names = New String() {"RegName", "RegTIN", "RegNumber", "IsMalaysian", "RegType", "NRIC", "Passport", "BRN", "Army", "SST", "Email", "Contact",
            "Line0", "Line1", "Line2", "Postal", "City", "State", "Country"}
        For i As Integer = 0 To names.Length - 1
            cmd.SetParameter(names(i), values(i))
        Next
        ' True only when at least one row changed. A document with no e-invoice row gives False
        ' with no eRsc line.
        Return cmd.ExecuteNonQueryCommand(eRsc) > 0
    End Function

    ''' <summary>
    ''' Sets the document flow of the matching row, with the same True-only-when-a-row-changed
    ''' result.
    ''' </summary>
    Public Function DoEInvoiceTestSetDocumentFlow(paramDocumentType As String, paramDocumentNo As String, paramDocumentFlow As String, ByRef eRsc As SmartAccErrMsgList) As Boolean
        Dim cmd = EInvoiceCommand("Update AcEInvoiceTransactionM Set AcEInvoiceDocumentFlowID=@DocumentFlow#s", paramDocumentType, paramDocumentNo)
        cmd.SetParameter("DocumentFlow", paramDocumentFlow)
        Return cmd.ExecuteNonQueryCommand(eRsc) > 0
    End Function

    ''' <summary>
    ''' Reads the four status columns of the first matching row into the ByRef arguments, which keep
    ''' their old values when False is returned.
    ''' </summary>
    Public Function DoEInvoiceGetDocumentStatus(paramDocumentType As String, paramDocumentNo As String, ByRef paramDocumentFlow As String, ByRef paramDocumentStatus As String, _
                                                ByRef paramDocumentOverallStatus As String, ByRef paramDocumentLink As String, ByRef eRsc As SmartAccErrMsgList) As Boolean
        Dim cmd = EInvoiceCommand("Select AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, EInvoiceValidationLink From AcEInvoiceTransactionM",
                                  paramDocumentType, paramDocumentNo)
        Dim dataTable = cmd.ExecuteDataTable(eRsc)
        ' If the query itself failed, DBGetTableFromSQL has already added its line and returned an
        ' empty table, so eRsc then holds two messages.
        If dataTable.Rows.Count = 0 Then
            eRsc.Add(String.Format("No e-invoice record of {0} {1}", paramDocumentType, paramDocumentNo))
            Return False
        End If
        With dataTable.Rows(0)
            ' A NULL column arrives as DBNull, whose ToString gives an empty string.
            paramDocumentFlow = .Item("AcEInvoiceDocumentFlowID").ToString
            paramDocumentStatus = .Item("AcEInvoiceDocumentStatusID").ToString
            paramDocumentOverallStatus = .Item("AcEInvoiceDocumentOverallStatusID").ToString
            paramDocumentLink = .Item("EInvoiceValidationLink").ToString
        End With
        Return True
    End Function

    ' Writes the values into the AcEInvoiceTransactionM row whose ID is the first of them: dates as
    ' date and time, numbers as numbers, True and False as Y and N, the rest as text.
    Private Function EInvoiceUpdateTransaction(names As String(), values As Object(), ByRef eRsc As SmartAccErrMsgList) As Boolean
        ' Starts at 1 because names(0) is the key column, which goes in the Where clause and not
        ' in the Set list.
        Dim sets As New List(Of String)
        For i As Integer = 1 To names.Length - 1
            ' The marker type follows the runtime type of the value. Nothing, Boolean, Single,
            ' Short and DBNull all fall to s, so a Nothing date is written as '' and a Boolean
            ' goes in as quoted text.
            Dim sType As String = If(TypeOf values(i) Is Date, "t", If(TypeOf values(i) Is Decimal OrElse TypeOf values(i) Is Integer OrElse TypeOf values(i) Is Long OrElse TypeOf values(i) Is Double, "n", "s"))
            ' For name Flow with a string value this adds Flow=@Flow#s.
            sets.Add(String.Format("{0}=@{0}#{1}", names(i), sType))
        Next
        ' The key is always #s. For names ID, Flow and Start with values 5, "X" and a Date, the
        ' SQL is Update AcEInvoiceTransactionM Set Flow=@Flow#s, Start=@Start#t Where ID=@ID#s,
        ' and ID is then filled as '5'.
        Dim cmd As New SmartCommand(String.Format("Update AcEInvoiceTransactionM Set {0} Where {1}=@{1}#s", String.Join(", ", sets), names(0)))
        For i As Integer = 0 To names.Length - 1
            ' Runs from 0 so the key gets its value too. Booleans pass through
            ' SmartLib.ConvertBooleanToYN before reaching SetParameter. A value that CDec or CDate
            ' cannot convert throws here and is not caught.
            cmd.SetParameter(names(i), If(TypeOf values(i) Is Boolean, SmartLib.ConvertBooleanToYN(CBool(values(i))), values(i)))
        Next
        ' Executes through SmartCommand, which uses SmartConnectionLib.Instance, and returns True
        ' only when a row changed.
        Return cmd.ExecuteNonQueryCommand(eRsc) > 0
    End Function

    ''' <summary>
    ''' Writes the result of a document submission into the row whose ID is the first argument. Each
    ''' later argument goes to the column named at the same position in the name list, so any new
    ''' argument needs a name at the matching index.
    ''' </summary>
    Public Function DoEInvoiceActions_SubmitDocument_UpdateData(AcEInvoiceTransactionMID As Object, AcEInvoiceDocumentFlowID As Object, AcEInvoiceDocumentStatusID As Object, AcEInvoiceDocumentOverallStatusID As Object,
        EInvoiceSubmissionUUID As Object, EInvoiceValidationUUID As Object, EInvoiceSubmissionDocumentUUID As Object, EInvoiceSubmissionDocumentInvoiceCodeNumber As Object,
        EInvoiceSubmissionDocumentIsRejected As Object, EInvoiceSubmissionDocumentRejectedErrorCode As Object, EInvoiceSubmissionDocumentRejectedErrorMessage As Object, EInvoiceSubmissionDocumentRejectedErrorTarget As Object,
        EInvoiceSubmissionDocumentRejectedErrorDetails As Object, EInvoiceSubmissionRequestDate As Object, EInvoiceSubmissionRequestBy As Object, EInvoiceSubmissionRequestBody As Object,
        EInvoiceSubmissionResponseDate As Object, EInvoiceSubmissionResponseBy As Object, EInvoiceSubmissionResponseBody As Object, EInvoiceSubmissionResponseIsError As Object,
        EInvoiceSubmissionResponseErrorHttpStatusCode As Object, EInvoiceSubmissionResponseErrorCode As Object, EInvoiceSubmissionResponseErrorMessage As Object, EInvoiceSubmissionResponseErrorTarget As Object,
        EInvoiceSubmissionResponseErrorDetails As Object, EInvoiceProcessLog As Object, EInvoiceProcessName As Object, EInvoiceProcessBy As Object,
        EInvoiceProcessStartDate As Object, EInvoiceProcessEndDate As Object,
        ByRef eRsc As SmartAccErrMsgList) As Boolean
        Return EInvoiceUpdateTransaction(New String() {"AcEInvoiceTransactionMID", "AcEInvoiceDocumentFlowID", "AcEInvoiceDocumentStatusID", "AcEInvoiceDocumentOverallStatusID", "EInvoiceSubmissionUUID",
            "EInvoiceValidationUUID", "EInvoiceSubmissionDocumentUUID", "EInvoiceSubmissionDocumentInvoiceCodeNumber", "EInvoiceSubmissionDocumentIsRejected", "EInvoiceSubmissionDocumentRejectedErrorCode",
            "EInvoiceSubmissionDocumentRejectedErrorMessage", "EInvoiceSubmissionDocumentRejectedErrorTarget", "EInvoiceSubmissionDocumentRejectedErrorDetails", "EInvoiceSubmissionRequestDate", "EInvoiceSubmissionRequestBy",
            "EInvoiceSubmissionRequestBody", "EInvoiceSubmissionResponseDate", "EInvoiceSubmissionResponseBy", "EInvoiceSubmissionResponseBody", "EInvoiceSubmissionResponseIsError",
            "EInvoiceSubmissionResponseErrorHttpStatusCode", "EInvoiceSubmissionResponseErrorCode", "EInvoiceSubmissionResponseErrorMessage", "EInvoiceSubmissionResponseErrorTarget", "EInvoiceSubmissionResponseErrorDetails",
            "EInvoiceProcessLog", "EInvoiceProcessName", "EInvoiceProcessBy", "EInvoiceProcessStartDate", "EInvoiceProcessEndDate"},
            New Object() {AcEInvoiceTransactionMID, AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, EInvoiceSubmissionUUID, EInvoiceValidationUUID,
            EInvoiceSubmissionDocumentUUID, EInvoiceSubmissionDocumentInvoiceCodeNumber, EInvoiceSubmissionDocumentIsRejected, EInvoiceSubmissionDocumentRejectedErrorCode, EInvoiceSubmissionDocumentRejectedErrorMessage, EInvoiceSubmissionDocumentRejectedErrorTarget,
            EInvoiceSubmissionDocumentRejectedErrorDetails, EInvoiceSubmissionRequestDate, EInvoiceSubmissionRequestBy, EInvoiceSubmissionRequestBody, EInvoiceSubmissionResponseDate, EInvoiceSubmissionResponseBy,
            EInvoiceSubmissionResponseBody, EInvoiceSubmissionResponseIsError, EInvoiceSubmissionResponseErrorHttpStatusCode, EInvoiceSubmissionResponseErrorCode, EInvoiceSubmissionResponseErrorMessage, EInvoiceSubmissionResponseErrorTarget,
            EInvoiceSubmissionResponseErrorDetails, EInvoiceProcessLog, EInvoiceProcessName, EInvoiceProcessBy, EInvoiceProcessStartDate, EInvoiceProcessEndDate}, eRsc)
    End Function
    ''' <summary>
    ''' Writes the validation fields and the fetched submission and document output into the row
    ''' given by the first argument. Names and values pair by position as in the submit update.
    ''' </summary>
    Public Function DoEInvoiceActions_GetSubmission_UpdateData(AcEInvoiceTransactionMID As Object, AcEInvoiceDocumentFlowID As Object, AcEInvoiceDocumentStatusID As Object, AcEInvoiceDocumentOverallStatusID As Object,
        EInvoiceSubmissionUUID As Object, EInvoiceValidationUUID As Object, EInvoiceValidationDateTime As Object, EInvoiceValidationDate As Object,
        EInvoiceValidationLink As Object, EInvoiceGetSubmissionRequestDate As Object, EInvoiceGetSubmissionRequestBy As Object, EInvoiceGetSubmissionRequestBody As Object,
        EInvoiceGetSubmissionResponseDate As Object, EInvoiceGetSubmissionResponseBy As Object, EInvoiceGetSubmissionResponseBody As Object, EInvoiceGetSubmissionResponseIsError As Object,
        EInvoiceGetSubmissionResponseErrorHttpStatusCode As Object, EInvoiceGetSubmissionResponseErrorCode As Object, EInvoiceGetSubmissionResponseErrorMessage As Object, EInvoiceGetSubmissionResponseErrorTarget As Object,
        EInvoiceGetSubmissionResponseErrorDetails As Object, EInvoiceGetSubmissionOutputSubmissionUUID As Object, EInvoiceGetSubmissionOutputDocumentCount As Object, EInvoiceGetSubmissionOutputDateTimeReceived As Object,
        EInvoiceGetSubmissionOutputOverallStatus As Object, EInvoiceGetSubmissionOutputDocumentUUID As Object, EInvoiceGetSubmissionOutputDocumentSubmissionUUID As Object, EInvoiceGetSubmissionOutputDocumentLongID As Object,
        EInvoiceGetSubmissionOutputDocumentInternalID As Object, EInvoiceGetSubmissionOutputDocumentTypeName As Object, EInvoiceGetSubmissionOutputDocumentTypeVersionName As Object, EInvoiceGetSubmissionOutputDocumentIssuerTIN As Object,
        EInvoiceGetSubmissionOutputDocumentIssuerName As Object, EInvoiceGetSubmissionOutputDocumentReceiverID As Object, EInvoiceGetSubmissionOutputDocumentReceiverName As Object, EInvoiceGetSubmissionOutputDocumentDateTimeIssued As Object,
        EInvoiceGetSubmissionOutputDocumentDateTimeReceived As Object, EInvoiceGetSubmissionOutputDocumentDateTimeValidated As Object, EInvoiceGetSubmissionOutputDocumentTotalSales As Object, EInvoiceGetSubmissionOutputDocumentTotalDiscount As Object,
        EInvoiceGetSubmissionOutputDocumentNetAmount As Object, EInvoiceGetSubmissionOutputDocumentTotal As Object, EInvoiceGetSubmissionOutputDocumentStatus As Object, EInvoiceGetSubmissionOutputCancelDateTime As Object,
        EInvoiceGetSubmissionOutputRejectRequestDateTime As Object, EInvoiceGetSubmissionOutputDocumentStatusReason As Object, EInvoiceGetSubmissionOutputDocumentCreatedByUserID As Object, EInvoiceProcessLog As Object,
        EInvoiceProcessBy As Object, EInvoiceProcessName As Object, EInvoiceProcessStartDate As Object, EInvoiceProcessEndDate As Object,
        ByRef eRsc As SmartAccErrMsgList) As Boolean
        Return EInvoiceUpdateTransaction(New String() {"AcEInvoiceTransactionMID", "AcEInvoiceDocumentFlowID", "AcEInvoiceDocumentStatusID", "AcEInvoiceDocumentOverallStatusID", "EInvoiceSubmissionUUID",
            "EInvoiceValidationUUID", "EInvoiceValidationDateTime", "EInvoiceValidationDate", "EInvoiceValidationLink", "EInvoiceGetSubmissionRequestDate",
            "EInvoiceGetSubmissionRequestBy", "EInvoiceGetSubmissionRequestBody", "EInvoiceGetSubmissionResponseDate", "EInvoiceGetSubmissionResponseBy", "EInvoiceGetSubmissionResponseBody",
            "EInvoiceGetSubmissionResponseIsError", "EInvoiceGetSubmissionResponseErrorHttpStatusCode", "EInvoiceGetSubmissionResponseErrorCode", "EInvoiceGetSubmissionResponseErrorMessage", "EInvoiceGetSubmissionResponseErrorTarget",
            "EInvoiceGetSubmissionResponseErrorDetails", "EInvoiceGetSubmissionOutputSubmissionUUID", "EInvoiceGetSubmissionOutputDocumentCount", "EInvoiceGetSubmissionOutputDateTimeReceived", "EInvoiceGetSubmissionOutputOverallStatus",
            "EInvoiceGetSubmissionOutputDocumentUUID", "EInvoiceGetSubmissionOutputDocumentSubmissionUUID", "EInvoiceGetSubmissionOutputDocumentLongID", "EInvoiceGetSubmissionOutputDocumentInternalID", "EInvoiceGetSubmissionOutputDocumentTypeName",
            "EInvoiceGetSubmissionOutputDocumentTypeVersionName", "EInvoiceGetSubmissionOutputDocumentIssuerTIN", "EInvoiceGetSubmissionOutputDocumentIssuerName", "EInvoiceGetSubmissionOutputDocumentReceiverID", "EInvoiceGetSubmissionOutputDocumentReceiverName",
            "EInvoiceGetSubmissionOutputDocumentDateTimeIssued", "EInvoiceGetSubmissionOutputDocumentDateTimeReceived", "EInvoiceGetSubmissionOutputDocumentDateTimeValidated", "EInvoiceGetSubmissionOutputDocumentTotalSales", "EInvoiceGetSubmissionOutputDocumentTotalDiscount",
            "EInvoiceGetSubmissionOutputDocumentNetAmount", "EInvoiceGetSubmissionOutputDocumentTotal", "EInvoiceGetSubmissionOutputDocumentStatus", "EInvoiceGetSubmissionOutputCancelDateTime", "EInvoiceGetSubmissionOutputRejectRequestDateTime",
            "EInvoiceGetSubmissionOutputDocumentStatusReason", "EInvoiceGetSubmissionOutputDocumentCreatedByUserID", "EInvoiceProcessLog", "EInvoiceProcessBy", "EInvoiceProcessName",
            "EInvoiceProcessStartDate", "EInvoiceProcessEndDate"},
            New Object() {AcEInvoiceTransactionMID, AcEInvoiceDocumentFlowID, AcEInvoiceDocumentStatusID, AcEInvoiceDocumentOverallStatusID, EInvoiceSubmissionUUID, EInvoiceValidationUUID,
            EInvoiceValidationDateTime, EInvoiceValidationDate, EInvoiceValidationLink, EInvoiceGetSubmissionRequestDate, EInvoiceGetSubmissionRequestBy, EInvoiceGetSubmissionRequestBody,
            EInvoiceGetSubmissionResponseDate, EInvoiceGetSubmissionResponseBy, EInvoiceGetSubmissionResponseBody, EInvoiceGetSubmissionResponseIsError, EInvoiceGetSubmissionResponseErrorHttpStatusCode, EInvoiceGetSubmissionResponseErrorCode,
            EInvoiceGetSubmissionResponseErrorMessage, EInvoiceGetSubmissionResponseErrorTarget, EInvoiceGetSubmissionResponseErrorDetails, EInvoiceGetSubmissionOutputSubmissionUUID, EInvoiceGetSubmissionOutputDocumentCount, EInvoiceGetSubmissionOutputDateTimeReceived,
            EInvoiceGetSubmissionOutputOverallStatus, EInvoiceGetSubmissionOutputDocumentUUID, EInvoiceGetSubmissionOutputDocumentSubmissionUUID, EInvoiceGetSubmissionOutputDocumentLongID, EInvoiceGetSubmissionOutputDocumentInternalID, EInvoiceGetSubmissionOutputDocumentTypeName,
            EInvoiceGetSubmissionOutputDocumentTypeVersionName, EInvoiceGetSubmissionOutputDocumentIssuerTIN, EInvoiceGetSubmissionOutputDocumentIssuerName, EInvoiceGetSubmissionOutputDocumentReceiverID, EInvoiceGetSubmissionOutputDocumentReceiverName, EInvoiceGetSubmissionOutputDocumentDateTimeIssued,
            EInvoiceGetSubmissionOutputDocumentDateTimeReceived, EInvoiceGetSubmissionOutputDocumentDateTimeValidated, EInvoiceGetSubmissionOutputDocumentTotalSales, EInvoiceGetSubmissionOutputDocumentTotalDiscount, EInvoiceGetSubmissionOutputDocumentNetAmount, EInvoiceGetSubmissionOutputDocumentTotal,
            EInvoiceGetSubmissionOutputDocumentStatus, EInvoiceGetSubmissionOutputCancelDateTime, EInvoiceGetSubmissionOutputRejectRequestDateTime, EInvoiceGetSubmissionOutputDocumentStatusReason, EInvoiceGetSubmissionOutputDocumentCreatedByUserID, EInvoiceProcessLog,
            EInvoiceProcessBy, EInvoiceProcessName, EInvoiceProcessStartDate, EInvoiceProcessEndDate}, eRsc)
    End Function
    ''' <summary>
    ''' Touches only the process log, process by, process name and the start and end dates of the
    ''' row given by the first argument.
    ''' </summary>
    Public Function DoEInvoiceActions_GetDocumentDetails_UpdateData(AcEInvoiceTransactionMID As Object, EInvoiceProcessLog As Object, EInvoiceProcessBy As Object, EInvoiceProcessName As Object,
        EInvoiceProcessStartDate As Object, EInvoiceProcessEndDate As Object,
        ByRef eRsc As SmartAccErrMsgList) As Boolean
        Return EInvoiceUpdateTransaction(New String() {"AcEInvoiceTransactionMID", "EInvoiceProcessLog", "EInvoiceProcessBy", "EInvoiceProcessName", "EInvoiceProcessStartDate",
            "EInvoiceProcessEndDate"},
            New Object() {AcEInvoiceTransactionMID, EInvoiceProcessLog, EInvoiceProcessBy, EInvoiceProcessName, EInvoiceProcessStartDate, EInvoiceProcessEndDate}, eRsc)
    End Function
#End Region
    ''' <summary>
    ''' Builds the channel, message, streamer, remote service, adapter and both proxies with the
    ''' default URL and service name, and with pooling and a timeout on the channel.
    ''' </summary>
    Protected Sub New()
        '********** Procedure: Start ********** 
        'Customizing Procedure Start Here
        If Me.ServerURL = String.Empty Then
            Me.ServerURL = "http://127.0.0.1:8000/bin"
        End If
        If Me.ServiceName = String.Empty Then
            Me.ServiceName = "SmartIMSService"
        End If

        SmartRemoteService = New RemoteService()
        ' Replaces the Shared channel, so any earlier instance's proxies keep the old channel
        ' object while FSmartClientChannel points to the new one.
        SmartClientChannel() = New IpHttpClientChannel()
        SmartMessage = New BinMessage()
        SmartBinDataStreamer = New Bin2DataStreamer()
        SmartRemoteDataAdapter = New RemoteDataAdapter()

        With SmartClientChannel
            .TargetURL = ServerURL
            .UseConnectionPooling = True
            ' Pooling and the timeout are set only in this constructor. The other constructor
            ' leaves both at the channel's own defaults.
            .Timeout = 300
        End With

        With SmartMessage
            .UseCompression = True
            .EnforceMaxMessageSize = False
        End With

        With SmartRemoteService
            .ServiceName = ServiceName
            .Channel = SmartClientChannel
            .Message = SmartMessage
        End With

        With SmartRemoteDataAdapter
            .RemoteService = SmartRemoteService
            .DataStreamer = SmartBinDataStreamer
            .DynamicSelect = True
        End With

        ' Both proxies are created on the same message and channel objects wired up above.
        SmartDynamicSQL = CoSmartIMSService.Create(SmartMessage, SmartClientChannel)
        SmartLoginService = CoSmartMultiDBLoginService.Create(SmartMessage, SmartClientChannel)
        'Customizing Procedure End Here
        '********** Procedure: End ********** 
    End Sub
    ''' <summary>
    ''' Used only by ResetInstance when no instance exists yet, so the first object is built with
    ''' the given URL and service name instead of the defaults.
    ''' </summary>
    Protected Sub New(ByVal sTargetURL As String, ByVal sServiceName As String)
        '********** Procedure: Start ********** 
        'Customizing Procedure Start Here

        Me.ServerURL = sTargetURL
        Me.ServiceName = sServiceName

        SmartRemoteService = New RemoteService()
        SmartClientChannel() = New IpHttpClientChannel()
        SmartMessage = New BinMessage()
        SmartBinDataStreamer = New Bin2DataStreamer()
        SmartRemoteDataAdapter = New RemoteDataAdapter()

        With SmartClientChannel
            ' Only TargetURL is set here; UseConnectionPooling and Timeout stay as the new channel
            ' has them.
            .TargetURL = ServerURL
        End With

        With SmartMessage
            .UseCompression = True
            .EnforceMaxMessageSize = False
        End With

        With SmartRemoteService
            .ServiceName = ServiceName
            .Channel = SmartClientChannel
            .Message = SmartMessage
        End With

        With SmartRemoteDataAdapter
            .RemoteService = SmartRemoteService
            .DataStreamer = SmartBinDataStreamer
            .DynamicSelect = True
        End With

        SmartDynamicSQL = CoSmartIMSService.Create(SmartMessage, SmartClientChannel)
        SmartLoginService = CoSmartMultiDBLoginService.Create(SmartMessage, SmartClientChannel)
        'Customizing Procedure End Here
        '********** Procedure: End ********** 
    End Sub


    ''' <summary>
    ''' Creates the object with the default constructor on the first call. If ResetInstance ran
    ''' first, its object is returned instead.
    ''' </summary>
    Public Shared Function Instance() As SmartConnectionLib
        If FInstance Is Nothing Then
            FInstance = New SmartConnectionLib()
        End If
        Return FInstance
    End Function
    ''' <summary>
    ''' With no instance yet, builds one from the arguments. Otherwise it updates the existing
    ''' object in place, without recreating the channel, the message or the proxies.
    ''' </summary>
    Public Shared Function ResetInstance(ByVal sTargetURL As String, ByVal sServiceName As String) As SmartConnectionLib
        If FInstance Is Nothing Then
            FInstance = New SmartConnectionLib(sTargetURL, sServiceName)
        Else
            ' The Shared channel object is retargeted directly, and ServerURL is kept in step with
            ' it.
            FSmartClientChannel.TargetURL = sTargetURL
            FInstance.ServerURL = sTargetURL
            FInstance.ServiceName = sServiceName
            ' ServiceName and the RemoteService name are both updated, so the two stay equal.
            FInstance.SmartRemoteService.ServiceName = sServiceName
        End If
        Return FInstance
    End Function
    '********** Procedure: End ********** 

End Class
