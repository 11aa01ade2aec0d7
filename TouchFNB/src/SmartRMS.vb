Imports System.Net
Imports System.Collections.Generic
Imports System.Web
Imports System.Security.Cryptography
Imports System.Text
Imports TouchFNB.SmartWalletAPI
Imports Newtonsoft
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports SmartAccLibrary

Imports DevComponents.DotNetBar
Imports System.Data.SqlClient
Imports System.Threading.Thread

''' <summary>
''' Holds the terminal's merchant settings and builds each service request body into RMSCommandText.
''' </summary>
Public Class SmartRMS

    ''' <summary>
    ''' Backing fields for the public properties below. Each property reads and writes its field
    ''' directly with no checks. LoadSettingFromDB fills them through those properties, so a value
    ''' assigned by a caller stays only until the next load overwrites it.
    ''' </summary>
    Private FMerchantID As String
    ''' <summary>
    ''' Holds the decrypted merchant key. The same decrypted text, written twice, also becomes
    ''' TripleDESSecretKey during a load, so changing this property later does not update the 3DES
    ''' key.
    ''' </summary>
    Private FMerchantSecretKey As String
    ''' <summary>
    ''' Stays Nothing after a first load whose TNG key column is empty or NULL, because the
    ''' decryption and assignment are skipped in that case.
    ''' </summary>
    Private FTNGMerchantSecretKey As String

    ''' <summary>
    ''' Filled from the running terminal value used in the settings query, not from a column of the
    ''' returned row.
    ''' </summary>
    Private FTerminalId As String
    Private FMerchantTerminalId As String
    ''' <summary>
    ''' Terminal ID used for TNG requests. It is read straight from MerchantTNGTerminalID, so a NULL
    ''' column gives an empty string, not Nothing.
    ''' </summary>
    Private FTNGMerchantTerminalId As String
    ''' <summary>
    ''' Filled from AcRazerRMSStoreID, the first column of the selected settings row. It is separate
    ''' from TNGStoreID, which comes from another column.
    ''' </summary>
    Private FStoreID As String
    Private FIsSandBox As String
    ''' <summary>
    ''' Both service URLs are stored exactly as read from the row. Nothing in this class picks one
    ''' of them, so whoever sends RMSCommandText must choose between them using IsSandBox.
    ''' </summary>
    Private FServiceUrlProduction As String
    Private FServiceUrlSandbox As String
    ''' <summary>
    ''' Holds only the body from the most recent BuildCommand call. Each builder overwrites it, so
    ''' it must be sent before the next one is built.
    ''' </summary>
    Private FRMSCommandText As String
    ''' <summary>
    ''' A derived value, not a column: LoadSettingFromDB sets it to the decrypted merchant key
    ''' joined to itself.
    ''' </summary>
    Private FTripleDESSecretKey As String
    ''' <summary>
    ''' Decrypted from MerchantVectorKey only when that column is non-empty. Otherwise it keeps its
    ''' previous value, which is Nothing on a fresh instance.
    ''' </summary>
    Private FTripleDESVectorKey As String
    ''' <summary>
    ''' Taken from MerchantRefStoreID, not from the AcRazerRMSStoreID column that fills StoreID.
    ''' </summary>
    Private FTNGStoreID As String

    ''' <summary>
    ''' Public setters store values unchecked, so a caller can override any loaded setting after
    ''' construction. Such changes last only until LoadSettingFromDB runs again and assigns the
    ''' row's values.
    ''' </summary>
    Public Property MerchantSecretKey As String
        Get
            Return FMerchantSecretKey
        End Get
        Set(value As String)
            FMerchantSecretKey = value
        End Set
    End Property

    Public Property TNGMerchantSecretKey As String
        Get
            Return FTNGMerchantSecretKey
        End Get
        Set(value As String)
            FTNGMerchantSecretKey = value
        End Set
    End Property

    ''' <summary>
    ''' Spelled MerChantID with a capital C in the middle. Visual Basic names are case-insensitive,
    ''' so code written as MerchantID also binds to this property.
    ''' </summary>
    Public Property MerChantID As String
        Get
            Return FMerchantID
        End Get
        Set(value As String)
            FMerchantID = value
        End Set
    End Property

    Public Property TerminalId As String
        Get
            Return FTerminalId
        End Get
        Set(value As String)
            FTerminalId = value
        End Set
    End Property

    Public Property MerchantTerminalId As String
        Get
            Return FMerchantTerminalId
        End Get
        Set(value As String)
            FMerchantTerminalId = value
        End Set
    End Property

    Public Property TNGMerchantTerminalId As String
        Get
            Return FTNGMerchantTerminalId
        End Get
        Set(value As String)
            FTNGMerchantTerminalId = value
        End Set
    End Property

    Public Property StoreID As String
        Get
            Return FStoreID
        End Get
        Set(value As String)
            FStoreID = value
        End Set
    End Property

    Public Property IsSandBox As String
        Get
            Return FIsSandBox
        End Get
        Set(value As String)
            FIsSandBox = value
        End Set
    End Property

    ''' <summary>
    ''' Read this after calling a BuildCommand method to get the body to send. The public setter
    ''' also lets a caller replace or clear the text directly, with no check on its content.
    ''' </summary>
    Public Property RMSCommandText As String
        Get
            Return FRMSCommandText
        End Get
        Set(value As String)
            FRMSCommandText = value
        End Set
    End Property

    Public Property ServiceUrlProduction As String
        Get
            Return FServiceUrlProduction
        End Get
        Set(value As String)
            FServiceUrlProduction = value
        End Set
    End Property


    Public Property ServiceUrlSandbox As String
        Get
            Return FServiceUrlSandbox
        End Get
        Set(value As String)
            FServiceUrlSandbox = value
        End Set
    End Property

    ''' <summary>
    ''' This property is writable like the others, so a value assigned here survives until the next
    ''' LoadSettingFromDB call replaces it with the doubled merchant key.
    ''' </summary>
    Public Property TripleDESSecretKey As String
        Get
            Return FTripleDESSecretKey
        End Get
        Set(value As String)
            FTripleDESSecretKey = value
        End Set
    End Property

    Public Property TripleDESVectorKey As String
        Get
            Return FTripleDESVectorKey
        End Get
        Set(value As String)
            FTripleDESVectorKey = value
        End Set
    End Property

    Public Property TNGStoreID As String
        Get
            Return FTNGStoreID
        End Get
        Set(value As String)
            FTNGStoreID = value
        End Set
    End Property


    ''' <summary>
    ''' Every new instance queries the database and decrypts the keys again.
    ''' </summary>
    Public Sub New()
        ' Settings are loaded as part of construction, so a new SmartRMS can build requests right
        ' away. Any exception inside the load is caught by LoadSettingFromDB's own Try block and
        ' passed to CatchError.
        LoadSettingFromDB()
    End Sub

    ''' <summary>
    ''' This method is public, so it can be called again to reload. It does not clear properties
    ''' first. On a reload where the TNG key or vector column is empty, the value from the earlier
    ''' load stays in place, while the other fields are overwritten. When no row matches on a
    ''' reload, every earlier value stays.
    ''' </summary>
    Public Sub LoadSettingFromDB()
        ' One Try block covers the query, the decryption and all assignments. An exception partway
        ' through leaves the properties assigned before it with their new values and the rest
        ' unchanged.
        Try

            ' Only active settings for the running terminal are read. There is no ORDER BY, so if
            ' more than one active row matches, the database decides which row TOP 1 returns.
            Dim dt As DataTable = OpenSql("select top 1 AcRazerRMSStoreID,AcRazerRMSStoreDesc,AcLocationID ,AcTerminalID, MerchantID , MerchantTerminalID , MerchantKey ,IsSandBox, ServiceUrlSandbox,ServiceUrlProduction,MerchantVectorKey,MerchantRefStoreID,MerchantTNGTerminalID,MerchantTNGSecretKey  from AcRazerRMSStore where IsActive = 'Y' and AcTerminalID = " & stQuotedStr(sTerminal))
            ' When no row matches, every property stays Nothing and only the dialog is shown. The
            ' object is still constructed, and later builders run against empty settings.
            If dt.Rows.Count > 0 Then
                ' Holds the decrypted merchant key so it can be used both for MerchantSecretKey
                ' and, further down, for the doubled 3DES key without decrypting twice.
                Dim sSecretKey As String
                ' The merchant key is always decrypted, even when the column is empty. The TNG key
                ' and vector below are decrypted only when non-empty and otherwise stay Nothing.
                sSecretKey = DecryptData(dt.Rows(0).Item("MerchantKey").ToString())
                ' MerchantSecretKey is assigned before the TNG key is checked, so it is already in
                ' place if the TNG decryption below throws.
                Me.MerchantSecretKey = sSecretKey
                ' DataRow.Item returns DBNull for a NULL column, and DBNull.ToString gives an
                ' empty string, so NULL and empty text are treated alike here.
                If dt.Rows(0).Item("MerchantTNGSecretKey").ToString <> "" Then
                    Dim sTNGSecretKey As String
                    ' If this decryption throws, control jumps to the Catch block, and every
                    ' property assigned after this line keeps its earlier value.
                    sTNGSecretKey = DecryptData(dt.Rows(0).Item("MerchantTNGSecretKey").ToString())
                    Me.TNGMerchantSecretKey = sTNGSecretKey
                End If
                ' Each of these reads uses ToString, so a NULL column yields an empty string
                ' rather than Nothing. An empty MerchantID is therefore stored as is, not
                ' rejected.
                Me.MerChantID = dt.Rows(0).Item("MerchantID").ToString()
                Me.StoreID = dt.Rows(0).Item("AcRazerRMSStoreID").ToString()
                Me.MerchantTerminalId = dt.Rows(0).Item("MerchantTerminalID").ToString()
                Me.TNGMerchantTerminalId = dt.Rows(0).Item("MerchantTNGTerminalID").ToString()
                ' TerminalId comes from the running terminal rather than the row. The WHERE clause
                ' makes the two equal.
                Me.TerminalId = sTerminal
                ' Kept as the raw column text. It is a string, not a Boolean, so callers must
                ' compare text.
                Me.IsSandBox = dt.Rows(0).Item("IsSandBox").ToString()
                ' Both URLs are copied as text with no check that they are well formed.
                Me.ServiceUrlSandbox = dt.Rows(0).Item("ServiceUrlSandbox").ToString()
                Me.ServiceUrlProduction = dt.Rows(0).Item("ServiceUrlProduction").ToString()

                ' The 3DES key is the decrypted merchant key written twice in a row, so its length
                ' doubles: a 12-character key becomes 24 characters. It comes from the merchant
                ' key only, never the TNG key, and follows whatever that key decrypts to,
                ' including empty.
                Me.TripleDESSecretKey = sSecretKey & sSecretKey
                ' This uses the same empty check as the TNG key: a NULL or empty vector column
                ' skips decryption and leaves TripleDESVectorKey at its previous value.
                If dt.Rows(0).Item("MerchantVectorKey").ToString <> "" Then
                    Dim sVectorKey As String
                    sVectorKey = DecryptData(dt.Rows(0).Item("MerchantVectorKey").ToString())
                    Me.TripleDESVectorKey = sVectorKey
                End If

                ' TNGStoreID is the last value read. An exception anywhere earlier in this block
                ' means it is not updated on this load.
                Me.TNGStoreID = dt.Rows(0).Item("MerchantRefStoreID").ToString()

            Else
                ' Nothing is thrown here. On a fresh instance, a caller can detect that no
                ' settings were found only by testing a property such as MerChantID for Nothing.
                ShowWaitDialog("No Razer Merchant Service Setting available. Please set E-Wallet API setting at Galsaro.", True, "")
            End If
        Catch ex As Exception
            ' Builds a multi-line detail text from the message, the inner message, the target
            ' method and the stack trace for the error report.
            Dim sMsg As New StringBuilder
            sMsg.AppendFormat("Error Message: {0}", ex.Message)
            sMsg.AppendLine()
            ' Only the first inner exception is reported. Deeper nested exceptions are not walked.
            If ex.InnerException IsNot Nothing Then
                sMsg.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            End If
            ' This line break is written even when there is no inner exception, which leaves a
            ' blank line in the detail.
            sMsg.AppendLine()
            ' AppendFormat writes an empty string for a Nothing argument, so an exception with no
            ' TargetSite still produces a line here rather than failing.
            sMsg.AppendFormat("Error Target: {0}", ex.TargetSite)
            sMsg.AppendLine()
            sMsg.AppendFormat("Error stackTrace: {0}", ex.StackTrace)

            ' Hands the short message and the full detail text to CatchError. The exception is not
            ' rethrown from this method, so the constructor's call returns normally after this
            ' unless CatchError itself throws.
            CatchError(70000, "Error in fetching Razer Merchant Service Setting. See Detail for more information", sMsg.ToString())
        Finally

        End Try


    End Sub


    ''' <summary>
    ''' Returns the HMAC-SHA1 of inputString under SecretKey as lowercase hex. Both strings are
    ''' encoded as ASCII before hashing.
    ''' </summary>
    Public Function GenerateHMACSHA1String(ByVal inputString As String, ByVal SecretKey As String) As String
        ' ASCIIEncoding turns every non-ASCII character into a question mark, so a key or input
        ' holding such characters is signed as if it had '?' in those places.
        Dim encoding As New System.Text.ASCIIEncoding()
        ' ASCII maps each character to one byte, so a 12-character key becomes a 12-byte HMAC key.
        ' HMAC accepts any key length: keys longer than the 64-byte SHA-1 block are hashed first
        ' and shorter ones are padded, so no length check is needed.
        Dim key() As Byte = encoding.GetBytes(SecretKey)
        ' GetBytes throws ArgumentNullException for a Nothing argument, so both the input and the
        ' key must be set before calling.
        Dim text() As Byte = encoding.GetBytes(inputString)
        ' Using disposes the HMACSHA1 instance when the Return leaves the block.
        Using hmacSha1 As New HMACSHA1(key)
            Dim hash As Byte() = hmacSha1.ComputeHash(text)
            ' BitConverter gives dash-separated uppercase pairs. Removing the dashes and
            ' lowercasing yields the 40-character lowercase hex form of the 20-byte SHA-1 digest.
            Return BitConverter.ToString(hash).Replace("-", "").ToLower()
        End Using
    End Function

    ''' <summary>
    ''' Response fields are matched to JSON keys by property name, and Json.NET ignores case when
    ''' reading.
    ''' </summary>
    Public Class StockRequestResponse
        ''' <summary>
        ''' Every field is a string, including walletBalance, so a caller must parse any numeric
        ''' text itself. A key absent from the JSON leaves its property Nothing.
        ''' </summary>
        Public Property referenceId As String
        ''' <summary>
        ''' This is the code text that GetErrorCodeInfo can turn into a readable message.
        ''' </summary>
        Public Property respCode As String
        Public Property orderId As String
        Public Property walletBalance As String
        Public Property instruction As String
        ''' <summary>
        ''' Holds one entry per returned stock item. If the JSON has no stocks key, the list stays
        ''' Nothing rather than empty, so check it before looping.
        ''' </summary>
        Public Property stocks As List(Of ReloadStockList)
    End Class

    ''' <summary>
    ''' One issued stock item. Up to three serial numbers and six PINs are carried as separate
    ''' properties, and any the JSON does not supply stay Nothing.
    ''' </summary>
    Public Class ReloadStockList
        ''' <summary>
        ''' Each item has its own respCode, separate from the one on StockRequestResponse, so the
        ''' outer response and each item can carry different codes.
        ''' </summary>
        Public Property respCode As String
        Public Property productCode As String
        Public Property productName As String
        Public Property serialNo1 As String
        Public Property serialNo2 As String
        Public Property serialNo3 As String
        Public Property pin1 As String
        Public Property pin2 As String
        Public Property pin3 As String
        Public Property pin4 As String
        Public Property pin5 As String
        Public Property pin6 As String
        Public Property expiryDate As String
        Public Property instruction As String

    End Class

    ''' <summary>
    ''' Request property names become JSON keys exactly as spelled, so renaming or recasing a
    ''' property changes what is sent. CardTransNumber and CardTransactionStatusMsg go out with a
    ''' leading capital.
    ''' </summary>
    Public Class InitStockRequestProperty
        ''' <summary>
        ''' Body of the stock initiation request, filled by BuildCommandInitStockRequest.
        ''' </summary>
        Public Property referenceId As String
        Public Property productCode As String
        ''' <summary>
        ''' This is an Integer, so it is written as a JSON number, and an unset value serializes as
        ''' 0 rather than null.
        ''' </summary>
        Public Property quantity As Integer
    End Class

    ''' <summary>
    ''' Confirmation body for stock requests. Its four fields match ConfPayBillProperty and
    ''' ConfGiftCardReqProperty, but the builders fill businessDate differently: the stock
    ''' confirmation uses its TrxDate argument, while the bill and gift card confirmations use the
    ''' local clock.
    ''' </summary>
    Public Class ConfStockRequestProperty
        Public Property authorizationToken As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
    End Class

    ''' <summary>
    ''' Body for a bill payment initiation. The four bill reference numbers are always all present
    ''' in the JSON, as empty strings when not given.
    ''' </summary>
    Public Class InitPayBillProperty
        Public Property referenceId As String
        Public Property billerCode As String
        Public Property billReferenceNo1 As String
        Public Property billReferenceNo2 As String
        Public Property billReferenceNo3 As String
        Public Property billReferenceNo4 As String
        ''' <summary>
        ''' Sent as a JSON number, not a string.
        ''' </summary>
        Public Property amount As Decimal
    End Class

    Public Class ConfPayBillProperty
        Public Property authorizationToken As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
    End Class

    ''' <summary>
    ''' Gift card initiation body. upc and pan are filled from the builder's ProductCode and
    ''' PrimaryAccNo arguments.
    ''' </summary>
    Public Class InitGiftCardReqProperty
        Public Property referenceId As String
        Public Property upc As String
        Public Property pan As String
        ''' <summary>
        ''' This is a Decimal, so it serializes as a JSON number. Json.NET formats numbers with the
        ''' invariant culture, so the separator is a point whatever the machine's regional settings.
        ''' </summary>
        Public Property amount As Decimal
        Public Property currency As String
    End Class

    Public Class ConfGiftCardReqProperty
        Public Property authorizationToken As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
    End Class

    ''' <summary>
    ''' Cash initiation body. The two molpay fields are copied unchanged from the builder's
    ''' arguments.
    ''' </summary>
    Public Class InitRazerCashProperty
        Public Property referenceId As String
        Public Property molpayTransactionId As String
        Public Property molpayVerificationCode As String
    End Class

    ''' <summary>
    ''' Shaped like the other confirmation bodies with receiptNo added. Only the three-argument
    ''' BuildCommandConfGiftCard overload fills it.
    ''' </summary>
    Public Class ConfRazerCashProperty
        Public Property authorizationToken As String
        Public Property receiptNo As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
    End Class

    ''' <summary>
    ''' Offline payment body. It carries an amount and an authorization code and, unlike the
    ''' confirmation bodies, has no businessDate.
    ''' </summary>
    Public Class OfflinePaymentProperty
        Public Property referenceId As String
        Public Property cashierId As String
        Public Property authorizationCode As String
        Public Property amount As Decimal
        Public Property transactionDateTime As String
    End Class

    ''' <summary>
    ''' Inquiry body holding both this request's referenceId and the transactionReferenceId being
    ''' queried.
    ''' </summary>
    Public Class OfflineInquiryProperty
        Public Property referenceId As String
        Public Property transactionReferenceId As String
    End Class

    ''' <summary>
    ''' Reversal body with no cashierId. OfflineRefundProperty has the same fields plus cashierId.
    ''' </summary>
    Public Class OfflineReversalProperty
        Public Property referenceId As String
        Public Property transactionDateTime As String
        Public Property paymentReferenceId As String
    End Class

    Public Class OfflineRefundProperty
        Public Property referenceId As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property paymentReferenceId As String
    End Class

    ''' <summary>
    ''' Pre-payment body. channelCode is passed through from the builder unchanged.
    ''' </summary>
    Public Class OfflinePrePaymentProperty
        Public Property referenceId As String
        Public Property channelCode As String
        Public Property cashierId As String
        Public Property amount As Decimal
        Public Property transactionDateTime As String
    End Class

    Public Class OfflinePrePaymentInquiryProperty
        Public Property referenceId As String
        Public Property paymentReferenceId As String
    End Class

    ''' <summary>
    ''' Top-up list request body, keyed by country code and mobile number, with no cashier or date.
    ''' </summary>
    Public Class GetTopUpListProperty
        Public Property referenceId As String
        Public Property countryCode As String
        Public Property mobileNumber As String
    End Class

    ''' <summary>
    ''' Top-up submission body carrying an authorizationToken rather than a referenceId.
    ''' </summary>
    Public Class SubmitTopUpProperty
        Public Property authorizationToken As String
        Public Property cashierId As String
        Public Property productCode As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
    End Class

    ''' <summary>
    ''' Same fields as SubmitTopUpProperty, except that referenceId replaces authorizationToken and
    ''' countryCode and mobileNumber are added.
    ''' </summary>
    Public Class RequestTopUpProperty
        Public Property referenceId As String
        Public Property cashierId As String
        Public Property productCode As String
        Public Property transactionDateTime As String
        Public Property businessDate As String
        Public Property countryCode As String
        Public Property mobileNumber As String
    End Class

    Public Class CheckTopUpStatusProperty
        ''' <summary>
        ''' Emitted as the key topUpreferenceId with exactly this casing.
        ''' </summary>
        Public Property topUpreferenceId As String
    End Class

    ''' <summary>
    ''' The smallest TNG body: only a message code and a reference ID.
    ''' </summary>
    Public Class InitTNGProfileProperty
        Public Property messageCode As String
        Public Property referenceId As String

    End Class

    ''' <summary>
    ''' TNG host authorization body. random and cryptogram are sent as the builder receives them.
    ''' </summary>
    Public Class InitTNGHostAuthProperty
        Public Property messageCode As String
        Public Property referenceId As String
        Public Property authorizationToken As String
        Public Property samBalance As Decimal
        Public Property random As String
        Public Property cryptogram As String
        Public Property transactionDateTime As String

    End Class

    ''' <summary>
    ''' TNG online card validation body. cardMfgNumber is a string here even though the builder
    ''' receives it as a Decimal.
    ''' </summary>
    Public Class InitTNGOnlineCardValidationProperty
        Public Property messageCode As String
        Public Property referenceId As String
        Public Property cardNumber As String
        Public Property cardMfgNumber As String
        Public Property cardBalance As Decimal
        Public Property requestedAmount As Decimal
        Public Property cardIssuerSPID As String
        Public Property cardIssuerMachineCode As String
        Public Property CardTransNumber As String
        Public Property lastRefillMachineCode As String
        Public Property machineCode As String
        Public Property transType As String
        Public Property transactionDateTime As String
    End Class

    ''' <summary>
    ''' Has the same card fields as the validation body, plus cashierId and cryptogram.
    ''' </summary>
    Public Class InitTNGReloadFundRequestProperty
        Public Property messageCode As String
        Public Property referenceId As String
        Public Property cardNumber As String
        Public Property cardMfgNumber As String
        Public Property cardBalance As Decimal
        Public Property requestedAmount As Decimal
        Public Property cardIssuerSPID As String
        Public Property cardIssuerMachineCode As String
        Public Property CardTransNumber As String
        Public Property lastRefillMachineCode As String
        Public Property machineCode As String
        Public Property transType As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
        Public Property cryptogram As String

    End Class

    ''' <summary>
    ''' TNG card transaction upload body. It uses transactionAmount where the validation and reload
    ''' bodies use requestedAmount.
    ''' </summary>
    Public Class UploadTNGCardTrxProperty
        Public Property messageCode As String
        Public Property referenceId As String
        Public Property cardNumber As String
        Public Property cardMfgNumber As String
        Public Property cardBalance As Decimal
        Public Property transactionAmount As Decimal
        Public Property cardIssuerSPID As String
        Public Property cardIssuerMachineCode As String
        Public Property CardTransNumber As String
        Public Property lastRefillMachineCode As String
        Public Property machineCode As String
        Public Property cardTransactionStatus As String
        Public Property CardTransactionStatusMsg As String
        Public Property cscCardType As String
        Public Property userCategory As String
        Public Property obuNumber As String
        Public Property batchRandom As String
        Public Property cryptogram As String
        Public Property transType As String
        Public Property cashierId As String
        Public Property transactionDateTime As String
    End Class


    ''' <summary>
    ''' Like UploadTNGCardTrxProperty, but with blacklistedCode and without the status, status
    ''' message, card type, user category, obuNumber, batchRandom and cryptogram fields.
    ''' </summary>
    Public Class UploadTNGBlackListProperty
        Public Property messageCode As String
        Public Property referenceId As String
        Public Property cardNumber As String
        Public Property cardMfgNumber As String
        Public Property cardBalance As Decimal
        Public Property transactionAmount As Decimal
        Public Property cardIssuerSPID As String
        Public Property cardIssuerMachineCode As String
        Public Property CardTransNumber As String
        Public Property lastRefillMachineCode As String
        Public Property machineCode As String
        Public Property blacklistedCode As String
        Public Property transType As String
        Public Property cashierId As String
        Public Property transactionDateTime As String

    End Class

    ''' <summary>
    ''' Fills a new InitStockRequestProperty and replaces RMSCommandText with its JSON. The method
    ''' only builds the text and sends nothing.
    ''' </summary>
    Public Sub BuildCommandInitStockRequest(sReferenceID As String, sProductCode As String, quantity As Integer)
        ' A new body object is created on every call, so no field carries over from an earlier
        ' build.
        Dim c As New InitStockRequestProperty
        c.referenceId = sReferenceID
        c.productCode = sProductCode
        c.quantity = quantity

        Dim sJSON As String
        ' Default serializer settings keep null properties, so any argument passed as Nothing is
        ' sent as JSON null.
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Unlike the other confirmation builders, this one takes a Date and formats both date fields
    ''' itself.
    ''' </summary>
    Public Sub BuildCommandConfStockRequest(AuthToken As String, TrxDate As Date)

        Dim c As New ConfStockRequestProperty
        c.authorizationToken = AuthToken
        ' The cashier name is URL-encoded before it goes into the JSON body, so a name with a
        ' space such as "cashier A" is sent as "cashier+A". Every builder that sends cashierId
        ' applies the same encoding.
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        ' T is not a format specifier and is copied literally. HH is the 24-hour clock, and no
        ' time zone offset is written.
        c.transactionDateTime = TrxDate.ToString("yyyy-MM-ddTHH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
        ' Here the business date comes from TrxDate. The other confirmation builders take it from
        ' the local clock at build time.
        c.businessDate = TrxDate.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    Public Sub BuildCommandInquiryStockRequest(RefNo As String)
        ' Only one key-value pair is written, so the result is referenceId= followed by RefNo, for
        ' example referenceId=R100.
        Dim sQueryString As New StringBuilder
        ' RefNo is inserted without encoding, so it must not contain characters such as ampersand,
        ' equals or space that change a query string. The result is a query string, not JSON.
        sQueryString.Append(String.Format("referenceId={0}", RefNo))
        Me.RMSCommandText = sQueryString.ToString()
    End Sub

    Public Sub BuildCommandInitPayBill(sReferenceID As String, sBillerCode As String, billreferenceNo1 As String, billreferenceNo2 As String, billreferenceNo3 As String, billreferenceNo4 As String, dAmount As Decimal)
        Dim c As New InitPayBillProperty
        ' If(x, "") substitutes an empty string only when the argument is Nothing, and an empty or
        ' blank string passes through unchanged. For example, sBillerCode as Nothing gives
        ' "billerCode":"".
        c.referenceId = If(sReferenceID, "")
        c.billerCode = If(sBillerCode, "")
        c.billReferenceNo1 = If(billreferenceNo1, "")
        c.billReferenceNo2 = If(billreferenceNo2, "")
        c.billReferenceNo3 = If(billreferenceNo3, "")
        c.billReferenceNo4 = If(billreferenceNo4, "")
        ' dAmount is a value type, so it has no Nothing case and is always written.
        c.amount = dAmount
        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)

        ' Json.NET writes unset string properties as null. Every string property is set above, so
        ' none comes out as null and missing values go out as empty JSON strings.
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' TrxDate is passed through as given, so the caller must supply it already in the service's
    ''' date-time text form.
    ''' </summary>
    Public Sub BuildCommandConfPayBill(AuthToken As String, TrxDate As String)

        Dim c As New ConfPayBillProperty

        ' AuthToken and TrxDate are copied without the Nothing-to-empty substitution used in
        ' BuildCommandInitPayBill, so a Nothing here is sent as JSON null.
        c.authorizationToken = AuthToken
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = TrxDate
        ' Business date is the local clock at the moment of building, independent of TrxDate. A
        ' build just after midnight gets the new day.
        c.businessDate = Date.Now.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub


    Public Sub BuildCommandInitGiftCardReq(RefNo As String, ProductCode As String, PrimaryAccNo As String, Amount As Decimal, Currency As String)
        Dim c As New InitGiftCardReqProperty
        ' Arguments are copied as given, so a Nothing string becomes JSON null in the body.
        c.referenceId = RefNo
        c.upc = ProductCode
        c.pan = PrimaryAccNo
        c.amount = Amount
        c.currency = Currency

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Builds a ConfGiftCardReqProperty body. TrxDate is copied as text, and businessDate is taken
    ''' from the local clock.
    ''' </summary>
    Public Sub BuildCommandConfGiftCard(AuthToken As String, TrxDate As String)

        Dim c As New ConfGiftCardReqProperty

        c.authorizationToken = AuthToken
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = TrxDate
        c.businessDate = Date.Now.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Copies the three arguments into an InitRazerCashProperty. No cashier, date or amount is
    ''' involved.
    ''' </summary>
    Public Sub BuildCommandInitRazerCash(RefNo As String, MolTrxId As String, MolVerifyCode As String)
        Dim c As New InitRazerCashProperty
        c.referenceId = RefNo
        c.molpayTransactionId = MolTrxId
        c.molpayVerificationCode = MolVerifyCode

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' This overload shares its name with the two-argument gift card confirmation but builds the
    ''' cash confirmation body, adding receiptNo. It is chosen only by a three-argument call.
    ''' </summary>
    Public Sub BuildCommandConfGiftCard(AuthToken As String, ReceiptNO As String, TrxDate As String)

        Dim c As New ConfRazerCashProperty

        c.authorizationToken = AuthToken
        c.receiptNo = ReceiptNO
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = TrxDate
        c.businessDate = Date.Now.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' An offline payment has no businessDate, so the clock is not read. TrxDate must already be
    ''' formatted by the caller.
    ''' </summary>
    Public Sub BuildCommandOfflinePayment(RefNo As String, AuthCode As String, dAmount As Decimal, TrxDate As String)
        Dim c As New OfflinePaymentProperty
        c.referenceId = RefNo
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.authorizationCode = AuthCode
        c.amount = dAmount
        c.transactionDateTime = TrxDate

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Passes the two references straight through, with no cashier or date.
    ''' </summary>
    Public Sub BuildCommandOfflineInquiry(RefNo As String, TrxReferenceID As String)
        Dim c As New OfflineInquiryProperty
        c.referenceId = RefNo
        c.transactionReferenceId = TrxReferenceID

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' BuildCommandOfflineRefund takes the same arguments, but this body has no cashierId.
    ''' </summary>
    Public Sub BuildCommandOfflineReversal(RefNo As String, TrxDatetime As String, TrxReferenceID As String)
        Dim c As New OfflineReversalProperty
        c.referenceId = RefNo
        c.transactionDateTime = TrxDatetime
        ' Here TrxReferenceID goes into paymentReferenceId, while BuildCommandOfflineInquiry puts
        ' its TrxReferenceID into transactionReferenceId.
        c.paymentReferenceId = TrxReferenceID

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Takes the same arguments as the reversal builder. Only the added cashierId makes the two
    ''' bodies differ.
    ''' </summary>
    Public Sub BuildCommandOfflineRefund(RefNo As String, TrxDatetime As String, TrxReferenceID As String)
        Dim c As New OfflineRefundProperty
        c.referenceId = RefNo
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = TrxDatetime
        c.paymentReferenceId = TrxReferenceID

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    Public Sub BuildCommandOfflinePrePayment(RefNo As String, channelCode As String, dAmount As Decimal, TrxDatetime As String)
        Dim c As New OfflinePrePaymentProperty
        c.referenceId = RefNo
        ' On the right, channelCode is the parameter. The c. prefix on the left names the body's
        ' property, so the argument is copied across.
        c.channelCode = channelCode
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.amount = dAmount
        c.transactionDateTime = TrxDatetime

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub


    Public Sub BuildCommandOfflinePrePaymentInquiry(RefNo As String, paymentReferenceId As String)
        Dim c As New OfflinePrePaymentInquiryProperty
        c.referenceId = RefNo
        c.paymentReferenceId = paymentReferenceId

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Builds a body with the reference, country code and mobile number only. This list request
    ''' needs no token or cashier.
    ''' </summary>
    Public Sub BuildCommandGetTopUpList(RefNo As String, sCountryCode As String, sMobileNo As String)

        Dim c As New GetTopUpListProperty
        c.referenceId = RefNo
        c.countryCode = sCountryCode
        c.mobileNumber = sMobileNo

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub


    ''' <summary>
    ''' A top-up submission pairs an authorization token with the product code. TrxDate is taken as
    ''' preformatted text, and businessDate comes from the clock.
    ''' </summary>
    Public Sub BuildCommandSubmitTopUp(AuthToken As String, ProductCode As String, TrxDate As String)

        Dim c As New SubmitTopUpProperty
        c.authorizationToken = AuthToken
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.productCode = ProductCode
        c.transactionDateTime = TrxDate
        c.businessDate = Date.Now.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Like BuildCommandSubmitTopUp, but keyed by a reference number instead of a token, and it
    ''' also carries the country code and mobile number.
    ''' </summary>
    Public Sub BuildCommandRequestTopUp(RefNo As String, ProductCode As String, TrxDate As String, sCountryCode As String, sMobileNo As String)
        Dim c As New RequestTopUpProperty
        c.referenceId = RefNo
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.productCode = ProductCode
        c.transactionDateTime = TrxDate
        c.businessDate = Date.Now.ToString("yyyy-MM-dd", System.Globalization.CultureInfo.InvariantCulture)
        c.countryCode = sCountryCode
        c.mobileNumber = sMobileNo

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Builds a single-field JSON object from TopUpRefNo, for example {"topUpreferenceId":"T1"}.
    ''' </summary>
    Public Sub BuildCommandCheckTopUpStatus(TopUpRefNo As String)
        Dim c As New CheckTopUpStatusProperty
        c.topUpreferenceId = TopUpRefNo

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' A two-field TNG body. MessageCode and RefID are copied as given.
    ''' </summary>
    Public Sub BuildCommandInitTNGProfile(MessageCode As String, RefID As String)
        Dim c As New InitTNGProfileProperty
        c.messageCode = MessageCode
        c.referenceId = RefID

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' sBalance is a Decimal and is sent as the number samBalance.
    ''' </summary>
    Public Sub BuildCommandInitTNGHostAuth(MessageCode As String, sReferenceID As String, AuthCode As String, sBalance As Decimal, sRandom As String, sCryptogram As String, trxDate As String)
        Dim c As New InitTNGHostAuthProperty
        c.messageCode = MessageCode
        c.referenceId = sReferenceID
        ' AuthCode fills authorizationToken, so the argument name and the JSON key differ.
        c.authorizationToken = AuthCode
        c.samBalance = sBalance
        c.random = sRandom
        c.cryptogram = sCryptogram
        c.transactionDateTime = trxDate

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Fills the card validation body. Amount goes to requestedAmount, and CardMFGNumber is turned
    ''' into text first.
    ''' </summary>
    Public Sub BuildCommandInitTNGOnlineCardValidation(MessageCode As String, sReferenceID As String, CardNumber As String, CardMFGNumber As Decimal, CardBalance As Decimal, Amount As Decimal, cardIssuerSPID As String, cardIssuerMachineCode As String, CardTransNumber As String, lastRefillMachineCode As String, machineCode As String, transType As String, transactionDateTime As String)
        Dim c As New InitTNGOnlineCardValidationProperty
        c.messageCode = MessageCode
        c.referenceId = sReferenceID
        c.cardNumber = CardNumber
        ' CStr keeps the decimal's stored scale and uses the current culture, so 123D becomes
        ' "123" but 123.0D becomes "123.0". Only whole numbers give a plain digit string.
        c.cardMfgNumber = CStr(CardMFGNumber)
        ' CardBalance stays a Decimal and is written as a JSON number, unlike cardMfgNumber, which
        ' becomes a JSON string.
        c.cardBalance = CardBalance

        c.requestedAmount = Amount
        c.cardIssuerSPID = cardIssuerSPID
        c.cardIssuerMachineCode = cardIssuerMachineCode
        c.CardTransNumber = CardTransNumber
        c.lastRefillMachineCode = lastRefillMachineCode
        c.machineCode = machineCode
        c.transType = transType
        c.transactionDateTime = transactionDateTime

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Reload request body: the validation fields plus cashierId and the cryptogram passed in as
    ''' sCryptogram.
    ''' </summary>
    Public Sub BuildCommandInitTNGReloadFundRequest(MessageCode As String, sReferenceID As String, CardNumber As String, CardMFGNumber As Decimal, CardBalance As Decimal, Amount As Decimal, cardIssuerSPID As String, cardIssuerMachineCode As String, CardTransNumber As String, lastRefillMachineCode As String, machineCode As String, transType As String, transactionDateTime As String, sCryptogram As String)
        Dim c As New InitTNGReloadFundRequestProperty
        c.messageCode = MessageCode
        c.referenceId = sReferenceID
        c.cardNumber = CardNumber
        ' Same Decimal-to-text conversion as in the validation builder, so the stored scale of
        ' CardMFGNumber shows in the text here too.
        c.cardMfgNumber = CStr(CardMFGNumber)
        c.cardBalance = CardBalance

        c.requestedAmount = Amount
        c.cardIssuerSPID = cardIssuerSPID
        c.cardIssuerMachineCode = cardIssuerMachineCode
        c.CardTransNumber = CardTransNumber
        c.lastRefillMachineCode = lastRefillMachineCode
        c.machineCode = machineCode
        c.transType = transType
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = transactionDateTime
        c.cryptogram = sCryptogram

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Uploads a card transaction. Here Amount fills transactionAmount, not requestedAmount as in
    ''' the validation and reload builders.
    ''' </summary>
    Public Sub BuildCommandUploadTNGCardTrx(MessageCode As String, sReferenceID As String, CardNumber As String, CardMFGNumber As Decimal, CardBalance As Decimal, Amount As Decimal, cardIssuerSPID As String, cardIssuerMachineCode As String, CardTransNumber As String, lastRefillMachineCode As String, machineCode As String, cardTransactionStatus As String, CardTransactionStatusMsg As String, cscCardType As String, userCategory As String, obuNumber As String, batchRandom As String, transType As String, transactionDateTime As String, sCryptogram As String)
        Dim c As New UploadTNGCardTrxProperty
        c.messageCode = MessageCode
        c.referenceId = sReferenceID
        c.cardNumber = CardNumber
        c.cardMfgNumber = CStr(CardMFGNumber)
        c.cardBalance = CardBalance
        c.transactionAmount = Amount
        c.cardIssuerSPID = cardIssuerSPID
        c.cardIssuerMachineCode = cardIssuerMachineCode
        c.CardTransNumber = CardTransNumber

        c.lastRefillMachineCode = lastRefillMachineCode
        c.machineCode = machineCode
        c.cardTransactionStatus = cardTransactionStatus
        c.CardTransactionStatusMsg = CardTransactionStatusMsg
        c.cscCardType = cscCardType
        c.userCategory = userCategory
        c.obuNumber = obuNumber
        c.batchRandom = batchRandom
        c.transType = transType
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = transactionDateTime
        c.cryptogram = sCryptogram

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub


    ''' <summary>
    ''' Blacklist upload. It takes blacklistedCode but no cryptogram, so the body carries none.
    ''' </summary>
    Public Sub BuildCommandUploadTNGBlackList(MessageCode As String, sReferenceID As String, CardNumber As String, CardMFGNumber As Decimal, CardBalance As Decimal, Amount As Decimal, cardIssuerSPID As String, cardIssuerMachineCode As String, CardTransNumber As String, lastRefillMachineCode As String, machineCode As String, blacklistedCode As String, transType As String, transactionDateTime As String)
        Dim c As New UploadTNGBlackListProperty
        c.messageCode = MessageCode
        c.referenceId = sReferenceID
        c.cardNumber = CardNumber
        c.cardMfgNumber = CStr(CardMFGNumber)
        c.cardBalance = CardBalance
        c.transactionAmount = Amount
        c.cardIssuerSPID = cardIssuerSPID
        c.cardIssuerMachineCode = cardIssuerMachineCode
        c.CardTransNumber = CardTransNumber

        c.lastRefillMachineCode = lastRefillMachineCode
        c.machineCode = machineCode
        c.blacklistedCode = blacklistedCode
        c.transType = transType
        c.cashierId = HttpUtility.UrlEncode(frmLogin.sCashier)
        c.transactionDateTime = transactionDateTime

        Dim sJSON As String
        sJSON = Newtonsoft.Json.JsonConvert.SerializeObject(c)
        Me.RMSCommandText = sJSON
    End Sub

    ''' <summary>
    ''' Codes are compared as exact strings, so "1" does not match "01", and surrounding spaces also
    ''' fail. Anything unlisted, including Nothing, yields "Other Error".
    ''' </summary>
    Public Shared Function GetErrorCodeInfo(errorcode As String) As String
        ' For example, "05" returns "Transaction Not Found", while "5" and "09" both fall through
        ' to "Other Error" because neither is listed.
        Select Case errorcode
            Case "01"
                Return "Pending"
            Case "02"
                Return "Failed"
            Case "03"
                Return "Authorization Code Not Found or Expired"
            Case "04"
                Return "Out of Stock"
            Case "05"
                Return "Transaction Not Found"
            Case "06"
                Return "Invalid Product"
            Case "07"
                Return "Invalid Biller"
            Case "08"
                Return "Invalid Business Date / Invalid Transaction Date Time"
            Case "10"
                Return "Conflict"
            Case "11"
                Return "Invalid Dealer"
            Case "12"
                Return "Invalid Package"
            Case "13"
                Return "Invalid Status"
            Case "14"
                Return "Insufficient Wallet Balance"
            Case "15"
                Return "Invalid Amount"
            Case "16"
                Return "Invalid Parameter (TNG)"
            Case "17"
                Return "Unmatched Cryptogram (TNG)"
            Case "18"
                Return "Blacklist Due To CBL (TNG)"
            Case "19"
                Return "Blacklist Due To SBLK (TNG)"
            Case "20"
                Return "Insufficient Fund (TNG)"
            Case "21"
                Return "Exceeded Threshold (TNG)"
            Case "22"
                Return "Exceeded Max Quantity Per Transaction (Top up PIN only)"
            Case "23"
                Return "No Supplier Product Assign"
            Case "24"
                Return "BillPaymentConflictWithinPeriod"
            Case "31"
                Return "Invalid Terminal"
            Case "32"
                Return "Invalid Reference No"
            Case "33"
                Return "Service Type Not Support"
            Case "34"
                Return "No Wallet Assign"
            Case "35"
                Return "Wallet Account Inactive"
            Case "36"
                Return "Mobile Apps not support"
            Case "37"
                Return "Invalid AppCode / Invalid SecureCode"
            Case "38"
                Return "Exceeded Max Transaction Per Account Allowed"
            Case "39"
                Return "Not Within Min Max Amount"
            Case "40"
                Return "Invalid Account No"
            Case "41"
                Return "Invalid Parameter"
            Case "42"
                Return "Invalid API Version"
            Case "43"
                Return "Invalid Merchant Account"
            Case "44"
                Return "Unauthorized Server IP Address"
            Case "45"
                Return "Invalid Signature"
            Case "46"
                Return "Invalid Validated Token or Expired"
            Case "47"
                Return "Invalid Mobile Number"
            ' The three-digit codes 211 to 215 and 999 are distinct strings, so "211" never
            ' matches the two-digit "21" case above.
            Case "211"
                Return "Pending Authorize (OfflinePayment)"
            Case "212"
                Return "Reversed / Refunded"
            Case "213"
                Return "Request Inquiry (OfflinePayment)"
            Case "214"
                Return "Request Reversal (OfflinePayment)"
            Case "215"
                Return "Request Retry Refund (OfflinePayment)"
            Case "999"
                Return "Payment Failed (OfflinePayment)"
            Case "98"
                Return "Invalid Login Credential"
            ' "99" returns "Others", which differs from the "Other Error" text returned for
            ' unlisted codes, so the two cases can be told apart.
            Case "99"
                Return "Others"
            Case Else
                Return "Other Error"
        End Select

    End Function

    ''' <summary>
    ''' Maps a stock category name to the API group used for it. Matching is exact and
    ''' case-sensitive. "Direct Top Up" yields the text NotAvailable. An unlisted category reaches
    ''' the end of the function without a Return and yields Nothing.
    ''' </summary>
    Public Shared Function GetStockAPI(sCategory As String) As String
        ' For example, "game" in lowercase matches no case and yields Nothing, while "GAME" yields
        ' "StockReq".
        Select Case sCategory
            Case "BILLER"
                Return "BILLER"
            Case "Direct Top Up"
                Return "NotAvailable"
            ' These four categories all map to the same StockReq value.
            Case "GAME", "MOBILE TOPUP", "WALLET TOPUP", "OTHERS"
                Return "StockReq"
            ' "TNG CARD" is the only category mapped to TNGReload.
            Case "TNG CARD"
                Return "TNGReload"
            Case Else

        End Select
    End Function


End Class
