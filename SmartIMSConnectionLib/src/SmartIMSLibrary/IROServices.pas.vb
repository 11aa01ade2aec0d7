Option Strict On
Option Explicit On

Imports System
Imports RemObjects.SDK


Namespace SmartIMSLibrary
  ''' <summary>
  ''' Server contract that extends the Data Abstract service with raw SQL calls, file transfer,
  ''' license and cover queries, approval messaging, database backup and a store order update; SQL
  ''' text travels from the client as a plain string, and result sets come back as RemObjects Binary
  ''' payloads.
  ''' </summary>
  Public Interface ISmartIMSService
      Inherits RemObjects.DataAbstract.Server.IDataAbstractService
    ''' <summary>
    ''' aIncludeSchema and aMaxRecords shape the Binary returned for one SQL statement, while
    ''' CustomSQLGetDataset below takes only the SQL text, so a caller needing a row cap or a schema
    ''' choice has to use this call.
    ''' </summary>
    Function CustomSQLGetData(ByVal aSQLText As String, ByVal aIncludeSchema As Boolean, ByVal aMaxRecords As Integer) As RemObjects.SDK.Types.Binary
    Function CustomSQLGetDataset(ByVal aSQLText As String) As RemObjects.SDK.Types.Binary
    ''' <summary>
    ''' Both Compress calls take their own connection string instead of relying on a default, and
    ''' report only success or failure as a Boolean; the Record variant adds a file source argument
    ''' next to the file name.
    ''' </summary>
    Function CompressDataToFile(ByVal aSQLText As String, ByVal aFileName As String, ByVal aConnectionString As String) As Boolean
    Function CompressDataToRecord(ByVal aSQLText As String, ByVal aFileName As String, ByVal aFileSource As String, ByVal aConnectionString As String) As Boolean
    ''' <summary>
    ''' Returns an Integer, unlike CustomSQLClientCommand further down, which returns a String for
    ''' the same kind of SQL input.
    ''' </summary>
    Function CustomSQLExecuteCommand(ByVal aSQLText As String) As Integer
    ''' <summary>
    ''' Files come back as TFileInfo records, and the three calls below each address a single file
    ''' by a FileName string.
    ''' </summary>
    Function GetFileList() As TFileInfo()
    ''' <summary>
    ''' PartNo and PartSize let a client request a file piece by piece as separate Binary chunks,
    ''' instead of the single Binary that DownloadFile returns for the whole file.
    ''' </summary>
    Function DownloadFilePart(ByVal FileName As String, ByVal PartNo As Integer, ByVal PartSize As Integer) As RemObjects.SDK.Types.Binary
    Function DownloadFile(ByVal FileName As String) As RemObjects.SDK.Types.Binary
    Sub RemoveFile(ByVal FileName As String)
    Function GetSystemVersion() As String
    ''' <summary>
    ''' Each license field is its own parameterless call, so a client reading several fields makes
    ''' one remote call per field; dates come back as DateTime and counts as Integer.
    ''' </summary>
    Function CheckProductIsActivate() As Boolean
    Function CheckProductRegisteredToCompanyName() As String
    Function CheckProductRegisteredToCompanyROC() As String
    Function CheckProductSerialKey() As String
    Function CheckProductActivationDate() As DateTime
    Function CheckProductExpiryDate() As DateTime
    Function CheckProductIsExpired() As Boolean
    Function CheckProductLicenseType() As String
    Function CheckProductCountryName() As String
    Function CheckProductLicenseUserCount() As Integer
    Function CheckProductAllow_Business_Intelligence() As Boolean
    Function CheckProductAllow_Promotion() As Boolean
    Function CheckProductIsBlock() As Boolean
    Function CheckProductBlockFromDate() As DateTime
    Function CheckProductBlockMessage() As String
    ''' <summary>
    ''' The cover group follows the same pattern as the product group, with days to expiry and year
    ''' version returned as Integer.
    ''' </summary>
    Function CheckCoverIsSubscribe() As Boolean
    Function CheckCoverSerialKey() As String
    Function CheckCoverActivateDate() As DateTime
    Function CheckCoverExpiryDate() As DateTime
    Function CheckCoverDaysToExpire() As Integer
    Function CheckCoverYearVersion() As Integer
    Function CheckServiceProviderName() As String
    Function CheckServiceProviderContactPerson() As String
    Function CheckServiceProviderTelephone() As String
    Function CheckServiceProviderFax() As String
    Function CheckServiceProviderEmail() As String
    Function CheckServiceProviderWebSite() As String
    Function CheckSmartAccWebSite() As String
    Function CheckCoverDateIsValid() As Boolean
    ''' <summary>
    ''' CheckLicense returns an Integer rather than a Boolean, so callers compare it with numeric
    ''' codes instead of testing it as true or false.
    ''' </summary>
    Function CheckLicense() As Integer
    Function CheckLicenseUserCount() As Integer
    Function CheckLicenseExpiryDate() As DateTime
    ''' <summary>
    ''' The session user list comes in two forms: an array of TUserInfo records, or
    ''' GetSessionUserStringList, which returns a single String.
    ''' </summary>
    Function GetSessionUserList() As TUserInfo()
    Function GetSessionUserStringList() As String
    ''' <summary>
    ''' Approval messaging is split into request and respond calls, each with a
    ''' supplier-credit-limit variant; all four take only a transaction ID and return nothing, while
    ''' the event sinks below carry transaction IDs with the same request and respond split.
    ''' </summary>
    Sub SendRequestForApproval(ByVal aTransactionID As String)
    Sub SendRequestForApprovalForSupplierCreditLimit(ByVal aTransactionID As String)
    Sub SendRespondForApproval(ByVal aTransactionID As String)
    Sub SendRespondForApprovalForSupplierCreditLimit(ByVal aTransactionID As String)
    ''' <summary>
    ''' The XML pair takes the same inputs but returns either an XmlNode or a String; both take an
    ''' explicit connection string.
    ''' </summary>
    Function CustomSQLGetXML(ByVal aSQLText As String, ByVal aConnectionString As String) As System.Xml.XmlNode
    Function CustomSQLGetXMLString(ByVal aSQLText As String, ByVal aConnectionString As String) As String
    Function CustomSQLClientCommand(ByVal aSQLText As String, ByVal aConnectionString As String) As String
    ''' <summary>
    ''' Nine user-count calls, one for each pairing of the STD, PRO and ENT editions with the
    ''' Accounting, Inventory and Full modules.
    ''' </summary>
    Function CheckLicenseSTDAccountingUserCount() As Integer
    Function CheckLicenseSTDInventoryUserCount() As Integer
    Function CheckLicenseSTDFullUserCount() As Integer
    Function CheckLicensePROAccountingUserCount() As Integer
    Function CheckLicensePROInventoryUserCount() As Integer
    Function CheckLicensePROFullUserCount() As Integer
    Function CheckLicenseENTAccountingUserCount() As Integer
    Function CheckLicenseENTInventoryUserCount() As Integer
    Function CheckLicenseENTFullUserCount() As Integer
    Function CheckProductAllow_Stock_Matrix() As Boolean
    Function CheckProductAllow_Serial_Number() As Boolean
    Function CheckProductAllow_Subsidiary_Company() As Boolean
    Function CheckProductAllow_PurchaseGroupControl() As Boolean
    Function CheckProductAllow_PurchaseRequestControl() As Boolean
    Function CheckProductAllow_LocationControl() As Boolean
    Function CheckProductAllow_AdvanceMultiCurrency() As Boolean
    Function CheckProductAllow_MarketplaceShopify() As Boolean
    Function CheckProductAllow_MarketplaceSmartShoppe() As Boolean
    Function CheckProductAllow_MarketplaceLazada() As Boolean
    Function CheckProductAllow_MarketplaceShopee() As Boolean
    Function CheckProductAllow_Marketplace11Street() As Boolean
    Function CheckProductAllow_MarketplaceSiteGiant() As Boolean
    Function CheckProductAllow_MarketplaceOnlineStore() As Boolean
    Function CheckProductAllow_MarketplaceSolvaDexBasic() As Boolean
    Function CheckProductAllow_MarketplaceSolvaDexPlus() As Boolean
    Function CheckProductAllow_MarketplaceSolvaDexPremium() As Boolean
    ''' <summary>
    ''' ByRef DatabaseFileName and ErrorMessage carry values back to the caller alongside the
    ''' Boolean result; the backup directory and the progress value are fetched through separate
    ''' parameterless calls.
    ''' </summary>
    Function BackupDatabase(ByVal ConnectionName As String, ByRef DatabaseFileName As String, ByRef ErrorMessage As String) As Boolean
    Function DatabaseBackupDirectory() As String
    Function DatabaseBackupProgress() As Integer
    ''' <summary>
    ''' One call returns the whole TGalsaroLicenseInfo record, while the four CheckGalsaRo calls
    ''' below return individual expiry dates and store counts.
    ''' </summary>
    Function GetGalsaroLicenseInfo() As TGalsaroLicenseInfo
    Function CheckGalsaRo_MarketPlace_ExpiryDate() As DateTime
    Function CheckGalsaRo_MarketPlace_StoreCount() As Integer
    Function CheckGalsaRo_Online_Store_ExpiryDate() As DateTime
    Function CheckGalsaRo_Online_Store_StoreCount() As Integer
    Function CheckShowLicenseInfo() As Boolean
    ''' <summary>
    ''' From here on, each integration flag is paired with an _Expiry_Date call, except BatchEmail
    ''' and PriceBook, which have only the Boolean.
    ''' </summary>
    Function CheckProductAllow_Adidas_Integration() As Boolean
    Function CheckProductAllow_Adidas_Integration_Expiry_Date() As DateTime
    Function CheckProductAllow_Karl_Lagerfeld_Integration() As Boolean
    Function CheckProductAllow_Karl_Lagerfeld_Integration_Expiry_Date() As DateTime
    Function CheckProductAllow_i_Bank_Integration() As Boolean
    Function CheckProductAllow_i_Bank_Integration_Expiry_Date() As DateTime
    Function CheckProductAllow_SQL_Accounting_Integration() As Boolean
    Function CheckProductAllow_SQL_Accounting_Integration_Expiry_Date() As DateTime
    Function CheckProductAllow_WMS_BCS_Integration() As Boolean
    Function CheckProductAllow_WMS_BCS_Integration_Expiry_Date() As DateTime
    Function CheckProductAllow_Web_API() As Boolean
    Function CheckProductAllow_Web_API_Expiry_Date() As DateTime
    Function CheckProductAllow_BatchEmail() As Boolean
    Function CheckProductAllow_Business_Intelligence_Plus() As Boolean
    Function CheckProductAllow_Business_Intelligence_Plus_Expiry_Date() As DateTime
    Function CheckProductAllow_PriceBook() As Boolean
    Function GetServerDate() As DateTime
    ''' <summary>
    ''' All store settings, including the API URL and login, are passed on every call, together with
    ''' the order's Int64 entity ID, its increment ID, the target status, and the caller's socket,
    ''' location, terminal and personal IDs; the result comes back as Binary.
    ''' </summary>
    Function DoMagentoOrderStatusUpdate(ByVal AcMagentoStoreID As String, ByVal AcMagentoStoreDesc As String, ByVal IsActive As String, ByVal MagentoStoreID As String, ByVal MagentoAPIUrl As String, ByVal MagentoUserName As String, ByVal MagentoPassword As String, ByVal MG_Entity_ID As Int64, ByVal MG_Increment_ID As String, ByVal MG_Status_UpdateTo As String, ByVal AcClientSocketID As String, ByVal AcLocationID As String, ByVal AcTerminalID As String, ByVal AcPersonalID As String) As RemObjects.SDK.Types.Binary
  End Interface


  ''' <summary>
  ''' Event sink contract: RemObjects SDK registers it under the Name given in the attribute, and
  ''' the InvokerClass named there dispatches each incoming event to a client's implementation of
  ''' these methods.
  ''' </summary>
  <System.Reflection.Obfuscation(Exclude:=True)>
  <RemObjects.SDK.EventSinkAttribute(Name:="SmartIMSApprovalEvents", InvokerClass:=GetType(SmartIMSApprovalEvents_EventSinkInvoker))>
  Public Interface ISmartIMSApprovalEvents
      Inherits RemObjects.SDK.IROEventSink
    ''' <summary>
    ''' Each request event pairs a transaction ID with an approver user ID, so a receiving client
    ''' can compare the approver with its own user.
    ''' </summary>
    Sub OnRequestApproval(ByVal aTransactionID As String, ByVal aApproverUserID As String)
    Sub OnRequestApprovalForSupplierCreditLimit(ByVal aTransactionID As String, ByVal aApproverUserID As String)
  End Interface


  <System.Reflection.Obfuscation(Exclude:=True)>
  <RemObjects.SDK.EventSinkAttribute(Name:="SmartIMSApprovalRespondEvents", InvokerClass:=GetType(SmartIMSApprovalRespondEvents_EventSinkInvoker))>
  Public Interface ISmartIMSApprovalRespondEvents
      Inherits RemObjects.SDK.IROEventSink
    ''' <summary>
    ''' The respond events carry the requestor's ID instead of the approver's, running in the
    ''' opposite direction to the request events.
    ''' </summary>
    Sub OnRespondApproval(ByVal aTransactionID As String, ByVal aRequestorID As String)
    Sub OnRespondApprovalForSupplierCreditLimit(ByVal aTransactionID As String, ByVal aRequestorID As String)
  End Interface


  <System.Reflection.Obfuscation(Exclude:=True)>
  <RemObjects.SDK.EventSinkAttribute(Name:="HTTPChatServerEvents", InvokerClass:=GetType(HTTPChatServerEvents_EventSinkInvoker))>
  Public Interface IHTTPChatServerEvents
      Inherits RemObjects.SDK.IROEventSink
    ''' <summary>
    ''' OnMandatoryClose names one client by ID, while OnSystemShutdown has no client ID and carries
    ''' an Integer delay and a reason.
    ''' </summary>
    Sub OnMandatoryClose(ByVal aClientID As String, ByVal aReason As String)
    Sub OnSystemShutdown(ByVal aShutdownDelay As Integer, ByVal aReason As String)
  End Interface


  <System.Reflection.Obfuscation(Exclude:=True)>
  <RemObjects.SDK.EventSinkAttribute(Name:="HTTPChatEvents", InvokerClass:=GetType(HTTPChatEvents_EventSinkInvoker))>
  Public Interface IHTTPChatEvents
      Inherits RemObjects.SDK.IROEventSink
    ''' <summary>
    ''' OnLogin sends a full TUserInfo record, but OnLogout and OnSendMessage identify the user only
    ''' by an ID string; aIsPrivateMessage tells receivers whether the message had a single
    ''' destination.
    ''' </summary>
    Sub OnLogin(ByVal aUserInfo As TUserInfo)
    Sub OnLogout(ByVal aUserID As String)
    Sub OnSendMessage(ByVal aSenderUserID As String, ByVal aMessage As String, ByVal aIsPrivateMessage As Boolean)
  End Interface


  ''' <summary>
  ''' Login takes a user ID and returns a String, while Logout and SendMessage take no user ID, so
  ''' the caller is identified by its session rather than by an argument.
  ''' </summary>
  Public Interface ISmartIMSChatService
      Inherits RemObjects.SDK.IROService
    Function Login(ByVal aUserID As String) As String
    Sub Logout()
    Sub SendMessage(ByVal aMessageText As String, ByVal aDestination As String)
    Function GetLoggedUsers() As TUserInfo()
  End Interface
  ''' <summary>
  ''' Asynchronous form of the chat service in two styles: Begin/End pairs following the .NET
  ''' IAsyncResult pattern, and Task-returning Async methods.
  ''' </summary>
  Public Interface ISmartIMSChatService_Async
      Inherits RemObjects.SDK.IROService_Async

    ''' <summary>
    ''' Each Begin call must be matched by its End call, given the returned IAsyncResult, to obtain
    ''' the result or any exception from the call; ___UserData comes back unchanged as the
    ''' IAsyncResult's AsyncState.
    ''' </summary>
    Function BeginLogin(ByVal aUserID As String, ByVal [___Callback] As AsyncCallback, ByVal [___UserData] As Object) As IAsyncResult
    Function EndLogin(ByVal [___AsyncResult] As IAsyncResult) As String
    ''' <summary>
    ''' The Async variants wrap the same request in a Task, so no End call is needed; LogoutAsync
    ''' and SendMessageAsync return a plain Task because those calls have no result.
    ''' </summary>
    Function LoginAsync(ByVal aUserID As String) As System.Threading.Tasks.Task(Of String)
    Function BeginLogout([___Callback] As AsyncCallback, [___UserData] As Object) As IAsyncResult
    Sub EndLogout(ByVal [___AsyncResult] As IAsyncResult)
    Function LogoutAsync() As System.Threading.Tasks.Task
    Function BeginSendMessage(ByVal aMessageText As String, ByVal aDestination As String, ByVal [___Callback] As AsyncCallback, ByVal [___UserData] As Object) As IAsyncResult
    Sub EndSendMessage(ByVal [___AsyncResult] As IAsyncResult)
    Function SendMessageAsync(ByVal aMessageText As String, ByVal aDestination As String) As System.Threading.Tasks.Task
    Function BeginGetLoggedUsers([___Callback] As AsyncCallback, [___UserData] As Object) As IAsyncResult
    Function EndGetLoggedUsers(ByVal [___AsyncResult] As IAsyncResult) As TUserInfo()
    Function GetLoggedUsersAsync() As System.Threading.Tasks.Task(Of TUserInfo())

  End Interface

End Namespace
