' Client proxy of the SmartIMSService: each member sends its name and arguments through the channel
' (see RemObjects.SDK.Proxy).
Imports RemObjects.SDK

Namespace SmartIMSLibrary

    ''' <summary>
    ''' Each method passes its arguments in an object array in parameter order and converts the
    ''' reply with CType. A Nothing reply becomes False for Boolean, 0 for Integer and the default
    ''' for DateTime, and stays Nothing for String, array and object replies.
    ''' </summary>
    Public Class SmartIMSService_Proxy
        Inherits RemObjects.SDK.Proxy
        Implements ISmartIMSService

        ''' <summary>
        ''' Hands the fixed name "SmartIMSService" to the base class with the message and channel,
        ''' so every call from this instance targets that service name.
        ''' </summary>
        Public Sub New(ByVal message As IMessage, ByVal clientChannel As IClientChannel)
            MyBase.New(message, clientChannel, "SmartIMSService")
        End Sub
        ''' <summary>
        ''' Gives no service name or URL here; the base class takes both from the remote service
        ''' object.
        ''' </summary>
        Public Sub New(ByVal remoteService As IRemoteService)
            MyBase.New(remoteService)
        End Sub
        ''' <summary>
        ''' Sends the Uri's string form with the same service name, so it behaves exactly like the
        ''' String URL constructor below.
        ''' </summary>
        Public Sub New(ByVal uri As System.Uri)
            MyBase.New(uri.ToString(), "SmartIMSService")
        End Sub
        Public Sub New(ByVal url As String)
            MyBase.New(url, "SmartIMSService")
        End Sub

        ''' <summary>
        ''' The SQL text, schema flag and record limit are sent unchanged, and the client applies no
        ''' limit or check. The reply comes back as raw Binary for the caller to decode.
        ''' </summary>
        Public Function CustomSQLGetData(ByVal aSQLText As String, ByVal aIncludeSchema As Boolean, ByVal aMaxRecords As Integer) As RemObjects.SDK.Types.Binary Implements ISmartIMSService.CustomSQLGetData
            Return CType(Invoke("CustomSQLGetData", New Object() {aSQLText, aIncludeSchema, aMaxRecords}), RemObjects.SDK.Types.Binary)
        End Function
        ''' <summary>
        ''' Uses the same reply type as CustomSQLGetData but sends only the SQL text, so the schema
        ''' flag and record limit are not part of this call.
        ''' </summary>
        Public Function CustomSQLGetDataset(ByVal aSQLText As String) As RemObjects.SDK.Types.Binary Implements ISmartIMSService.CustomSQLGetDataset
            Return CType(Invoke("CustomSQLGetDataset", New Object() {aSQLText}), RemObjects.SDK.Types.Binary)
        End Function
        ''' <summary>
        ''' The connection string travels as a call argument, so each call can name its own target
        ''' database. A Nothing reply converts to False.
        ''' </summary>
        Public Function CompressDataToFile(ByVal aSQLText As String, ByVal aFileName As String, ByVal aConnectionString As String) As Boolean Implements ISmartIMSService.CompressDataToFile
            Return CType(Invoke("CompressDataToFile", New Object() {aSQLText, aFileName, aConnectionString}), Boolean)
        End Function
        ''' <summary>
        ''' Adds aFileSource as the third slot. The four values are positional, so reordering the
        ''' array sends each value into the wrong parameter.
        ''' </summary>
        Public Function CompressDataToRecord(ByVal aSQLText As String, ByVal aFileName As String, ByVal aFileSource As String, ByVal aConnectionString As String) As Boolean Implements ISmartIMSService.CompressDataToRecord
            Return CType(Invoke("CompressDataToRecord", New Object() {aSQLText, aFileName, aFileSource, aConnectionString}), Boolean)
        End Function
        ''' <summary>
        ''' Returns an Integer, and a Nothing reply becomes 0, so a caller cannot tell it apart from
        ''' a command that reported zero.
        ''' </summary>
        Public Function CustomSQLExecuteCommand(ByVal aSQLText As String) As Integer Implements ISmartIMSService.CustomSQLExecuteCommand
            Return CType(Invoke("CustomSQLExecuteCommand", New Object() {aSQLText}), Integer)
        End Function
        ''' <summary>
        ''' A call with no parameters still passes an empty array rather than Nothing. The cast to
        ''' TFileInfo() leaves a Nothing reply as Nothing, so callers must check before looping.
        ''' </summary>
        Public Function GetFileList() As TFileInfo() Implements ISmartIMSService.GetFileList
            Return CType(Invoke("GetFileList", New Object() {}), TFileInfo())
        End Function
        ''' <summary>
        ''' Sends the file name, part number and part size as given; the client computes no offsets,
        ''' so which bytes come back depends only on how the server handles PartNo and PartSize.
        ''' </summary>
        Public Function DownloadFilePart(ByVal FileName As String, ByVal PartNo As Integer, ByVal PartSize As Integer) As RemObjects.SDK.Types.Binary Implements ISmartIMSService.DownloadFilePart
            Return CType(Invoke("DownloadFilePart", New Object() {FileName, PartNo, PartSize}), RemObjects.SDK.Types.Binary)
        End Function
        ''' <summary>
        ''' Returns the whole file in one Binary, unlike DownloadFilePart, which fetches one part
        ''' per call.
        ''' </summary>
        Public Function DownloadFile(ByVal FileName As String) As RemObjects.SDK.Types.Binary Implements ISmartIMSService.DownloadFile
            Return CType(Invoke("DownloadFile", New Object() {FileName}), RemObjects.SDK.Types.Binary)
        End Function
        ''' <summary>
        ''' This is a Sub and discards whatever Invoke returns, so the only failure it can show is
        ''' an exception raised by Invoke.
        ''' </summary>
        Public Sub RemoveFile(ByVal FileName As String) Implements ISmartIMSService.RemoveFile
            Invoke("RemoveFile", New Object() {FileName})
        End Sub
        ''' <summary>
        ''' Returns a String, and a Nothing reply stays Nothing, so check it before calling string
        ''' members.
        ''' </summary>
        Public Function GetSystemVersion() As String Implements ISmartIMSService.GetSystemVersion
            Return CType(Invoke("GetSystemVersion", New Object() {}), String)
        End Function
        ''' <summary>
        ''' Each license and cover check below is a separate round trip, and the proxy caches
        ''' nothing, so reading ten values costs ten calls.
        ''' </summary>
        Public Function CheckProductIsActivate() As Boolean Implements ISmartIMSService.CheckProductIsActivate
            Return CType(Invoke("CheckProductIsActivate", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' The registration values are returned as Strings without any client-side parsing, so a
        ''' Nothing reply reaches the caller as Nothing.
        ''' </summary>
        Public Function CheckProductRegisteredToCompanyName() As String Implements ISmartIMSService.CheckProductRegisteredToCompanyName
            Return CType(Invoke("CheckProductRegisteredToCompanyName", New Object() {}), String)
        End Function
        Public Function CheckProductRegisteredToCompanyROC() As String Implements ISmartIMSService.CheckProductRegisteredToCompanyROC
            Return CType(Invoke("CheckProductRegisteredToCompanyROC", New Object() {}), String)
        End Function
        Public Function CheckProductSerialKey() As String Implements ISmartIMSService.CheckProductSerialKey
            Return CType(Invoke("CheckProductSerialKey", New Object() {}), String)
        End Function
        ''' <summary>
        ''' Returns a DateTime, and a Nothing reply converts to the default DateTime value rather
        ''' than raising an error.
        ''' </summary>
        Public Function CheckProductActivationDate() As DateTime Implements ISmartIMSService.CheckProductActivationDate
            Return CType(Invoke("CheckProductActivationDate", New Object() {}), DateTime)
        End Function
        Public Function CheckProductExpiryDate() As DateTime Implements ISmartIMSService.CheckProductExpiryDate
            Return CType(Invoke("CheckProductExpiryDate", New Object() {}), DateTime)
        End Function
        ''' <summary>
        ''' Gets the expired state from its own call; it is not computed here from
        ''' CheckProductExpiryDate, so the two replies come from separate round trips.
        ''' </summary>
        Public Function CheckProductIsExpired() As Boolean Implements ISmartIMSService.CheckProductIsExpired
            Return CType(Invoke("CheckProductIsExpired", New Object() {}), Boolean)
        End Function
        Public Function CheckProductLicenseType() As String Implements ISmartIMSService.CheckProductLicenseType
            Return CType(Invoke("CheckProductLicenseType", New Object() {}), String)
        End Function
        Public Function CheckProductCountryName() As String Implements ISmartIMSService.CheckProductCountryName
            Return CType(Invoke("CheckProductCountryName", New Object() {}), String)
        End Function
        ''' <summary>
        ''' Returns an Integer count, and a Nothing reply becomes 0, so a missing reply looks like a
        ''' licence for no users.
        ''' </summary>
        Public Function CheckProductLicenseUserCount() As Integer Implements ISmartIMSService.CheckProductLicenseUserCount
            Return CType(Invoke("CheckProductLicenseUserCount", New Object() {}), Integer)
        End Function
        ''' <summary>
        ''' Each Allow flag is its own remote call, and CType turns a Nothing reply into False.
        ''' </summary>
        Public Function CheckProductAllow_Business_Intelligence() As Boolean Implements ISmartIMSService.CheckProductAllow_Business_Intelligence
            Return CType(Invoke("CheckProductAllow_Business_Intelligence", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Promotion() As Boolean Implements ISmartIMSService.CheckProductAllow_Promotion
            Return CType(Invoke("CheckProductAllow_Promotion", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' The block flag, its start date and its message come from three independent calls, so the
        ''' server state can change between them.
        ''' </summary>
        Public Function CheckProductIsBlock() As Boolean Implements ISmartIMSService.CheckProductIsBlock
            Return CType(Invoke("CheckProductIsBlock", New Object() {}), Boolean)
        End Function
        Public Function CheckProductBlockFromDate() As DateTime Implements ISmartIMSService.CheckProductBlockFromDate
            Return CType(Invoke("CheckProductBlockFromDate", New Object() {}), DateTime)
        End Function
        Public Function CheckProductBlockMessage() As String Implements ISmartIMSService.CheckProductBlockMessage
            Return CType(Invoke("CheckProductBlockMessage", New Object() {}), String)
        End Function
        ''' <summary>
        ''' The cover methods follow the same pattern, one remote method name per value.
        ''' </summary>
        Public Function CheckCoverIsSubscribe() As Boolean Implements ISmartIMSService.CheckCoverIsSubscribe
            Return CType(Invoke("CheckCoverIsSubscribe", New Object() {}), Boolean)
        End Function
        Public Function CheckCoverSerialKey() As String Implements ISmartIMSService.CheckCoverSerialKey
            Return CType(Invoke("CheckCoverSerialKey", New Object() {}), String)
        End Function
        Public Function CheckCoverActivateDate() As DateTime Implements ISmartIMSService.CheckCoverActivateDate
            Return CType(Invoke("CheckCoverActivateDate", New Object() {}), DateTime)
        End Function
        Public Function CheckCoverExpiryDate() As DateTime Implements ISmartIMSService.CheckCoverExpiryDate
            Return CType(Invoke("CheckCoverExpiryDate", New Object() {}), DateTime)
        End Function
        ''' <summary>
        ''' Takes the day count from the server's reply; the proxy does not derive it from
        ''' CheckCoverExpiryDate and the local clock.
        ''' </summary>
        Public Function CheckCoverDaysToExpire() As Integer Implements ISmartIMSService.CheckCoverDaysToExpire
            Return CType(Invoke("CheckCoverDaysToExpire", New Object() {}), Integer)
        End Function
        Public Function CheckCoverYearVersion() As Integer Implements ISmartIMSService.CheckCoverYearVersion
            Return CType(Invoke("CheckCoverYearVersion", New Object() {}), Integer)
        End Function
        ''' <summary>
        ''' Each provider detail is its own String call, and any of them can come back as Nothing.
        ''' </summary>
        Public Function CheckServiceProviderName() As String Implements ISmartIMSService.CheckServiceProviderName
            Return CType(Invoke("CheckServiceProviderName", New Object() {}), String)
        End Function
        Public Function CheckServiceProviderContactPerson() As String Implements ISmartIMSService.CheckServiceProviderContactPerson
            Return CType(Invoke("CheckServiceProviderContactPerson", New Object() {}), String)
        End Function
        Public Function CheckServiceProviderTelephone() As String Implements ISmartIMSService.CheckServiceProviderTelephone
            Return CType(Invoke("CheckServiceProviderTelephone", New Object() {}), String)
        End Function
        Public Function CheckServiceProviderFax() As String Implements ISmartIMSService.CheckServiceProviderFax
            Return CType(Invoke("CheckServiceProviderFax", New Object() {}), String)
        End Function
        Public Function CheckServiceProviderEmail() As String Implements ISmartIMSService.CheckServiceProviderEmail
            Return CType(Invoke("CheckServiceProviderEmail", New Object() {}), String)
        End Function
        Public Function CheckServiceProviderWebSite() As String Implements ISmartIMSService.CheckServiceProviderWebSite
            Return CType(Invoke("CheckServiceProviderWebSite", New Object() {}), String)
        End Function
        Public Function CheckSmartAccWebSite() As String Implements ISmartIMSService.CheckSmartAccWebSite
            Return CType(Invoke("CheckSmartAccWebSite", New Object() {}), String)
        End Function
        ''' <summary>
        ''' Takes the validity from the server as a Boolean; it is not derived on the client from
        ''' the cover dates read above.
        ''' </summary>
        Public Function CheckCoverDateIsValid() As Boolean Implements ISmartIMSService.CheckCoverDateIsValid
            Return CType(Invoke("CheckCoverDateIsValid", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' Passes the Integer reply through unchanged; what each value means is decided on the
        ''' server.
        ''' </summary>
        Public Function CheckLicense() As Integer Implements ISmartIMSService.CheckLicense
            Return CType(Invoke("CheckLicense", New Object() {}), Integer)
        End Function
        ''' <summary>
        ''' CheckLicenseUserCount and CheckProductLicenseUserCount are separate remote names, and
        ''' the proxy maps each to its own call.
        ''' </summary>
        Public Function CheckLicenseUserCount() As Integer Implements ISmartIMSService.CheckLicenseUserCount
            Return CType(Invoke("CheckLicenseUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseExpiryDate() As DateTime Implements ISmartIMSService.CheckLicenseExpiryDate
            Return CType(Invoke("CheckLicenseExpiryDate", New Object() {}), DateTime)
        End Function
        ''' <summary>
        ''' Returns the session users as a typed array, while GetSessionUserStringList returns them
        ''' in a single String. The two are separate calls.
        ''' </summary>
        Public Function GetSessionUserList() As TUserInfo() Implements ISmartIMSService.GetSessionUserList
            Return CType(Invoke("GetSessionUserList", New Object() {}), TUserInfo())
        End Function
        Public Function GetSessionUserStringList() As String Implements ISmartIMSService.GetSessionUserStringList
            Return CType(Invoke("GetSessionUserStringList", New Object() {}), String)
        End Function
        ''' <summary>
        ''' The four approval Subs each send only a transaction ID and discard the reply; they
        ''' differ only in the remote method name.
        ''' </summary>
        Public Sub SendRequestForApproval(ByVal aTransactionID As String) Implements ISmartIMSService.SendRequestForApproval
            Invoke("SendRequestForApproval", New Object() {aTransactionID})
        End Sub
        Public Sub SendRequestForApprovalForSupplierCreditLimit(ByVal aTransactionID As String) Implements ISmartIMSService.SendRequestForApprovalForSupplierCreditLimit
            Invoke("SendRequestForApprovalForSupplierCreditLimit", New Object() {aTransactionID})
        End Sub
        Public Sub SendRespondForApproval(ByVal aTransactionID As String) Implements ISmartIMSService.SendRespondForApproval
            Invoke("SendRespondForApproval", New Object() {aTransactionID})
        End Sub
        Public Sub SendRespondForApprovalForSupplierCreditLimit(ByVal aTransactionID As String) Implements ISmartIMSService.SendRespondForApprovalForSupplierCreditLimit
            Invoke("SendRespondForApprovalForSupplierCreditLimit", New Object() {aTransactionID})
        End Sub
        ''' <summary>
        ''' Casts the reply to XmlNode. CType throws InvalidCastException if the result is of
        ''' another reference type, and leaves Nothing as Nothing.
        ''' </summary>
        Public Function CustomSQLGetXML(ByVal aSQLText As String, ByVal aConnectionString As String) As System.Xml.XmlNode Implements ISmartIMSService.CustomSQLGetXML
            Return CType(Invoke("CustomSQLGetXML", New Object() {aSQLText, aConnectionString}), System.Xml.XmlNode)
        End Function
        ''' <summary>
        ''' Takes the same two arguments as CustomSQLGetXML, but the reply stays a String.
        ''' </summary>
        Public Function CustomSQLGetXMLString(ByVal aSQLText As String, ByVal aConnectionString As String) As String Implements ISmartIMSService.CustomSQLGetXMLString
            Return CType(Invoke("CustomSQLGetXMLString", New Object() {aSQLText, aConnectionString}), String)
        End Function
        Public Function CustomSQLClientCommand(ByVal aSQLText As String, ByVal aConnectionString As String) As String Implements ISmartIMSService.CustomSQLClientCommand
            Return CType(Invoke("CustomSQLClientCommand", New Object() {aSQLText, aConnectionString}), String)
        End Function
        ''' <summary>
        ''' Each of the nine STD, PRO and ENT user counts is a separate call, so reading every tier
        ''' takes nine round trips.
        ''' </summary>
        Public Function CheckLicenseSTDAccountingUserCount() As Integer Implements ISmartIMSService.CheckLicenseSTDAccountingUserCount
            Return CType(Invoke("CheckLicenseSTDAccountingUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseSTDInventoryUserCount() As Integer Implements ISmartIMSService.CheckLicenseSTDInventoryUserCount
            Return CType(Invoke("CheckLicenseSTDInventoryUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseSTDFullUserCount() As Integer Implements ISmartIMSService.CheckLicenseSTDFullUserCount
            Return CType(Invoke("CheckLicenseSTDFullUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicensePROAccountingUserCount() As Integer Implements ISmartIMSService.CheckLicensePROAccountingUserCount
            Return CType(Invoke("CheckLicensePROAccountingUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicensePROInventoryUserCount() As Integer Implements ISmartIMSService.CheckLicensePROInventoryUserCount
            Return CType(Invoke("CheckLicensePROInventoryUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicensePROFullUserCount() As Integer Implements ISmartIMSService.CheckLicensePROFullUserCount
            Return CType(Invoke("CheckLicensePROFullUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseENTAccountingUserCount() As Integer Implements ISmartIMSService.CheckLicenseENTAccountingUserCount
            Return CType(Invoke("CheckLicenseENTAccountingUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseENTInventoryUserCount() As Integer Implements ISmartIMSService.CheckLicenseENTInventoryUserCount
            Return CType(Invoke("CheckLicenseENTInventoryUserCount", New Object() {}), Integer)
        End Function
        Public Function CheckLicenseENTFullUserCount() As Integer Implements ISmartIMSService.CheckLicenseENTFullUserCount
            Return CType(Invoke("CheckLicenseENTFullUserCount", New Object() {}), Integer)
        End Function
        ''' <summary>
        ''' A Nothing reply to any of these feature flags reads as False.
        ''' </summary>
        Public Function CheckProductAllow_Stock_Matrix() As Boolean Implements ISmartIMSService.CheckProductAllow_Stock_Matrix
            Return CType(Invoke("CheckProductAllow_Stock_Matrix", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Serial_Number() As Boolean Implements ISmartIMSService.CheckProductAllow_Serial_Number
            Return CType(Invoke("CheckProductAllow_Serial_Number", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Subsidiary_Company() As Boolean Implements ISmartIMSService.CheckProductAllow_Subsidiary_Company
            Return CType(Invoke("CheckProductAllow_Subsidiary_Company", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_PurchaseGroupControl() As Boolean Implements ISmartIMSService.CheckProductAllow_PurchaseGroupControl
            Return CType(Invoke("CheckProductAllow_PurchaseGroupControl", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_PurchaseRequestControl() As Boolean Implements ISmartIMSService.CheckProductAllow_PurchaseRequestControl
            Return CType(Invoke("CheckProductAllow_PurchaseRequestControl", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_LocationControl() As Boolean Implements ISmartIMSService.CheckProductAllow_LocationControl
            Return CType(Invoke("CheckProductAllow_LocationControl", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_AdvanceMultiCurrency() As Boolean Implements ISmartIMSService.CheckProductAllow_AdvanceMultiCurrency
            Return CType(Invoke("CheckProductAllow_AdvanceMultiCurrency", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' The ten Marketplace flag methods from here through
        ''' CheckProductAllow_MarketplaceSolvaDexPremium each make their own call.
        ''' </summary>
        Public Function CheckProductAllow_MarketplaceShopify() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceShopify
            Return CType(Invoke("CheckProductAllow_MarketplaceShopify", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceSmartShoppe() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceSmartShoppe
            Return CType(Invoke("CheckProductAllow_MarketplaceSmartShoppe", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceLazada() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceLazada
            Return CType(Invoke("CheckProductAllow_MarketplaceLazada", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceShopee() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceShopee
            Return CType(Invoke("CheckProductAllow_MarketplaceShopee", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Marketplace11Street() As Boolean Implements ISmartIMSService.CheckProductAllow_Marketplace11Street
            Return CType(Invoke("CheckProductAllow_Marketplace11Street", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceSiteGiant() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceSiteGiant
            Return CType(Invoke("CheckProductAllow_MarketplaceSiteGiant", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceOnlineStore() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceOnlineStore
            Return CType(Invoke("CheckProductAllow_MarketplaceOnlineStore", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' The Basic, Plus and Premium flags are independent Booleans. No single tier value comes
        ''' back, so finding the highest tier means calling all three.
        ''' </summary>
        Public Function CheckProductAllow_MarketplaceSolvaDexBasic() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceSolvaDexBasic
            Return CType(Invoke("CheckProductAllow_MarketplaceSolvaDexBasic", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceSolvaDexPlus() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceSolvaDexPlus
            Return CType(Invoke("CheckProductAllow_MarketplaceSolvaDexPlus", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_MarketplaceSolvaDexPremium() As Boolean Implements ISmartIMSService.CheckProductAllow_MarketplaceSolvaDexPremium
            Return CType(Invoke("CheckProductAllow_MarketplaceSolvaDexPremium", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' The arguments sit in slots 0, 1 and 2. Only slots 1 and 2 are copied back, so
        ''' ConnectionName never changes on the caller's side.
        ''' </summary>
        Public Function BackupDatabase(ByVal ConnectionName As String, ByRef DatabaseFileName As String, ByRef ErrorMessage As String) As Boolean Implements ISmartIMSService.BackupDatabase
            Dim ___Args As Object() = New Object() {ConnectionName, DatabaseFileName, ErrorMessage}
            ' The reply is kept apart from the array because the Boolean result and the ByRef
            ' outputs come back through different places.
            Dim ___Result = Invoke("BackupDatabase", ___Args)
            ' For example, a call with DatabaseFileName f and ErrorMessage e builds the array
            ' {ConnectionName, f, e}. After Invoke, slots 1 and 2 are written back to f and e.
            DatabaseFileName = CType(___Args(1), String)
            ErrorMessage = CType(___Args(2), String)
            ' A Nothing reply converts to False. ErrorMessage holds the server's text only after
            ' the copy-back above.
            Return CType(___Result, Boolean)
        End Function
        Public Function DatabaseBackupDirectory() As String Implements ISmartIMSService.DatabaseBackupDirectory
            Return CType(Invoke("DatabaseBackupDirectory", New Object() {}), String)
        End Function
        ''' <summary>
        ''' Progress is its own Integer call and the proxy keeps no backup state, so a caller that
        ''' follows a backup must call this again for each new reading.
        ''' </summary>
        Public Function DatabaseBackupProgress() As Integer Implements ISmartIMSService.DatabaseBackupProgress
            Return CType(Invoke("DatabaseBackupProgress", New Object() {}), Integer)
        End Function
        Public Function GetGalsaroLicenseInfo() As TGalsaroLicenseInfo Implements ISmartIMSService.GetGalsaroLicenseInfo
            Return CType(Invoke("GetGalsaroLicenseInfo", New Object() {}), TGalsaroLicenseInfo)
        End Function
        ''' <summary>
        ''' Each GalsaRo expiry date and store count is a separate call, and a Nothing reply gives
        ''' the default DateTime or 0.
        ''' </summary>
        Public Function CheckGalsaRo_MarketPlace_ExpiryDate() As DateTime Implements ISmartIMSService.CheckGalsaRo_MarketPlace_ExpiryDate
            Return CType(Invoke("CheckGalsaRo_MarketPlace_ExpiryDate", New Object() {}), DateTime)
        End Function
        Public Function CheckGalsaRo_MarketPlace_StoreCount() As Integer Implements ISmartIMSService.CheckGalsaRo_MarketPlace_StoreCount
            Return CType(Invoke("CheckGalsaRo_MarketPlace_StoreCount", New Object() {}), Integer)
        End Function
        Public Function CheckGalsaRo_Online_Store_ExpiryDate() As DateTime Implements ISmartIMSService.CheckGalsaRo_Online_Store_ExpiryDate
            Return CType(Invoke("CheckGalsaRo_Online_Store_ExpiryDate", New Object() {}), DateTime)
        End Function
        Public Function CheckGalsaRo_Online_Store_StoreCount() As Integer Implements ISmartIMSService.CheckGalsaRo_Online_Store_StoreCount
            Return CType(Invoke("CheckGalsaRo_Online_Store_StoreCount", New Object() {}), Integer)
        End Function
        ''' <summary>
        ''' Returns a Boolean, so a Nothing reply reads as False.
        ''' </summary>
        Public Function CheckShowLicenseInfo() As Boolean Implements ISmartIMSService.CheckShowLicenseInfo
            Return CType(Invoke("CheckShowLicenseInfo", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' Each integration has a flag method and an _Expiry_Date method. These are independent
        ''' calls, so a flag and its date can reflect different moments on the server.
        ''' </summary>
        Public Function CheckProductAllow_Adidas_Integration() As Boolean Implements ISmartIMSService.CheckProductAllow_Adidas_Integration
            Return CType(Invoke("CheckProductAllow_Adidas_Integration", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Adidas_Integration_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_Adidas_Integration_Expiry_Date
            Return CType(Invoke("CheckProductAllow_Adidas_Integration_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_Karl_Lagerfeld_Integration() As Boolean Implements ISmartIMSService.CheckProductAllow_Karl_Lagerfeld_Integration
            Return CType(Invoke("CheckProductAllow_Karl_Lagerfeld_Integration", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Karl_Lagerfeld_Integration_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_Karl_Lagerfeld_Integration_Expiry_Date
            Return CType(Invoke("CheckProductAllow_Karl_Lagerfeld_Integration_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_i_Bank_Integration() As Boolean Implements ISmartIMSService.CheckProductAllow_i_Bank_Integration
            Return CType(Invoke("CheckProductAllow_i_Bank_Integration", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_i_Bank_Integration_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_i_Bank_Integration_Expiry_Date
            Return CType(Invoke("CheckProductAllow_i_Bank_Integration_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_SQL_Accounting_Integration() As Boolean Implements ISmartIMSService.CheckProductAllow_SQL_Accounting_Integration
            Return CType(Invoke("CheckProductAllow_SQL_Accounting_Integration", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_SQL_Accounting_Integration_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_SQL_Accounting_Integration_Expiry_Date
            Return CType(Invoke("CheckProductAllow_SQL_Accounting_Integration_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_WMS_BCS_Integration() As Boolean Implements ISmartIMSService.CheckProductAllow_WMS_BCS_Integration
            Return CType(Invoke("CheckProductAllow_WMS_BCS_Integration", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_WMS_BCS_Integration_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_WMS_BCS_Integration_Expiry_Date
            Return CType(Invoke("CheckProductAllow_WMS_BCS_Integration_Expiry_Date", New Object() {}), DateTime)
        End Function
        ''' <summary>
        ''' The Web API flag and its expiry date follow the same paired pattern.
        ''' </summary>
        Public Function CheckProductAllow_Web_API() As Boolean Implements ISmartIMSService.CheckProductAllow_Web_API
            Return CType(Invoke("CheckProductAllow_Web_API", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Web_API_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_Web_API_Expiry_Date
            Return CType(Invoke("CheckProductAllow_Web_API_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_BatchEmail() As Boolean Implements ISmartIMSService.CheckProductAllow_BatchEmail
            Return CType(Invoke("CheckProductAllow_BatchEmail", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' Business_Intelligence_Plus is a separate remote name from
        ''' CheckProductAllow_Business_Intelligence and has its own expiry call.
        ''' </summary>
        Public Function CheckProductAllow_Business_Intelligence_Plus() As Boolean Implements ISmartIMSService.CheckProductAllow_Business_Intelligence_Plus
            Return CType(Invoke("CheckProductAllow_Business_Intelligence_Plus", New Object() {}), Boolean)
        End Function
        Public Function CheckProductAllow_Business_Intelligence_Plus_Expiry_Date() As DateTime Implements ISmartIMSService.CheckProductAllow_Business_Intelligence_Plus_Expiry_Date
            Return CType(Invoke("CheckProductAllow_Business_Intelligence_Plus_Expiry_Date", New Object() {}), DateTime)
        End Function
        Public Function CheckProductAllow_PriceBook() As Boolean Implements ISmartIMSService.CheckProductAllow_PriceBook
            Return CType(Invoke("CheckProductAllow_PriceBook", New Object() {}), Boolean)
        End Function
        ''' <summary>
        ''' Returns the server's clock rather than the local one, and this method applies no
        ''' time-zone conversion.
        ''' </summary>
        Public Function GetServerDate() As DateTime Implements ISmartIMSService.GetServerDate
            Return CType(Invoke("GetServerDate", New Object() {}), DateTime)
        End Function
        ''' <summary>
        ''' Most of the fourteen parameters are Strings, so swapping two of them still compiles but
        ''' sends the wrong values. The array order below must follow this parameter list exactly.
        ''' </summary>
        Public Function DoMagentoOrderStatusUpdate(ByVal AcMagentoStoreID As String, ByVal AcMagentoStoreDesc As String, ByVal IsActive As String, ByVal MagentoStoreID As String, ByVal MagentoAPIUrl As String, ByVal MagentoUserName As String, ByVal MagentoPassword As String, ByVal MG_Entity_ID As Int64, ByVal MG_Increment_ID As String, ByVal MG_Status_UpdateTo As String, ByVal AcClientSocketID As String, ByVal AcLocationID As String, ByVal AcTerminalID As String, ByVal AcPersonalID As String) As RemObjects.SDK.Types.Binary Implements ISmartIMSService.DoMagentoOrderStatusUpdate
            ' MG_Entity_ID goes into the array as an Int64. The URL, user name and password are
            ' placed in the array as given, with no change made by this method.
            Return CType(Invoke("DoMagentoOrderStatusUpdate", New Object() {AcMagentoStoreID, AcMagentoStoreDesc, IsActive, MagentoStoreID, MagentoAPIUrl, MagentoUserName, MagentoPassword, MG_Entity_ID, MG_Increment_ID, MG_Status_UpdateTo, AcClientSocketID, AcLocationID, AcTerminalID, AcPersonalID}), RemObjects.SDK.Types.Binary)
        End Function
    End Class

End Namespace
