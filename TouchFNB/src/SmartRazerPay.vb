' Builds signed request strings for the Razer Pay e-wallet API and turns its channel, status and
' error codes into readable text. Creating an instance loads the active store settings for the
' current terminal and decrypts the merchant key, so every later call depends on that load having
' found a row. Each BuildCommand method writes a query string with its keys in alphabetical order.
' It then appends a signature, which is an HMAC-SHA256 of the same values joined in the same order
' and keyed with the merchant secret. The finished string is stored in RazerPayCommandText for the
' caller to read.
Imports TouchFNB.FNBCore
Imports Newtonsoft.Json
Imports System.Security.Cryptography
Imports System.Net
Imports System.Text

Public Class SmartRazerPay

    ''' <summary>
    ''' The backing fields are filled once by LoadSettingFromDB. After that they change only through
    ''' the matching public properties.
    ''' </summary>
    Private FMerchantID As String
    Private FMerchantSecretKey As String
    Private FMerChantAppCode As String
    Private FTerminalId As String
    Private FStoreID As String
    Private FIsSandBox As String
    Private FServiceUrlProduction As String
    Private FServiceUrlProduction2 As String
    Private FServiceUrlSandbox As String
    Private FRazerPayCommandText As String

    Public Property MerchantSecretKey As String
        Get
            Return FMerchantSecretKey
        End Get
        Set
            FMerchantSecretKey = Value
        End Set
    End Property

    Public Property MerChantAppCode As String
        Get
            Return FMerChantAppCode
        End Get
        Set
            FMerChantAppCode = Value
        End Set
    End Property


    Public Property MerChantID As String
        Get
            Return FMerchantID
        End Get
        Set
            FMerchantID = Value
        End Set
    End Property

    Public Property TerminalId As String
        Get
            Return FTerminalId
        End Get
        Set
            FTerminalId = Value
        End Set
    End Property

    Public Property StoreID As String
        Get
            Return FStoreID
        End Get
        Set
            FStoreID = Value
        End Set
    End Property

    Public Property IsSandBox As String
        Get
            Return FIsSandBox
        End Get
        Set
            FIsSandBox = Value
        End Set
    End Property

    Public Property RazerPayCommandText As String
        Get
            Return FRazerPayCommandText
        End Get
        Set
            FRazerPayCommandText = Value
        End Set
    End Property

    Public Property ServiceUrlProduction As String
        Get
            Return FServiceUrlProduction
        End Get
        Set
            FServiceUrlProduction = Value
        End Set
    End Property

    Public Property ServiceUrlProduction2 As String
        Get
            Return FServiceUrlProduction2
        End Get
        Set
            FServiceUrlProduction2 = Value
        End Set
    End Property

    Public Property ServiceUrlSandbox As String
        Get
            Return FServiceUrlSandbox
        End Get
        Set
            FServiceUrlSandbox = Value
        End Set
    End Property

    ''' <summary>
    ''' The BuildCommand methods take parameters with these same names, which shadow these fields.
    ''' So the signed strings use the arguments passed in, never these field values.
    ''' </summary>
    Public RefNo As String
    Public Amount As Decimal
    Public Currency As String
    Public Description As String

    ''' <summary>
    ''' Version and HashType are sent as query values and are also part of every signature string.
    ''' Changing either one changes both the request and its signature.
    ''' </summary>
    Private Const Version As String = "v2"
    Private Const HashType As String = "hmac-sha256"

    Public AuthorizationCode As String
    Public AuthorizationCodeType As String
    Public ChannelID As String

    ''' <summary>
    ''' Numbering starts at 1, so a default value of 0 matches no member.
    ''' </summary>
    Public Enum RazerPayAction
        Payment = 1
        Inquiry = 2
        Reversal = 3
        Refund = 4
        PreTransaction = 5
        EVoucher = 6
    End Enum

    ''' <summary>
    ''' Function-name assignment makes any id not listed return an empty string instead of Nothing.
    ''' For example, 23 gives ShopeePay and 30 gives "".
    ''' </summary>
    Public Shared Function GetPayChannelDescription(ChannelID As Integer) As String
        GetPayChannelDescription = ""
        Select Case ChannelID
            Case 16
                Return "AliPay"
            Case 17
                Return "TouchNGo"
            Case 18
                Return "AliPay Pre-Auth"
            Case 19
                Return "Boost"
            Case 20
                Return "MayBank"
            Case 21
                Return "GrabPay"
            Case 22
                Return "UnionPay"
            Case 23
                Return "ShopeePay"
            Case 24
                Return "DuitNow"
            Case 25
                Return "AliPay Plus"
            Case 26
                Return "Atome"
            Case 36
                Return "WeChatPay Cross-Border"
            Case 37
                Return "WeChatPay"
        End Select
    End Function

    ''' <summary>
    ''' Every listed channel maps to MYR. Any other id falls through to the empty string set on the
    ''' first line.
    ''' </summary>
    Public Shared Function GetPayChannelCurrency(ChannelID As Integer) As String
        GetPayChannelCurrency = ""
        Select Case ChannelID
            Case 16, 17, 18, 19, 20, 21, 22, 23, 24, 25
                Return "MYR"
            Case 36, 37
                Return "MYR"
        End Select
    End Function

    ''' <summary>
    ''' Settings are read during construction. Building a command on an instance whose load failed
    ''' signs with empty or Nothing values.
    ''' </summary>
    Public Sub New()
        Call LoadSettingFromDB()
    End Sub

    Sub LoadSettingFromDB()
        Try
            ' The row is matched by the current terminal id and the IsActive flag. TOP 1 means at
            ' most one settings row is used, even if several are active for the terminal.
            Dim dt As DataTable = OpenSql("select top 1 AcRazerEWalletStoreID,AcRazerEWalletStoreDesc,AcLocationID ,AcTerminalID, MerchantID , MerchantTerminalID , MerchantKey ,IsSandBox, MerchantAppCode,ServiceUrlSandbox,ServiceUrlProduction,ServiceUrlProduction2  " &
                                        "from AcRazerEWalletStore where IsActive = 'Y' and AcTerminalID = " & stQuotedStr(sTerminal))
            ' When no row matches, the properties keep their defaults and a dialog is shown
            ' instead of an exception being thrown.
            If dt.Rows.Count > 0 Then
                MerChantAppCode = dt.Rows(0)("MerchantAppCode").ToString
                ' MerchantKey is stored encrypted. The decrypted text becomes the HMAC key used by
                ' GenerateHMACSHA256String.
                Dim MerchantSecretKeyDB As String = DecryptData(dt.Rows(0)("MerchantKey").ToString)
                MerchantSecretKey = MerchantSecretKeyDB
                MerChantID = dt.Rows(0)("MerchantID").ToString
                ' StoreID is taken from the MerchantID column, so the storeId sent in payments
                ' equals the merchant id.
                StoreID = dt.Rows(0)("MerchantID").ToString
                TerminalId = sTerminal
                ' This field is overwritten in effect by the Currency parameter of the build
                ' methods, which is what actually gets sent.
                Currency = "MYR"
                IsSandBox = "N"
                ServiceUrlSandbox = dt.Rows(0)("ServiceUrlSandbox").ToString
                ServiceUrlProduction = dt.Rows(0)("ServiceUrlProduction").ToString
                ServiceUrlProduction2 = dt.Rows(0)("ServiceUrlProduction2").ToString
            Else
                ShowWaitDialog("No E-wallet Setting available. Please set E-Wallet API setting at Galsaro.", True, "")
            End If
        Catch ex As Exception
            ' Collects message, inner message, target method and stack trace into one detail text
            ' for CatchError.
            Dim bu As New System.Text.StringBuilder
            bu.AppendFormat("Error Message: {0}", ex.Message)
            bu.AppendLine()
            ' The line break that follows is added even when there is no inner exception, which
            ' leaves a blank line in the detail text.
            If ex.InnerException IsNot Nothing Then bu.AppendFormat("Error InnerMessage: {0}", ex.InnerException.Message)
            bu.AppendLine()
            bu.AppendFormat("Error Target: {0}", ex.TargetSite)
            bu.AppendLine()
            bu.AppendFormat("Error stackTrace: {0}", ex.StackTrace)

            CatchError(70000, "Error in fetching E-wallet Setting. See Detail for more information", bu.ToString)

        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Takes the status code as a string, so "200" matches but " 200" or "200.0" fall to "Other
    ''' Error". This is an instance method, unlike the other lookups.
    ''' </summary>
    Public Function GetHTTPResponseCodeInfo(HttpResponseCode As String) As String
        Select Case HttpResponseCode
            Case "200"
                Return "OK"
            Case "400"
                Return "Bad Request (Syntax Error/Missing Parameter/Amount not Correct)"
            Case "401"
                Return "Unauthorized Request"
            Case "404"
                Return "Not found"
            Case "500"
                Return "Internal Server Error"
            Case "502"
                Return "Bad Gateway"
            Case "504"
                Return "Gateway timeout"
            Case Else
                Return "Other Error"

        End Select
    End Function

    ''' <summary>
    ''' Matching is exact on two-character codes. For example, "0" or "000" return "Other Error",
    ''' not "Success".
    ''' </summary>
    Public Shared Function GetTranStatusCodeInfo(Statuscode As String) As String
        Select Case Statuscode
            Case "00"
                Return "Success"
            Case "01"
                Return "Pending"
            Case "11"
                Return "Pending authorize"
            Case "99"
                Return "Failed"
            Case Else
                Return "Other Error"
        End Select
    End Function

    ''' <summary>
    ''' The codes are compared as strings, so surrounding spaces or leading zeros miss every case
    ''' and give "Other Error".
    ''' </summary>
    Public Shared Function GetErrorCodeInfo(errorcode As String) As String
        'https://developer.razerpay.com/docs/reference/errors.html
        Select Case errorcode
            'General Error
            Case "1000"
                Return "Client version not matched"
            Case "1001"
                Return "Invalid authorization code"
            Case "1002"
                Return "Insufficient balance"
            Case "1003"
                Return "Exceed transaction limit"
            Case "1004"
                Return "Forbidden word"
            Case "1005"
                Return "Payer account not exists"
            Case "1006"
                Return "Forbidden payer account"
            Case "1007"
                Return "Payer disabled payment option"
            Case "1008"
                Return "Refund amount exceeded"
            Case "1009"
                Return "Unable to reverse or refund"
            Case "1010"
                Return "Transaction has Expired"
            Case "9999"
                Return "Trade Closed"

                'Gateway
            Case "40000"
                Return "Bad Request"
            Case "40001"
                Return "Invalid AuthorizationCode / Missing parameters"
            Case "40002"
                Return "Invalid API version"
            Case "40003"
                Return "Invalid CurrencyCode"
            Case "40004"
                Return "Promo code fully redeemed (Razer Pay)"
            Case "40005"
                Return "Invalid ChannelId"
            Case "40006"
                Return "This channel does not support the following API"
            Case "40007"
                Return "Invalid authorizationCodeType"
            Case "40008"
                Return "Exceed authorized amount"
            Case "40009"
                Return "Duplicate Reference Id"
            Case "40101"
                Return "Invalid ApplicationCode"
            Case "40102"
                Return "Invalid Hash Type"
            Case "40103"
                Return "Invalid Signature"
            Case "40104"
                Return "Channel not enabled or account inactive"
            Case "40105"
                ' The @currency token is returned as literal text and is not replaced here.
                Return "Minimum amount is @currency 0.10"
            Case "40109"
                Return "Invalid promo Voucher"
            Case "40400"
                Return "Payment Not Found"
            Case "40431"
                Return "Transaction date more than 90 days"
                'QuerySystem
            Case "50030"
                Return "System under maintenance"
            Case "50031"
                Return "Refund record not saved"
            Case "50032"
                Return "Refund record update failed"
            Case "50033"
                Return "Transaction update failed"
            Case "50034"
                Return "Payback record not saved"

                'Network error
            Case "50200"
                Return "Bad Gateway"

            Case Else
                Return "Other Error"

        End Select
    End Function

#Region "Command Text"

    ''' <summary>
    ''' Amount arrives already formatted as text and is used as given in both the query and the
    ''' signature. For example, "10.00" and "10" produce different signatures.
    ''' </summary>
    Public Sub BuildCommandPayment(Barcode As String, RefNo As String, Amount As String, Currency As String, Description As String)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("amount={0}", Amount))
        sb.Append(String.Format("&applicationCode={0}", MerChantAppCode))
        sb.Append(String.Format("&authorizationCode={0}", Barcode))
        sb.Append(String.Format("&currencyCode={0}", Currency))
        ' Description is URL-escaped in the query, but the raw text goes into the signature. A
        ' Nothing description becomes an empty value here and also an empty piece of the signature
        ' string.
        sb.Append(String.Format("&description={0}", Uri.EscapeDataString(If(Description, ""))))
        sb.Append(String.Format("&hashType={0}", HashType))
        sb.Append(String.Format("&referenceId={0}", RefNo))
        sb.Append(String.Format("&storeId={0}", StoreID))
        sb.Append(String.Format("&terminalId={0}", TerminalId))
        sb.Append(String.Format("&version={0}", Version))

        ' The values are concatenated with no separators, in the same alphabetical-key order as
        ' the query. Amount "1.00", app code "A", barcode "B", currency "MYR" and an empty
        ' description start the string as "1.00ABMYRhmac-sha256".
        Dim Signature As String = Amount & MerChantAppCode & Barcode & Currency & Description & HashType & RefNo & StoreID & TerminalId & Version
        ' The signature is appended last and is not itself part of the signed string.
        sb.Append(String.Format("&signature={0}", GenerateHMACSHA256String(Signature)))

        ' Each builder overwrites the previous command text, so only the most recently built
        ' command is kept.
        RazerPayCommandText = sb.ToString()
    End Sub

    ''' <summary>
    ''' The signature covers only the app code, hash type, reference and version. For app code "A"
    ''' and RefNo "R1", the signed text is "Ahmac-sha256R1v2".
    ''' </summary>
    Public Sub BuildCommandInquiry(RefNo As String)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("applicationCode={0}", MerChantAppCode))
        sb.Append(String.Format("&hashType={0}", HashType))
        sb.Append(String.Format("&referenceId={0}", RefNo))
        sb.Append(String.Format("&version={0}", Version))

        Dim Signature As String = MerChantAppCode & HashType & RefNo & Version
        sb.Append(String.Format("&signature={0}", GenerateHMACSHA256String(Signature)))

        RazerPayCommandText = sb.ToString()
    End Sub

    ''' <summary>
    ''' VendorRefNo is sent as paymentReferenceId. It sorts before referenceId, so it comes first in
    ''' both the query and the signature.
    ''' </summary>
    Public Sub BuildCommandReversal(RefNo As String, VendorRefNo As String)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("applicationCode={0}", MerChantAppCode))
        sb.Append(String.Format("&hashType={0}", HashType))
        sb.Append(String.Format("&paymentReferenceId={0}", VendorRefNo))
        sb.Append(String.Format("&referenceId={0}", RefNo))
        sb.Append(String.Format("&version={0}", Version))

        ' The order of values follows the query keys: applicationCode, hashType,
        ' paymentReferenceId, referenceId, version.
        Dim Signature As String = MerChantAppCode & HashType & VendorRefNo & RefNo & Version
        sb.Append(String.Format("&signature={0}", GenerateHMACSHA256String(Signature)))

        RazerPayCommandText = sb.ToString()
    End Sub

    ''' <summary>
    ''' The layout matches BuildCommandPayment without a barcode, adding paymentReferenceId to
    ''' identify the original payment.
    ''' </summary>
    Public Sub BuildCommandRefund(RefNo As String, VendorRefNo As String, Amount As String, Currency As String, Description As String)
        Dim sb As New System.Text.StringBuilder
        sb.Append(String.Format("amount={0}", Amount))
        sb.Append(String.Format("&applicationCode={0}", MerChantAppCode))
        sb.Append(String.Format("&currencyCode={0}", Currency))
        sb.Append(String.Format("&description={0}", Uri.EscapeDataString(If(Description, ""))))
        sb.Append(String.Format("&hashType={0}", HashType))
        sb.Append(String.Format("&paymentReferenceId={0}", VendorRefNo))
        sb.Append(String.Format("&referenceId={0}", RefNo))
        sb.Append(String.Format("&version={0}", Version))

        ' As in the payment builder, the unescaped description is signed while the escaped one is
        ' sent.
        Dim Signature As String = Amount & MerChantAppCode & Currency & Description & HashType & VendorRefNo & RefNo & Version
        sb.Append(String.Format("&signature={0}", GenerateHMACSHA256String(Signature)))

        RazerPayCommandText = sb.ToString()
    End Sub

#End Region

#Region "Cryptography"
    ''' <summary>
    ''' This function will genereate HMAC SHA256 using defined ASCII encoding from MerchantSecretKey.
    ''' </summary>
    ''' <param name="inputString"></param>
    ''' <returns>Hex String in lowercase Signature value</returns>
    Public Function GenerateHMACSHA256String(inputString As String) As String
        ' ASCII encoding turns any character outside 7-bit ASCII into '?'. So non-ASCII text in a
        ' description or key is signed as question marks.
        Dim encoding As Object = New System.Text.ASCIIEncoding()
        Dim keyByte As Byte() = encoding.GetBytes(MerchantSecretKey)
        Dim messageBytes As Byte() = encoding.GetBytes(inputString)

        ' The encoding and HMAC variables are typed Object, so their method calls are resolved by
        ' late binding at run time.
        Using hmacsha256 As Object = New System.Security.Cryptography.HMACSHA256(keyByte)
            Dim hashmessage As Byte() = hmacsha256.ComputeHash(messageBytes)

            ' BitConverter gives dash-separated uppercase hex pairs. Removing the dashes and
            ' lowering the case yields a 64-character lowercase hex string.
            Return BitConverter.ToString(hashmessage).Replace("-", "").ToLower()
        End Using
    End Function

    ''' <summary>
    ''' Max is exclusive, so GetRandom(1, 10) returns 1 to 9. Min equal to Max returns Min, and Min
    ''' greater than Max throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function GetRandom(Min As Integer, Max As Integer) As Integer
        ' A Static local is created on the first call and reused afterwards. This avoids building
        ' a fresh time-seeded Random on each call.
        Static Generator As System.Random = New System.Random()
        Return Generator.Next(Min, Max)
    End Function

#End Region

End Class
