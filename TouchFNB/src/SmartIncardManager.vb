Imports System.IO
Imports System.Net
Imports System.Text
Imports SmartIMSConnectionLib.SmartAutoReconnectLib
Imports System.Data.SqlClient

''' <summary>
''' Sends loyalty-card commands to the InCard server. Each call builds its command text on the
''' shared FSmartInCard and then posts that text. Two calls on one instance must therefore not
''' overlap, or the second can replace the first command before it is sent. Wrappers return the
''' decoded reply, or "" when no reply was obtained.
''' </summary>
Public Class SmartIncardManager

    Private FIncardTransactionUrl As String
    Private FIncardRegistrationUrl As String

    Private FSmartInCard As New SmartIncard

    Private FIncardCommandText As String

    Public OINCardLoginAllow As INCardAllowFunction


#Region "InCard Func()"

    ''' <summary>
    ''' Logs in only when SesCode is empty. Otherwise nothing is sent and an empty table with no
    ''' columns is returned. The command is built on this manager's own FSmartInCard, but the
    ''' session, card bin and card type are written to NewSmartInCard. Callers check
    ''' NewSmartInCard.SesCode afterwards to see whether login succeeded.
    ''' </summary>
    Public Function DoLogin(ByVal NewSmartInCard As SmartIncard) As DataTable
        ' Stays unassigned when login is skipped, so nothing is parsed or returned from it in that
        ' path.
        Dim strJsonResult As String
        ' Starts as an empty table with no columns. It is returned unchanged when SesCode is
        ' already set or the request fails, so callers must not index its rows blindly.
        Dim outputTable As New DataTable

        If NewSmartInCard.SesCode = "" Then

            Dim sInCardPassword As String
            Dim dt As DataTable
            ' The login password comes from the first row of sysParam. An empty sysParam makes
            ' Rows(0) throw to the caller.
            dt = FuncLib.OpenSql(" select Top 1 ParamValue from sysParam")
            ' ToString turns a DBNull ParamValue into an empty password instead of throwing, so a
            ' blank value still produces a login request.
            sInCardPassword = dt.Rows(0).Item("ParamValue").ToString
            ' The login text is written into FSmartInCard.IncardCommandText, which the next line
            ' reads. No other command may be built on this instance between the two lines.
            FSmartInCard.BuildCommandLogin(SmartIncard.IncardCommandName.Login, sInCardPassword)

            ' True applies the configured timeout. If the reply carries the expired-session
            ' phrase, IncardRequest handles it itself before anything comes back here.
            strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

            ' Assigned only on the failure branch. The progress form is created per failure and is
            ' not closed by this method.
            Dim sender As frmIncardProcess

            ' An empty reply means the request failed. SesCode stays empty and an empty table is
            ' returned.
            If strJsonResult <> "" Then
                ' ReadDologinJson2 also reads AcIncardStamp from the database, so the table has
                ' one row per configured stamp type, or one row with StampID "0" when none are
                ' configured.
                outputTable = ReadDologinJson2(strJsonResult)

                ' ReadDologinJson2 repeats Status, SessionCode, CardBin and CardType on every row,
                ' so row 0 is enough.
                If outputTable.Rows(0)("Status") = "COMPLETE" Then
                    ' The session, bin and type are copied onto the caller's object rather than
                    ' this manager's. Commands built later from that object then carry the new
                    ' session.
                    NewSmartInCard.SesCode = outputTable.Rows(0)("SessionCode")
                    NewSmartInCard.CardBin = outputTable.Rows(0)("CardBin")
                    NewSmartInCard.CardType = outputTable.Rows(0)("CardType")
                Else
                    'Show frmInCardProcess
                    sender = New frmIncardProcess
                    ' The form is shown without waiting. DoEvents lets it paint before this method
                    ' carries on.
                    sender.Show()
                    ' The raw reply goes to the form, which shows the server's failure details to
                    ' the operator.
                    sender.ProcessJsonResult(strJsonResult)
                    ' Pumps pending window messages so the form paints before control returns to
                    ' the caller.
                    System.Windows.Forms.Application.DoEvents()

                    ' Clearing the session makes the next call try a fresh login.
                    NewSmartInCard.SesCode = ""
                    ' CardBin and CardType are reset with the session, so no stale bin or type
                    ' outlives a failed login.
                    NewSmartInCard.CardBin = ""
                    NewSmartInCard.CardType = 0
                End If
            End If
        End If
        ' On success the table also carries per-stamp descriptions and conversion rates, which
        ' callers can read beyond the login fields.
        Return outputTable
    End Function


    ''' <summary>
    ''' Sends a logout only while a session is held. A COMPLETE reply leaves SesCode untouched, and
    ''' any other status clears it and shows the reply.
    ''' </summary>
    Public Function DoLogout(ByVal NewSmartInCard As SmartIncard) As String
        Dim strJsonResult As String

        ' Only assigned when the server reports a status other than COMPLETE.
        Dim sender As frmIncardProcess

        ' With no session there is nothing to end, so no request is sent at all.
        If NewSmartInCard.SesCode <> "" Then

            FSmartInCard.BuildCommandLogOut(SmartIncard.IncardCommandName.Login)
            ' No timeout flag is passed, so the request runs under the default WebRequest timeout.
            strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl)

            If strJsonResult <> "" Then
                Dim dsJsonResult As New DataSet
                ' This reply is read as XML through a DataSet, unlike the JSON parsing used
                ' elsewhere in this class.
                Dim sReader As New StringReader(strJsonResult)

                ' ReadXml builds tables from the reply's elements, and the first table's first row
                ' is expected to hold Status. A reply that is not XML throws here, and no Try in
                ' this method catches it.
                dsJsonResult.ReadXml(sReader)
                ' COMPLETE needs no action, so that branch is empty and only the failure branch
                ' does work.
                If dsJsonResult.Tables(0).Rows(0)("Status") = "COMPLETE" Then
                Else
                    'Show frmInCardProcess
                    sender = New frmIncardProcess
                    sender.Show()
                    ' ProcessResult receives the raw reply, in contrast with the ProcessJsonResult
                    ' calls used for JSON replies.
                    sender.ProcessResult(strJsonResult)
                    System.Windows.Forms.Application.DoEvents()

                    ' Only the session is cleared here. CardBin and CardType keep their values,
                    ' unlike the failure path in DoLogin.
                    NewSmartInCard.SesCode = ""
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Loads the settings for iInCardMode before the activation command is built and sent.
    ''' </summary>
    Public Function DoActivate(ByVal sMerchantId As String, ByVal sTerminalId As String, ByVal sSecureCode As String, ByVal iInCardMode As Integer) As String
        ' Holds the raw reply. Its emptiness decides whether the function returns a value at all.
        Dim strJsonResult As String
        ' Settings are loaded into the shared FSmartInCard, so the transaction URL and TLS setting
        ' read below reflect iInCardMode.
        FSmartInCard.GetInCardSetting(iInCardMode)
        ' The merchant id, terminal id and secure code go into the command text that IncardRequest
        ' posts next.
        FSmartInCard.BuildCommandActivate(sMerchantId, sTerminalId, sSecureCode)
        ' The default timeout applies, so activation can wait longer than the calls that pass
        ' True.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl)

        If strJsonResult <> "" Then
            Dim sender As frmIncardProcess
            Dim objResult As Object
            ' The reply is parsed into a late-bound JSON object, and keys are then read by name. A
            ' reply that is not JSON throws to the caller.
            objResult = Newtonsoft.Json.JsonConvert.DeserializeObject(strJsonResult)

            ' Any status other than "FAIL" counts as success and returns the server's SCode. An
            ' empty reply skips both branches, so the function returns Nothing rather than "".
            If objResult("Status") <> "FAIL" Then
                ' The message is shown through the shared wait dialog before the code is handed
                ' back.
                ShowWaitDialog("InCard Merchant Activated Successfully.", True, "")
                ' Assigning to the function name sets the return value. The server's SCode becomes
                ' the result the caller stores.
                DoActivate = objResult("SCode")
            Else
                'Show frmInCardProcess
                sender = New frmIncardProcess
                sender.Show()
                ' The label is set before the reply is processed, so the form names the operation
                ' it reports on.
                sender.lblfunction.Text = "InCard Merchant Activation"

                sender.ProcessJsonResult(strJsonResult)
                System.Windows.Forms.Application.DoEvents()
                ' A FAIL reply returns "" rather than Nothing, which lets callers tell a refused
                ' activation from a failed request.
                DoActivate = ""
            End If
        End If
    End Function

    ''' <summary>
    ''' XmlJson defaults to 1 and is passed through to the builder, which decides the requested
    ''' reply format. The reply is returned undecoded beyond IncardRequest's URL decoding.
    ''' </summary>
    Public Function CheckBalance(ByVal sInCardNo As String, ByVal sInCardPassword As String, ByVal InputCardType As String, Optional ByVal XmlJson As Integer = 1) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandCheckBalance(sInCardNo, sInCardPassword, InputCardType, XmlJson)
        ' A balance check passes True, so it is bounded by sIncardRequestTime instead of the
        ' default limit.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' The registration fields are passed by position, so their order here must match
    ''' BuildCommandRegisterNewCard exactly.
    ''' </summary>
    Public Function RegisterNewCard(ByVal sInCardNo As String, ByVal sName As String, ByVal sNationality As String, ByVal sIDType As String, ByVal sICNo As String, ByVal dDOB As Date, ByVal sMobileNo As String, ByVal sGender As String, ByVal sRace As String, ByVal sEmail As String, ByVal sStreet As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sPostCode As String, ByVal sState As String, ByVal sCountry As String, ByVal sHomeNo As String, ByVal sInCardRefererNo As String, ByVal sPassword As String, ByVal sRemarks As String, ByVal sLastname As String, ByVal sSalutation As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRegisterNewCard(sInCardNo, sName, sNationality, sIDType, sICNo, dDOB, sMobileNo, sGender, sRace, sEmail, sStreet, sAddress2, sCity, sPostCode, sState, sCountry, sHomeNo, sInCardRefererNo, sPassword, sRemarks, sLastname, sSalutation)
        ' Registration goes to the registration URL, not the transaction URL, and uses the default
        ' timeout.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.IncardRegistrationUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Verification posts to the registration URL. SendType is passed through as given.
    ''' </summary>
    Public Function VerifyRegistration(ByVal MobileNo As String, ByVal sPin As String, ByVal sUsercode As String, ByVal SendType As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandVerifyRegistration(MobileNo, sPin, sUsercode, SendType)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.IncardRegistrationUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' The PIN request also uses the registration URL and the default timeout.
    ''' </summary>
    Public Function RequestCardPinSMS(ByVal MobileNo As String, ByVal SendType As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRequestCardPinSMS(MobileNo, SendType)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.IncardRegistrationUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' The renewal year is converted to text before it reaches the builder, while RenewCardVoid
    ''' passes it as an Integer.
    ''' </summary>
    Public Function RenewCard(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal iRenewalYear As Integer) As String
        Dim strJsonResult As String

        ' The caller's NewSmartInCard supplies the session and card details, and the command text
        ' is still built on this manager's own FSmartInCard.
        FSmartInCard.BuildCommandRenew(NewSmartInCard, sInvoiceNo, iRenewalYear.ToString)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' A renewal void identifies the original renewal by card number, invoice and approval number.
    ''' </summary>
    Public Function RenewCardVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal iRenewalYear As Integer) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRenew_Void(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, iRenewalYear)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' Sales, refunds, exchanges, partial voids, balance checks, member search, new-card search and
    ''' login pass True and use the configured timeout. All other calls use the default timeout.
    ''' </summary>
    Public Function DoSales(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal iRetry As Int32, ByVal dPointCollect As Decimal, ByVal BarCodeList As String, ByVal ProductList As String, ByVal XMultiplier As String) As String
        ' The caller reads Status and the other fields from this reply text. An empty string means
        ' no reply was obtained.
        Dim strJsonResult As String

        ' Invoice, amount, points, barcodes, product list and multiplier all go into one sales
        ' command.
        FSmartInCard.BuildCommandSales(NewSmartInCard, sInvoiceNo, dAmount, InputCardType, iRetry, dPointCollect, BarCodeList, ProductList, XMultiplier)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' The refund counterpart of DoSales, posted to the transaction URL under the configured
    ''' timeout.
    ''' </summary>
    Public Function DoRefunds(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal iRetry As Int32, ByVal dPointCollect As Decimal, ByVal BarCodeList As String, ByVal ProductList As String, ByVal XMultiplier As String) As String
        Dim strJsonResult As String

        ' The builder receives the invoice, amount, retry count, points, product list and
        ' multiplier from this call.
        FSmartInCard.BuildCommandRefunds(NewSmartInCard, sInvoiceNo, dAmount, iRetry, dPointCollect, ProductList, XMultiplier)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Sends the sale half and the refund half of an exchange as one command. The Refund*
    ''' parameters describe the returned goods.
    ''' </summary>
    Public Function DoExchange(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal iRetry As Int32, ByVal dPointCollect As Decimal, ByVal BarCodeList As String, ByVal ProductList As String, ByVal XMultiplier As String, ByVal RefunddAmount As Double, ByVal RefunddPointCollect As Decimal, ByVal RefundProductList As String, ByVal RefundXMultiplier As String) As String
        Dim strJsonResult As String

        ' Both halves are built into a single command text, so the server receives the exchange as
        ' one request.
        FSmartInCard.BuildCommandSalesExchange(NewSmartInCard, sInvoiceNo, dAmount, InputCardType, iRetry, dPointCollect, BarCodeList, ProductList, XMultiplier, RefunddAmount, RefunddPointCollect, RefundProductList, RefundXMultiplier)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Refund variant that also passes paramDocumentTime to the builder.
    ''' </summary>
    Public Function DoRefunds_With_TrxDateTime(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal iRetry As Int32, ByVal dPointCollect As Decimal, ByVal paramDocumentTime As DateTime, ByVal ProductList As String, ByVal XMultiplier As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRefunds_With_TrxDateTime(NewSmartInCard, sInvoiceNo, dAmount, iRetry, dPointCollect, paramDocumentTime, ProductList, XMultiplier)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Sales variant that also passes paramDocumentTime to the builder, beside the usual sales
    ''' fields.
    ''' </summary>
    Public Function DoSales_With_TrxDateTime(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal iRetry As Int32, ByVal dPointCollect As Decimal, ByVal BarCodeList As String, ByVal paramDocumentTime As DateTime, ByVal ProductList As String, ByVal XMultiplier As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandSales_With_TrxDateTime(NewSmartInCard, sInvoiceNo, dAmount, InputCardType, iRetry, dPointCollect, BarCodeList, paramDocumentTime, ProductList, XMultiplier)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Redemption includes the card PIN and uses the default timeout, unlike sales.
    ''' </summary>
    Public Function Redeem(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPin As String, ByVal dAmount As Double, ByVal InputCardType As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeem(NewSmartInCard, sInvoiceNo, sCardPin, dAmount, InputCardType)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Redeems a point amount given as a Decimal, with the card PIN, under the default timeout.
    ''' </summary>
    Public Function RedeemPoint(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPin As String, ByVal dPoint As Decimal) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeemPoint(NewSmartInCard, sInvoiceNo, sCardPin, dPoint)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' A point-redemption void identifies the original by card number, invoice and approval number.
    ''' </summary>
    Public Function RedeemPointVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dPoint As Decimal) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeemPointVoid(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dPoint)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' A full void carries the original approval number and amount. It uses the default timeout.
    ''' </summary>
    Public Function VoidSales(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Double) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandVoidSales(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dAmount)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Passes both dAmount and dVAmount, plus points, to the builder. Unlike a full void, a partial
    ''' void passes True and uses the configured timeout.
    ''' </summary>
    Public Function PartialVoidSales(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Double, ByVal dVAmount As Double, dPointCollect As Decimal) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandPartialVoidSales(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dAmount, dVAmount, dPointCollect)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Posts an email change for the card to the transaction URL.
    ''' </summary>
    Public Function UpdateEmail(ByVal sInCardNo As String, ByVal sEmail As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandUpdateEmail(sInCardNo, sEmail)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Name changes also carry the card password, which the builder puts into the command.
    ''' </summary>
    Public Function UpdateName(ByVal sInCardNo As String, ByVal sName As String, ByVal sPassword As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandUpdateName(sInCardNo, sName, sPassword)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' The second argument is passed to BuildCommandUpdateMobileNo as it stands, under the name
    ''' sName.
    ''' </summary>
    Public Function UpdateMobileNo(ByVal sInCardNo As String, ByVal sName As String, ByVal sPassword As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandUpdateMobileNo(sInCardNo, sName, sPassword)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' All address and identity fields are passed by position to the builder, with requestType as
    ''' the second argument.
    ''' </summary>
    Public Function UpdateAddress(ByVal sInCardNo As String, ByVal requestType As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sPostCode As String, ByVal sState As String, ByVal sCountry As String, ByVal sPassword As String, ByVal IDType As String, ByVal IDNumbers As String, ByVal salutation As String, ByVal name As String, ByVal lastName As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandUpdateAddress(sInCardNo, requestType, sAddress1, sAddress2, sCity, sPostCode, sState, sCountry, sPassword, IDType, IDNumbers, salutation, name, lastName)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Sends two remark values for the card, with the default timeout.
    ''' </summary>
    Public Function UpdateCardInfo(ByVal sInCardNo As String, ByVal Remark As String, ByVal Remark1 As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandUpdateCardInfo(sInCardNo, Remark, Remark1)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' #12:00:00 AM# is the default Date value, so an omitted dDocDate is replaced with the current
    ''' time.
    ''' </summary>
    Public Function MemberSearch(ByVal sInCardNo As String, ByVal sICNO As String, ByVal sName As String, ByVal XmlJson As Integer, Optional ByVal dDocDate As Date = #12:00:00 AM#) As String
        ' Returned as it comes back from IncardRequest. ReadMemberSearchJson can then turn it into
        ' stamp rows.
        Dim strJsonResult As String

        ' The test compares the whole Date value. A caller who explicitly passes midnight of 1
        ' January 0001 also gets the current time.
        If dDocDate = #12:00:00 AM# Then dDocDate = Now

        FSmartInCard.BuildCommandMemberSearch(sInCardNo, sICNO, sName, XmlJson, dDocDate)
        ' Member search posts to the registration URL, not the transaction URL, and uses the
        ' configured timeout.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.IncardRegistrationUrl, True)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' A credit top-up carries a barcode and uses the default timeout.
    ''' </summary>
    Public Function TopUpCredit(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal sBarCode As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandTopUpCredit(NewSmartInCard, sInvoiceNo, dAmount, InputCardType, sBarCode)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' A top-up void identifies the original by card number, invoice and approval number.
    ''' </summary>
    Public Function TopUpCredit_Void(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Double) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandTopUpCredit_void(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dAmount)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' A credit refund carries a product list alongside the amount.
    ''' </summary>
    Public Function RefundCredit(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sProductList As String, ByVal dAmount As Double) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRefundCredit(NewSmartInCard, sCardNo, sInvoiceNo, sProductList, dAmount)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' A credit deduction needs the card password, which is passed through to the builder.
    ''' </summary>
    Public Function TopDownCredit(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal InputCardType As String, ByVal sIncardPassword As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandTopDownCredit(NewSmartInCard, sInvoiceNo, dAmount, InputCardType, sIncardPassword)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    Public Function TopDownCreditVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Double) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandTopDownCredit_void(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dAmount)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' Sends the stamp value as text alongside the invoice and amount. ReadGetStampJson can parse
    ''' the reply.
    ''' </summary>
    Public Function GetStamp(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal sStamp As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandGetStamp(NewSmartInCard, sInvoiceNo, dAmount, sStamp)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Reverses a stamp collection, using the original approval number.
    ''' </summary>
    Public Function GetStampVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal sApprovalNo As String, ByVal sStamp As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandGetStampVoid(NewSmartInCard, sCardNo, sInvoiceNo, dAmount, sApprovalNo, sStamp)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function
    ''' <summary>
    ''' verifyonly is passed through to the builder unchanged. Every other argument matches
    ''' GetStampVoid.
    ''' </summary>
    Public Function GetStampRefund(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal sApprovalNo As String, ByVal sStamp As String, ByVal verifyonly As Boolean) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandGetStampRefund(NewSmartInCard, sCardNo, sInvoiceNo, dAmount, sApprovalNo, sStamp, verifyonly)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function


    ''' <summary>
    ''' A stamp redemption needs the card PIN.
    ''' </summary>
    Public Function RedeemStamp(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal dAmount As Double, ByVal sStamp As String, ByVal sCardPin As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeemStamp(NewSmartInCard, sInvoiceNo, dAmount, sStamp, sCardPin)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Reverses a stamp redemption, using the original approval number.
    ''' </summary>
    Public Function RedeemStampVoid(ByVal NewSmartInCard As SmartIncard, ByVal sCardNo As String, ByVal sInvoiceNo As String, ByVal sApprovalNo As String, ByVal dAmount As Double, ByVal sStamp As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeemStamp_Void(NewSmartInCard, sCardNo, sInvoiceNo, sApprovalNo, dAmount, sStamp)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Changes the member level to sCardPackage, recorded against sInvoiceNo.
    ''' </summary>
    Public Function MemberLevelChange(ByVal NewSmartInCard As SmartIncard, ByVal sInvoiceNo As String, ByVal sCardPackage As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandMemberLevelChange(NewSmartInCard, sInvoiceNo, sCardPackage)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Returns the reply string typed as Object. The defaults ask for page 1 with 20 records per
    ''' page.
    ''' </summary>
    Public Function GetMemberTransactionHistory(ByVal NewSmartInCard As SmartIncard, ByVal sOption As String, Optional ByVal ipage As Int16 = 1, Optional ByVal ilimit As Int16 = 20) As Object
        Dim strJsonResult As String

        FSmartInCard.BuildCommandGetMemberTransactionHistory(NewSmartInCard, sOption, ipage, ilimit)
        ' ipage and ilimit go to the builder as Int16, so page numbers above 32767 cannot be
        ' requested.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Posts strPostData as a form body to strUrl and logs the exchange. It renews the session once
    ''' if the server rejects it, and returns the URL-decoded reply, or "" on any exception.
    ''' </summary>
    Private Function IncardRequest(ByVal strPostData As String, ByVal strUrl As String, Optional ByVal bIsSetTimeOut As Boolean = False) As String
        ' This is read before the Try. The binding source must have a current row; otherwise the
        ' cast throws to the caller instead of returning "". The row's DocumentNo tags both log
        ' entries below.
        Dim dtFormDetail As DataRow = CType(frmMain.BSAccsm.Current, DataRowView).Row
        ' Stays empty when the request fails before the body is read, so the error log then
        ' records no reply text.
        Dim strResponse As String = String.Empty

        Try

            ' ServicePointManager.SecurityProtocol is process-wide. The protocol chosen here
            ' applies to every later HTTPS request the program makes, not only to this one. Any
            ' InCardServerTLS value other than the four listed leaves the current setting
            ' unchanged.
            If FSmartInCard.InCardServerTLS = "1.0" Then
                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls
            ElseIf FSmartInCard.InCardServerTLS = "1.1" Then
                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls11
            ElseIf FSmartInCard.InCardServerTLS = "1.2" Then
                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            ElseIf FSmartInCard.InCardServerTLS = "1.3" Then
                System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls13
            End If
            ' Creating the request with a malformed URL throws, which the Catch turns into an
            ' empty result.
            Dim strRequest As WebRequest = WebRequest.Create(strUrl)
            ' Every InCard command is sent as a POST with its whole payload in the body.
            strRequest.Method = "POST"

            '添加POST参数
            Dim Post As String = strPostData

            ' ContentLength must be the UTF-8 byte count, not the string length. Otherwise a body
            ' with non-ASCII text would be cut short.
            Dim bys As Byte() = Encoding.UTF8.GetBytes(Post)
            ' The body is sent as form data, so the builders must already have produced name=value
            ' pairs joined by "&".
            strRequest.ContentType = "application/x-www-form-urlencoded"
            strRequest.ContentLength = bys.Length
            ' Only callers that pass True get the configured limit. sIncardRequestTime is in
            ' seconds and may be fractional: "2.5" gives 2500 ms, and an empty value gives 10000
            ' ms. A non-numeric value throws in CDbl, and the call returns "". Without the flag,
            ' the default of 100 seconds applies.
            If bIsSetTimeOut Then
                If sIncardRequestTime = "" Then
                    strRequest.Timeout = 10000
                Else
                    strRequest.Timeout = CInt(CDbl(sIncardRequestTime) * 1000)
                End If
            End If

            ' The body must be fully written and the request stream closed before GetResponse is
            ' called.
            Using newStream As Stream = strRequest.GetRequestStream()
                newStream.Write(bys, 0, bys.Length)
            End Using

            '发送请求并获取服务器返回值
            Using _WebResponse As WebResponse = strRequest.GetResponse()
                Using _WebStream As Stream = _WebResponse.GetResponseStream()
                    ' StreamReader decodes the body as UTF-8 by default, matching the encoding
                    ' used for the request body.
                    Using _WebStreamReader As StreamReader = New StreamReader(_WebStream)

                        strResponse = _WebStreamReader.ReadToEnd()
                    End Using
                End Using
            End Using

            ' The reply is logged before the session check, so an expired-session reply and its
            ' retry each get their own log row.
            InsertINCardAPILog(dtFormDetail("DocumentNo"), strPostData, strResponse, "", strUrl, bIsSetTimeOut, sIncardRequestTime)

            ' The server reports an expired session only through this phrase in the body. The
            ' shared session on frmMain is cleared and renewed, then the old session value in the
            ' posted body is swapped for the new one and the request is sent once more.
            If strResponse.Contains("Authorization failed (Please Login Again)") Then
                ' The session is cleared first because DoLogin sends a login only when SesCode is
                ' empty.
                frmMain.NewSmartInCard.SesCode = ""
                ' The new session lands on frmMain.NewSmartInCard and is read back a few lines
                ' below for the substitution.
                DoLogin(frmMain.NewSmartInCard)
                Dim sSesCodeParam As String = ""
                Dim scurrent As String = ""
                ' This collects the characters after the first "&SESCODE=" (matched without regard
                ' to case), up to the next "&" or the end of the body. Example:
                ' "a=1&SesCode=K9&b=2" gives "K9". If the parameter is not preceded by "&",
                ' nothing is collected and the value is empty.
                For d As Integer = 0 To strPostData.Length - 1
                    ' The check runs before the current character is appended. Collection starts
                    ' with the first character after the "=", and the "&" that ends the value is
                    ' never collected.
                    If scurrent.ToUpper.Contains("&SESCODE=") Then
                        If strPostData(d) = "&" Then
                            Exit For
                        End If
                        ' Characters are appended one by one. For "a=1&SesCode=K9&b=2" the value
                        ' grows "K", then "K9", and stops at the next "&".
                        sSesCodeParam &= strPostData(d)
                    End If
                    ' scurrent holds everything read so far, so once the marker has been seen the
                    ' test stays true for the rest of the loop.
                    scurrent &= strPostData(d)
                Next
                ' Replace changes every occurrence of the old session value anywhere in the body,
                ' not only the parameter. An empty old value makes String.Replace throw; the Catch
                ' below then handles it and the call returns "".
                strPostData = strPostData.Replace(sSesCodeParam, frmMain.NewSmartInCard.SesCode)
                ' The retry passes bIsSetTimeOut False, so it runs under the default WebRequest
                ' timeout of 100 seconds instead of sIncardRequestTime.
                Return IncardRequest(strPostData, strUrl, False)

            End If

            ' Callers always receive the URL-decoded reply text.
            Return Web.HttpUtility.UrlDecode(strResponse)
        Catch ex As Exception
            ' The error entry records the exception message followed by whatever reply text was
            ' read, which is empty if the failure came before reading.
            InsertError(99003, "Failed to Connect to InCard Server", ex.Message & strResponse)
            ' The API log also gets an entry for failed calls, carrying the exception message in
            ' place of the empty error field used on success.
            InsertINCardAPILog(dtFormDetail("DocumentNo"), strPostData, strResponse, ex.Message, strUrl, bIsSetTimeOut, sIncardRequestTime)
            ' Callers treat "" as "no reply", as the wrappers' summary describes.
            Return ""
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Typed shape for a member-search reply. stamp2Bal holds plain strings here.
    ''' </summary>
    Public Class MemberSearchProperty
        Public Status As String
        Public TotalCard As Integer
        Public PreActiveCard As String
        Public Expiry As String
        Public CardNumber As String
        Public IDNO As String
        Public Name As String
        Public creditopening As Decimal
        Public SelfRegPin As String
        Public stamp2Bal() As String
    End Class

    ''' <summary>
    ''' Stamp is typed as an array. StampBalance uses JContainer, which accepts either a JSON array
    ''' or a JSON object.
    ''' </summary>
    Public Class GetStampProperty
        Public Status As String
        Public Stamp As Newtonsoft.Json.Linq.JArray
        Public StampBalance As Newtonsoft.Json.Linq.JContainer
        Public ApprovalNo As String
        Public CardNumber As String
    End Class

    ''' <summary>
    ''' Typed shape for the login fields that ReadDologinJson2 reads late-bound, with CardType as an
    ''' Integer.
    ''' </summary>
    Public Class DoLoginProperty
        Public Status As String
        Public SessionCode As String
        Public CardBin As String
        Public CardType As Integer
    End Class

    ''' <summary>
    ''' Produces one row per stamp type listed in AcIncardStamp. Each row carries the same member
    ''' fields, taken from the first CardMember entry. dtStamp is cleared, but columns are added
    ''' only when it has none, so a table passed in again keeps its schema. An empty AcIncardStamp
    ''' gives a table with no rows, even when the reply contains a member.
    ''' </summary>
    Public Function ReadMemberSearchJson(ByVal sJsonResult As String, ByVal dtStamp As DataTable) As DataTable
        ' Filled from AcIncardStamp on every call. The reply alone does not decide which stamp
        ' rows appear.
        Dim stampTypes As DataTable

        ' Clear removes the rows but keeps the columns and primary key, so the schema check below
        ' can skip re-adding them.
        dtStamp.Clear()
        Dim outputResult As Object
        ' The late-bound object lets keys be read by name below. Missing keys come back as null
        ' values rather than throwing at this point.
        outputResult = Newtonsoft.Json.JsonConvert.DeserializeObject(sJsonResult)

        If dtStamp.Columns.Count = 0 Then
            dtStamp.Columns.Add("Status", GetType(String))
            dtStamp.Columns.Add("TotalCard", GetType(Int32))
            dtStamp.Columns.Add("PreActiveCard", GetType(String))
            dtStamp.Columns.Add("Expiry", GetType(DateTime))
            dtStamp.Columns.Add("IDNo", GetType(String))
            dtStamp.Columns.Add("Name", GetType(String))
            dtStamp.Columns.Add("CardNumber", GetType(String))
            dtStamp.Columns.Add("CreditBal", GetType(Double))
            dtStamp.Columns.Add("SelfRegPin", GetType(String))
            dtStamp.Columns.Add("StampID", GetType(String))
            dtStamp.Columns.Add("TotalStamp", GetType(Integer))
            dtStamp.Columns.Add("StampBalance", GetType(Integer))
            dtStamp.Columns.Add("NewGiftBalance", GetType(Integer))
            ' StampID is the primary key, so the ids in AcIncardStamp must be unique.
            dtStamp.PrimaryKey = New DataColumn() {dtStamp.Columns("StampID")}
        End If

        ' The stamp types are read fresh from the database on each call.
        stampTypes = FuncLib.OpenSql("SElect AcIncardStampId from AcIncardStamp")
        Dim stampId As Integer
        For Each dr2 As DataRow In stampTypes.Rows

            ' Each stamp type gets its own new row, filled with the same member fields before its
            ' stamp figures are added.
            Dim dr1 As DataRow = dtStamp.NewRow
            dr1.BeginEdit()
            dr1("Status") = outputResult("Status")
            dr1("TotalCard") = outputResult("TotalCard")
            ' CardMember(0) is read outside any Try, so a reply with no member entries throws to
            ' the caller.
            dr1("PreActiveCard") = outputResult("CardMember")(0)("PreActiveCard")
            ' Expiry is a DateTime column, so an empty string from the reply is skipped and the
            ' cell stays DBNull.
            If Not IsDBNull(outputResult("CardMember")(0)("Expiry")) And Not outputResult("CardMember")(0)("Expiry") = "" Then
                dr1("Expiry") = outputResult("CardMember")(0)("Expiry")
            End If
            dr1("IDNo") = outputResult("CardMember")(0)("IDNo")
            dr1("Name") = outputResult("CardMember")(0)("Name")
            dr1("CardNumber") = outputResult("CardMember")(0)("CardNumber")
            dr1("CreditBal") = outputResult("CardMember")(0)("CreditBal")
            dr1("SelfRegPin") = outputResult("CardMember")(0)("SelfRegPin")
            ' The stamp id is stored into the String StampID column, which is also the primary
            ' key.
            dr1("StampID") = dr2("AcIncardStampId")
            ' AcInCardStampId must be numeric. It is turned back into text to index Stamp2Bal,
            ' whose keys are the stamp ids as strings.
            stampId = dr2("AcInCardStampId")
            Try
                ' A stamp id absent from Stamp2Bal yields a null token, and indexing it with "SB"
                ' throws. The Catch then writes zeros. For example, with ids 1 and 3 configured
                ' and only "1" in the reply, row 3 gets 0 for all three balances.
                dr1("StampBalance") = outputResult("CardMember")(0)("Stamp2Bal")(stampId & "")("SB")
                dr1("NewGiftBalance") = outputResult("CardMember")(0)("Stamp2Bal")(stampId & "")("NG")
                dr1("TotalStamp") = outputResult("CardMember")(0)("Stamp2Bal")(stampId & "")("TS")
                ' EndEdit commits the row before it is added, so the added row carries the values
                ' set above.
                dr1.EndEdit()
                dtStamp.Rows.Add(dr1)
            Catch ex As Exception
                ' The row is still in edit, so the zeros overwrite any balance that was set before
                ' the failing key lookup.
                dr1("StampBalance") = 0
                dr1("NewGiftBalance") = 0
                dr1("TotalStamp") = 0
                dr1.EndEdit()
                dtStamp.Rows.Add(dr1)
            End Try
        Next

        ' The same DataTable that was passed in is returned, now refilled.
        Return dtStamp
    End Function

    ''' <summary>
    ''' Builds a fresh table with one row per input stamp. When refund is False the input rows carry
    ''' the id in StampID; when it is True they carry it in AcIncardStampId.
    ''' </summary>
    Public Function ReadGetStampJson(ByVal sJsonResult As String, ByVal dtStampGet As DataTable, Optional ByVal refund As Boolean = False) As DataTable
        Dim stampId As String
        ' A new table is built on every call, so the caller's dtStampGet is read but never
        ' changed.
        Dim dtStampGetResult As New DataTable

        Dim outputResult As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(sJsonResult)

        dtStampGetResult.Columns.Add("Status", GetType(String))
        dtStampGetResult.Columns.Add("statusMsg", GetType(String))
        dtStampGetResult.Columns.Add("CardNumber", GetType(String))
        dtStampGetResult.Columns.Add("StampID", GetType(String))
        dtStampGetResult.Columns.Add("StampOpening", GetType(Integer))
        dtStampGetResult.Columns.Add("StampBalance", GetType(Integer))
        dtStampGetResult.Columns.Add("NewGiftOpening", GetType(Integer))
        dtStampGetResult.Columns.Add("NewGiftBalance", GetType(Integer))
        dtStampGetResult.Columns.Add("ApprovalNo", GetType(String))
        dtStampGetResult.PrimaryKey = New DataColumn() {dtStampGetResult.Columns("StampID")}

        ' One result row is attempted per input stamp row, in the input's order.
        For Each dr As DataRow In dtStampGet.Rows
            Dim dr1 As DataRow

            If Not refund Then
                ' The cell is converted to String, so numeric ids become keys such as "2" for the
                ' reply lookups below.
                stampId = dr("StampID")
            Else
                stampId = dr("AcIncardStampId")
            End If
            dr1 = dtStampGetResult.NewRow
            dr1.BeginEdit()
            dr1("Status") = outputResult("Status")
            dr1("statusMsg") = outputResult("statusMsg")
            dr1("CardNumber") = outputResult("CardNumber")
            dr1("StampID") = stampId
            ' The reply spells this key in lower camel case, and lookups are case-sensitive.
            dr1("ApprovalNo") = outputResult("approvalNo")
            Try
                ' On "FAIL" the row is still added with status, message and approval number, but
                ' its balance columns stay DBNull.
                If outputResult("Status") <> "FAIL" Then
                    ' Opening and balance figures come from two objects keyed by stamp id, each
                    ' holding SB and NG values.
                    dr1("StampOpening") = outputResult("stampOpening")(stampId & "")("SB")
                    dr1("StampBalance") = outputResult("stampBalance")(stampId & "")("SB")
                    dr1("NewGiftOpening") = outputResult("stampOpening")(stampId & "")("NG")
                    dr1("NewGiftBalance") = outputResult("stampBalance")(stampId & "")("NG")
                End If
                ' The row is added only after all lookups succeed. A missing id goes to the Catch
                ' instead.
                dr1.EndEdit()
                dtStampGetResult.Rows.Add(dr1)
            Catch ex As Exception
                ' The whole reply is appended to the logged message, so the missing key can be
                ' traced.
                CatchError(94000, "Incard Stamp Collection Error", ex.Message & sJsonResult)
                ' The row was never added, so cancelling the edit drops it. The result then has
                ' fewer rows than dtStampGet.
                dr1.CancelEdit()
            End Try
        Next

        Return dtStampGetResult
    End Function

    ''' <summary>
    ''' Returns one row per stamp type in AcIncardStamp, keyed by StampID, with the login fields
    ''' repeated on each row. "Cardbin" is spelled as the reply sends it, because Newtonsoft key
    ''' lookups are case-sensitive.
    ''' </summary>
    Public Function ReadDologinJson2(ByVal sJsonResult As String) As DataTable
        ' A new table on every call. DoLogin reads only row 0, which repeats the login fields.
        Dim dtDoLoginResult As New DataTable

        Dim outputResult As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(sJsonResult)
        Dim dr As DataRow
        Dim stampTypes As DataTable

        dtDoLoginResult.Columns.Add("Status", GetType(String))
        dtDoLoginResult.Columns.Add("SessionCode", GetType(String))
        dtDoLoginResult.Columns.Add("CardBin", GetType(String))
        dtDoLoginResult.Columns.Add("CardType", GetType(String))
        dtDoLoginResult.Columns.Add("StampID", GetType(String))
        dtDoLoginResult.Columns.Add("StampRedeemDescription", GetType(String))
        dtDoLoginResult.Columns.Add("StampConversionRate", GetType(Integer))
        ' StampID is the key, so two rows that both fall back to 0 would clash. The code adds at
        ' most one such row per call.
        dtDoLoginResult.PrimaryKey = New DataColumn() {dtDoLoginResult.Columns("StampID")}
        stampTypes = FuncLib.OpenSql("SElect AcIncardStampId from AcIncardStamp")
        ' With stamp types configured, one row is built per type. Otherwise a single row is built
        ' in the Else branch.
        If stampTypes.Rows.Count > 0 Then
            For Each dr2 As DataRow In stampTypes.Rows
                dr = dtDoLoginResult.NewRow
                dr.BeginEdit()
                ' Status is set before the Try, so even a row that fails later was given a status
                ' first.
                dr("Status") = outputResult("Status")
                Try
                    If outputResult("Status") <> "FAIL" Then
                        ' SessionCode is read only when the status is not FAIL, since a failed
                        ' login carries no session.
                        dr("SessionCode") = outputResult("SessionCode")
                        dr("CardBin") = outputResult("Cardbin")

                        ' CardType is nested under terminalInfo, not at the top level of the
                        ' reply.
                        dr("CardType") = outputResult("terminalInfo")("CardType")
                        Try

                            ' The configured id is written first, so the row is labelled even if
                            ' its description lookup fails next.
                            dr("StampID") = dr2("AcIncardStampId")
                            ' Each configured id is turned into a string key under
                            ' terminalInfo.Stamp2.Stamp. An id missing there makes the lookup
                            ' throw into the inner Catch.
                            dr("StampRedeemDescription") = outputResult("terminalInfo")("Stamp2")("Stamp")("" & dr2("AcIncardStampId") & "")("StampDescription")
                            dr("StampConversionRate") = outputResult("terminalInfo")("Stamp2")("Stamp")("" & dr2("AcIncardStampId") & "")("GiftConversionQty")
                        Catch ex As Exception
                            ' The failing row is relabelled 0, added, and the loop ends. With ids
                            ' 1, 2 and 5 configured and only 1 and 2 in the reply, the table holds
                            ' rows 1, 2 and 0.
                            dr("StampID") = 0
                            dtDoLoginResult.Rows.Add(dr)
                            Exit For
                        End Try


                    Else
                        ' A failed login gets StampID 0, which satisfies the primary key for the
                        ' single row kept.
                        dr("StampID") = 0
                    End If

                    dr.EndEdit()
                    dtDoLoginResult.Rows.Add(dr)
                Catch ex As Exception
                    ' Reached when a login field lookup or the row add throws. The row is dropped
                    ' and the loop moves to the next stamp type.
                    CatchError(940000, "Error Getting Terminal Stamp info", ex.Message)
                    dr.CancelEdit()
                End Try
                ' After a "FAIL" reply, only the first row is returned, with StampID 0.
                If outputResult("Status") = "FAIL" Then
                    Return dtDoLoginResult
                End If
            Next

        Else

            ' With no stamp types configured, a single row with StampID "0" carries the login
            ' result.
            dr = dtDoLoginResult.NewRow
            dr.BeginEdit()
            If outputResult("Status") <> "FAIL" Then
                ' Status is set in both branches, so DoLogin can always read it from row 0.
                dr("Status") = outputResult("Status")
                dr("SessionCode") = outputResult("SessionCode")
                dr("CardBin") = outputResult("Cardbin")
                dr("CardType") = outputResult("terminalInfo")("CardType")
                ' The text "0" matches the StampID 0 used above, since the column is String.
                dr("StampID") = "0"
            Else
                dr("Status") = outputResult("Status")
                dr("StampID") = "0"
            End If

            dr.EndEdit()
            dtDoLoginResult.Rows.Add(dr)
        End If
        ' Reached by both branches. The FAIL return inside the loop leaves early with its single
        ' row.
        Return dtDoLoginResult
    End Function

#Region "New InCard Function"
    ''' <summary>
    ''' Returns the parsed JSON as a late-bound Object so callers can index keys by name. An empty
    ''' or Nothing string yields Nothing rather than throwing.
    ''' </summary>
    Public Function DeserializeJson(ByVal sJsonResult As String) As Object
        Dim outputResult As Object
        outputResult = Newtonsoft.Json.JsonConvert.DeserializeObject(sJsonResult)
        Return outputResult
    End Function


    ''' <summary>
    ''' Returns the first CardMember's number when the status is "COMPLETE". Any other status, or a
    ''' reply that cannot be read, gives "".
    ''' </summary>
    Public Function SearchNewCard() As String
        ' Late-bound so the card number can be read by key without a typed class.
        Dim outputResult As Object
        Dim OutputCardNumber As String = ""
        Dim strJsonResult As String

        FSmartInCard.BuildCommandSearchNewCard()
        ' The configured timeout applies. A failed request returns "", which leaves outputResult
        ' as Nothing below.
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, True)
        ' This line is outside the Try, so a reply that is not valid JSON throws to the caller. An
        ' empty reply parses to Nothing and fails inside the Try instead.
        outputResult = Newtonsoft.Json.JsonConvert.DeserializeObject(strJsonResult)

        Try
            If outputResult("Status") = "COMPLETE" Then
                ' Only the first member's number is taken, even if the reply lists more cards.
                OutputCardNumber = outputResult("CardMember")(0)("CardNumber")
            End If
        Catch ex As Exception
            CatchError(94020, "Incard Get New Card Number Error", ex.Message & strJsonResult)
            ' The return inside the Catch gives "" for unreadable replies, matching the result for
            ' a non-COMPLETE status.
            Return ""
        End Try

        Return OutputCardNumber
    End Function


#End Region

#Region "Voucher"

    ''' <summary>
    ''' Asks the server to reserve Quantity vouchers from the given batch. The coupon-award routines
    ''' always pass 1.
    ''' </summary>
    Public Function FindNewVoucher(ByVal NewSmartInCard As SmartIncard, ByVal CouponBatchID As String, ByVal Quantity As Integer) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandFindNewVoucher(NewSmartInCard, CouponBatchID, Quantity)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Awards against the booking id returned by FindNewVoucher. It records the amount and invoice
    ''' with the award.
    ''' </summary>
    Public Function AwardVoucher(ByVal NewSmartInCard As SmartIncard, ByVal CouponBatchID As String, ByVal CouponBookingID As String, ByVal Quantity As Integer, ByVal dAmount As Decimal, ByVal sInvoiceNo As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandAwardVoucher(NewSmartInCard, CouponBatchID, CouponBookingID, Quantity, dAmount, sInvoiceNo)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Checks a voucher number against the invoice and amount without redeeming it.
    ''' </summary>
    Public Function VerifyVoucher(ByVal NewSmartInCard As SmartIncard, ByVal VoucherNumber As String, ByVal sInvoiceNo As String, ByVal dAmount As Decimal) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandVerifyVoucher(NewSmartInCard, VoucherNumber, sInvoiceNo, dAmount)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

    ''' <summary>
    ''' Redeems a voucher for the invoice, using the card PIN.
    ''' </summary>
    Public Function RedeemVoucher(ByVal NewSmartInCard As SmartIncard, ByVal VoucherNumber As String, ByVal sInvoiceNo As String, ByVal dAmount As Decimal, ByVal sIncardPin As String) As String
        Dim strJsonResult As String

        FSmartInCard.BuildCommandRedeemVoucher(NewSmartInCard, VoucherNumber, sInvoiceNo, dAmount, sIncardPin)
        strJsonResult = IncardRequest(FSmartInCard.IncardCommandText, FSmartInCard.InCardTransactionUrl, False)

        Return strJsonResult
    End Function

#End Region

#Region "INCARD SERIALIZE CLASS"
    ''' <summary>
    ''' Property names are the JSON keys Newtonsoft maps onto. Renaming one leaves that field empty
    ''' without any error.
    ''' </summary>
    Public Class INCardMember
        Public Property Status As String
        Public Property trxStatus As String
        Public Property TotalCard As String
        ''' <summary>
        ''' The list is filled from the reply's CardMember array. It stays Nothing if the key is
        ''' absent.
        ''' </summary>
        Public Property CardMember As List(Of INCardMemberList)
        Public Property statusMsg As String
        Public Property command As String
        Public Property apiVersion As String
        Public Property DebugMsg As String
    End Class

    Public Class INCardMemberList
        Public Property CardNumber As String
        Public Property CardType As String
        Public Property Name As String
        Public Property Username As String
        Public Property CardCustomerName As String
        Public Property IDNo As String
        Public Property Mobile As String
        Public Property Addr1 As String
        Public Property Addr2 As String
        Public Property Status As String
        Public Property DOB As String
        Public Property Gender As String
        Public Property Race As String
        Public Property Country As String
        Public Property HomeNo As String
        Public Property RegDate As String
        Public Property RegOutletID As String
        Public Property RegOutlet As String
        Public Property Expiry As String
        Public Property PtBal As String
        Public Property PtValBal As String
        Public Property PtExp As String
        Public Property PtExpDate As String
        ''' <summary>
        ''' Each entry is mapped onto INCardMemberPointExpiry by its short key names.
        ''' </summary>
        Public Property PointExpiry As List(Of INCardMemberPointExpiry)
        Public Property CreditBal As String
        Public Property DOBPromo As String
        Public Property PackageName As String
        Public Property CardPackageID As String
        Public Property MemberLvl As String
        Public Property DiscountLvl As String
        Public Property PriceLvl As String
        Public Property OwnerID As String
        Public Property PreActiveCard As String
        Public Property SelfRegPin As String
        Public Property VoucherEn As String
        Public Property CouponEn As String
        Public Property ReferEn As String
        Public Property StampEn As String
        Public Property ReferrerCardNo As String
        Public Property Remarks As String
        Public Property Remarks2 As String
        Public Property EReceipt As String
        Public Property Poskod As String
        Public Property City As String
        Public Property State As String
        Public Property CardPinEn As String
        Public Property CardExpiryEn As String
        Public Property VoucherCardPinEn As String
        Public Property MemberVerifyStatus As String
        Public Property DefaultEmail As String
        ''' <summary>
        ''' MXP, OXP and BXP are Decimal here, so their JSON values must be numeric or numeric text,
        ''' or deserialization throws.
        ''' </summary>
        Public Property MXP As Decimal
        Public Property OXP As Decimal
        Public Property BXP As Decimal
        Public Property Email As String
        Public Property MAPEn As String
        Public Property MAPAmount As String
        Public Property MAPInfo As String
        Public Property LastName As String
        Public Property Salutation As String
        Public Property PMRID As String
        Public Property PMRLink As String
        Public Property IDType As String
    End Class

    Public Class INCardMemberPointExpiry
        Public Property m As String
        Public Property md As String
        Public Property ep As String
    End Class

    ''' <summary>
    ''' Typed shape for a balance-check reply. Both voucher keys share the INCardVoucher layout.
    ''' </summary>
    Public Class INCardCheckBalance
        Public Property CardNumber As String
        Public Property CardStatus As String
        Public Property name As String
        Public Property Status As String
        Public Property trxStatus As String
        Public Property amount As String
        Public Property balance As String
        Public Property creditbalance As String
        Public Property voucher As INCardVoucher
        Public Property voucher_bdc As INCardVoucher
        ''' <summary>
        ''' Tiernotify is a class of its own, so Tiernotify here names both the property and its
        ''' type.
        ''' </summary>
        Public Property Tiernotify As Tiernotify
    End Class

    Public Class Tiernotify
        Public Property TierNotifyEn As String
        Public Property TierNotifyMsg1 As String
        Public Property TierNotifyFull As String
        ''' <summary>
        ''' Initialised so TierNotifyCustom stays non-null when the reply omits the key.
        ''' </summary>
        Public Property TierNotifyCustom As New Tiernotifycustom
    End Class

    ''' <summary>
    ''' type is an Integer and totalSpending a Double, so the reply must supply numbers for them.
    ''' </summary>
    Public Class Tiernotifycustom
        Public Property type As Integer
        Public Property totalSpending As Double
        Public Property action As String
    End Class

    ''' <summary>
    ''' Vouchers arrive in separate lists, one per key, each using the INCardVoucherList layout.
    ''' count is an Integer.
    ''' </summary>
    Public Class INCardVoucher
        Public Property count As Integer
        Public Property voucher As List(Of INCardVoucherList)
        Public Property voucher_complete As List(Of INCardVoucherList)
        Public Property voucher_expired As List(Of INCardVoucherList)
        Public Property voucher_full_redeem As List(Of INCardVoucherList)
        ''' <summary>
        ''' voucher_cfg is kept as raw text rather than parsed into a structure.
        ''' </summary>
        Public Property voucher_cfg As String
    End Class

    ''' <summary>
    ''' Every field is text, so amounts and dates are parsed by whatever code consumes them.
    ''' </summary>
    Public Class INCardVoucherList
        Public Property VoucherNo As String
        Public Property ValidDate As String
        Public Property ExpiryDate As String
        Public Property Type As String
        Public Property Value As String
        Public Property Unit As String
        Public Property MinSpdAmt As String
        Public Property MaxDisAmt As String
        Public Property Status As String
        Public Property InvoiceNo As String
        Public Property TerminalID As String
        Public Property ThisOutletRedeemable As String
        Public Property RewardTitle As String
        Public Property RedeemLimitPerTrx As String
        Public Property VType As String
    End Class

    ''' <summary>
    ''' Each flag is kept as text exactly as the server sends it. OINCardLoginAllow above uses this
    ''' shape.
    ''' </summary>
    Public Class INCardAllowFunction
        Public Property REGISTER As String
        Public Property RENEWAL As String
        Public Property DOB As String
        Public Property REFERRER As String
        Public Property POINT As String
        Public Property CREDIT As String
        Public Property STAMP As String
        Public Property VOUCHER As String
        Public Property POINTR As String
        Public Property CREDITR As String
        Public Property STAMPR As String
        Public Property UPCARDINFO As String
        Public Property UPMEMINFO As String
        Public Property UPDFTEMAIL As String
        Public Property UPMOBUSNAME As String
    End Class

    ''' <summary>
    ''' Like the reply classes, its property names serve as the JSON keys whenever Newtonsoft reads
    ''' or writes it, so they must keep their exact spelling.
    ''' </summary>
    Public Class SalesProductList
        Public Property sk As String
        Public Property uom As String
        Public Property pdesc As String
        Public Property p As Decimal
        Public Property q As Integer
        Public Property pt As Decimal
        Public Property bp As Decimal
        Public Property vc As String
        Public Property dc As Decimal
        Public Property rm As String
    End Class

    ''' <summary>
    ''' A smaller item shape than SalesProductList, with four of the same property names.
    ''' </summary>
    Public Class CreditTopUpProductList
        Public Property sk As String
        Public Property p As Decimal
        Public Property q As Integer
        Public Property rm As String
    End Class

    Public Class SalesProductCoupon
    End Class

    ''' <summary>
    ''' These three values are strings here, while INCardMemberList and MemberTrxHistory_TrxDetails
    ''' hold the same names as Decimal.
    ''' </summary>
    Public Class SalesXMultiplier
        Public Property MXP As String
        Public Property OXP As String
        Public Property BXP As String
    End Class

    Public Class MemberTrxHistory
        Public Property Status As String
        Public Property statusMsg As String
        Public Property CardNo As String
        ''' <summary>
        ''' Option is a Visual Basic keyword, so the brackets let it serve as the property and JSON
        ''' key name.
        ''' </summary>
        Public Property [Option] As String
        Public Property Page As String
        Public Property PerPage As String
        Public Property TotalRecords As String
        ''' <summary>
        ''' The transactions sit one level down, under RecordDetails and then trx.
        ''' </summary>
        Public Property RecordDetails As MemberTrxHistory_Trx
    End Class

    Public Class MemberTrxHistory_Trx
        Public Property trx As List(Of MemberTrxHistory_TrxDetails)
    End Class

    Public Class MemberTrxHistory_TrxDetails
        ''' <summary>
        ''' TrxDate is a DateTime, so the reply's date text must parse, or deserialization of the
        ''' whole history fails.
        ''' </summary>
        Public Property TrxDate As DateTime
        Public Property TrxType As String
        Public Property TrxDesc As String
        Public Property InvoiceNo As String
        Public Property PointMulti As Decimal
        Public Property Amount As Decimal
        Public Property Discount As Decimal
        Public Property Tax As Decimal
        Public Property BasePoint As Decimal
        Public Property ItemXPoint As Decimal
        Public Property MXP As Decimal
        Public Property BXP As Decimal
        Public Property OXP As Decimal
        Public Property ReturnPoint As Decimal
        Public Property TotalPoint As Decimal
        Public Property Balance As Decimal
        Public Property PPoints As Decimal
        Public Property CreditValue As Decimal
        Public Property CreditBalance As Decimal
    End Class

#End Region

#Region "Coupon"

    ''' <summary>
    ''' True only when pfAcCSMCouponAwardByDocumentNo reports no error message.
    ''' </summary>
    Public Shared Function DoProposeCouponAward(ByVal paramDocumentNo As String) As Boolean
        DoProposeCouponAward = False
        Dim ErrMsgCouponAward As String = String.Empty
        ' The stored procedure receives the document number and the current cashier.
        Dim commandO As New SmartPOSCommand("EXEC pfAcCSMCouponAwardByDocumentNo @DocumentNo#s, @AcUserID#s")

        commandO.SetParameter("DocumentNo", paramDocumentNo, True)
        ' The cashier comes from the shared frmLogin, so the award is recorded under whoever is
        ' logged in.
        commandO.SetParameter("AcUserID", frmLogin.sCashier, True)
        ' Any error text is written into ErrMsgCouponAward, which the check below uses as the
        ' outcome.
        commandO.ExecuteNonQueryCommand(ErrMsgCouponAward)

        If ErrMsgCouponAward <> String.Empty Then
            DoProposeCouponAward = False
        Else
            DoProposeCouponAward = True

        End If

    End Function


    ''' <summary>
    ''' Handles each AcCSMCouponAward row of the document in ItemNo order: reserve one voucher from
    ''' the batch, award it to the row's card, then write the outcome back to that row. All server
    ''' calls use the shared session on frmMain.NewSmartInCard.
    ''' </summary>
    Public Shared Function DoINCardCouponAward(ByVal paramDocumentNo As String) As Boolean
        ' Starts False so that a failure in the query below, before the Try, still leaves the
        ' result False.
        DoINCardCouponAward = False

        Dim cmd As New SmartPOSCommand("SELECT * FROM AcCSMCouponAward WHERE DocumentNo = @DocumentNo#s ORDER BY ItemNo")
        cmd.SetParameter("DocumentNo", paramDocumentNo, True)
        ' The query runs outside the Try, so a database failure here throws to the caller instead
        ' of showing the offline message.
        Dim dtCoupon As DataTable = cmd.ExecuteDataTable
        Try
            ' Set True before the loop, so a document with no coupon rows returns True. Any failed
            ' row turns it False.
            DoINCardCouponAward = True

            For Each dr As DataRow In dtCoupon.Rows
                Dim incardNo As String = dr("AwardINCardNumber").ToString
                Dim couponBatchID As String = dr("AcINCardVoucherBatchID").ToString
                ' A DBNull or non-numeric amount throws here and ends the loop through the Catch.
                Dim totalAmount As Decimal = Convert.ToDecimal(dr("AwardTotalAmount"))
                ''created new smartincardlib,login then proceed 
                Dim NewSmartInCardMgr As New SmartIncardManager
                Dim NewSmartInCard As New SmartIncard

                Dim StrFindNewV_Response As String = String.Empty
                Dim StrAwardV_Response As String = String.Empty

                ' Login reuses the session held on frmMain. If it still fails, the row is skipped
                ' and its database record is not touched.
                If frmMain.NewSmartInCard.SesCode = "" Then
                    NewSmartInCardMgr.DoLogin(frmMain.NewSmartInCard)
                End If

                ' Checked again after the login attempt, so a row is processed only once a session
                ' exists.
                If frmMain.NewSmartInCard.SesCode <> "" Then
                    ' This overwrites the card number on the shared frmMain.NewSmartInCard. After
                    ' the loop it holds the last row's card.
                    frmMain.NewSmartInCard.CardNo = incardNo

                    Dim bookingID As String = String.Empty
                    Dim voucherCode As String = String.Empty
                    Dim bIsAward As Boolean = False
                    Dim iLoopCount As Integer = 0

                    ' One voucher is reserved from the row's batch for the card just set on the
                    ' shared object.
                    StrFindNewV_Response = NewSmartInCardMgr.FindNewVoucher(frmMain.NewSmartInCard, couponBatchID, 1)
                    Dim IncardResultFindNewV As New SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response
                    ' An empty reply deserializes to Nothing, so reading Status throws. The Catch
                    ' then shows the offline message, and the remaining rows are neither awarded
                    ' nor updated.
                    IncardResultFindNewV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response)(StrFindNewV_Response)
                    '' update 09/11/2018 resubmit coupon
                    While IncardResultFindNewV.Status <> "COMPLETE" And IncardResultFindNewV.statusMsg.Contains("Deadlock") And iLoopCount < 3

                        ' Up to three more tries are made, only while the reply is not COMPLETE
                        ' and its statusMsg mentions a deadlock. Each try waits 500 ms and blocks
                        ' the calling thread. An empty reply during a retry keeps the previous
                        ' result, so the loop goes on judging the old status.
                        FuncLib.ShowWaitDialog("Resubmit Tries " & iLoopCount + 1, False, "")
                        StrFindNewV_Response = NewSmartInCardMgr.FindNewVoucher(frmMain.NewSmartInCard, couponBatchID, 1)
                        If StrFindNewV_Response <> "" Then IncardResultFindNewV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response)(StrFindNewV_Response)
                        iLoopCount += 1
                        Task.Delay(500).Wait()
                        FuncLib.CloseWaitDialog(frmDialog)
                    End While

                    ' The booking id and code are taken from whatever result survived the retries.
                    If IncardResultFindNewV.Status = "COMPLETE" Then
                        bookingID = IncardResultFindNewV.batchBookingID
                        ' Only the last code is kept; the request asks for a single voucher.
                        For Each voucher As String In IncardResultFindNewV.voucherCode
                            voucherCode = voucher
                        Next
                    Else
                        ' The award is still sent with an empty booking id when the reservation
                        ' did not complete. The server's reply then decides what is stored.
                        bookingID = String.Empty
                    End If

                    ' The award runs whether or not a booking id was obtained. The row's invoice
                    ' number is passed as text.
                    StrAwardV_Response = NewSmartInCardMgr.AwardVoucher(frmMain.NewSmartInCard, couponBatchID, bookingID, 1, totalAmount, dr("IncardInvoiceNo").ToString)

                    Dim IncardResultAwardV As New SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response
                    ' As with the search reply, an empty award reply leaves this result Nothing,
                    ' and the loop test below then throws into the Catch.
                    IncardResultAwardV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response)(StrAwardV_Response)
                    ' The counter is reset so the award gets its own three retries, separate from
                    ' the search.
                    iLoopCount = 0
                    '' update 09/11/2018 resubmit coupon
                    While IncardResultAwardV.Status <> "COMPLETE" And IncardResultAwardV.statusMsg.Contains("Deadlock") And iLoopCount < 3
                        FuncLib.ShowWaitDialog("Resubmit Tries " & iLoopCount + 1, False, "")
                        StrAwardV_Response = NewSmartInCardMgr.AwardVoucher(frmMain.NewSmartInCard, couponBatchID, bookingID, 1, totalAmount, dr("IncardInvoiceNo").ToString)
                        If StrAwardV_Response <> "" Then IncardResultAwardV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response)(StrAwardV_Response)
                        iLoopCount += 1
                        Task.Delay(500).Wait()
                        FuncLib.CloseWaitDialog(frmDialog)
                    End While
                    Dim oResult As Object
                    Dim bIsCompleteAward As Boolean
                    ' The final award reply, after any retries, is parsed again late-bound for the
                    ' COMPLETE check.
                    oResult = Newtonsoft.Json.JsonConvert.DeserializeObject(StrAwardV_Response)
                    ' IsAward is decided from the raw award reply, separately from the typed
                    ' result that fills AwardStatus and AwardStatusMessage.
                    If oResult("Status") = "COMPLETE" Then
                        bIsCompleteAward = True
                    Else
                        bIsCompleteAward = False
                    End If


                    ' The shared login connection is opened if it is closed, and it is left open
                    ' afterwards.
                    If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
                    Dim SQLString As New StringBuilder
                    Dim sqlUpdate As SqlCommand
                    ' Parameterised, so the reply texts are stored as values and their quotes need
                    ' no escaping.
                    SQLString.AppendLine("UPDATE AcCSMCouponAward SET IsAward = @IsAward, AwardVoucherCode = @AwardVoucherCode, AwardStatus = @AwardStatus, AwardStatusMessage = @AwardStatusMessage, AwardRequestMessage = @AwardRequestMessage, AwardResponseMessage = @AwardResponseMessage, AwardProcessLog = @AwardProcessLog, AwardBy = @AwardBy, AwardDate = @AwardDate, AwardDateTime = @AwardDateTime ")
                    SQLString.AppendLine("WHERE AcCSMCouponAwardID = @AcCSMCouponAwardID")

                    sqlUpdate = New SqlCommand(SQLString.ToString, frmLogin.conn)

                    With sqlUpdate.Parameters
                        If bIsCompleteAward Then
                            .AddWithValue("IsAward", "Y")
                        Else
                            .AddWithValue("IsAward", "N")
                            ' One incomplete award turns the whole result False, while the loop
                            ' continues with the next row.
                            DoINCardCouponAward = False
                        End If
                        .AddWithValue("AwardVoucherCode", voucherCode)
                        .AddWithValue("AwardStatus", IncardResultAwardV.Status)
                        .AddWithValue("AwardStatusMessage", IncardResultAwardV.statusMsg)
                        ' Stored as an empty string for every row.
                        .AddWithValue("AwardRequestMessage", "") 'add at later phase
                        ' AwardResponseMessage stores the voucher search reply, and
                        ' AwardProcessLog stores the award reply.
                        .AddWithValue("AwardResponseMessage", StrFindNewV_Response)
                        .AddWithValue("AwardProcessLog", StrAwardV_Response)
                        .AddWithValue("AwardBy", frmLogin.sCashier)
                        ' Today is the date alone at midnight. Now keeps the full time for
                        ' AwardDateTime.
                        .AddWithValue("AwardDate", Today)
                        .AddWithValue("AwardDateTime", Now)
                        ' The id is sent as text, so SQL Server converts it to the column's type
                        ' when matching the row.
                        .AddWithValue("AcCSMCouponAwardID", dr("AcCSMCouponAwardID").ToString)
                    End With
                    ' Each row is written back as soon as it is processed, so an exception later
                    ' leaves earlier rows updated.
                    sqlUpdate.ExecuteNonQuery()

                Else
                    ' A row skipped because login failed also makes the whole document report
                    ' False.
                    DoINCardCouponAward = False
                End If

            Next
        Catch ex As Exception
            ' Any exception stops the remaining rows, including a failed database update. Rows
            ' already updated keep their results.
            DoINCardCouponAward = False
            FuncLib.ShowWaitDialog("Coupon awarding failed as system offline. Kindly manual award coupon.", True, "")
            InsertError(94010, "Error Awarding Coupon", ex.ToString)

        End Try
    End Function

    ''' <summary>
    ''' Repeats the steps of DoINCardCouponAward for the document's rows that are not yet complete.
    ''' Returns True once any row is awarded in this run. It stays True even if a later row ends in
    ''' the Catch. IsManual only changes the message shown on failure.
    ''' </summary>
    Public Shared Function DoINCardCouponReAward(ByVal paramDocumentNo As String, Optional ByVal IsManual As Boolean = False) As Boolean
        ' Unlike DoINCardCouponAward, this starts False and is raised only by a completed award,
        ' so no pending rows returns False.
        DoINCardCouponReAward = False

        ' In SQL, rows whose AwardStatus is NULL do not satisfy "!=", so they are matched
        ' separately. Rows not yet attempted and rows not COMPLETE are picked up here.
        Dim cmd As New SmartPOSCommand("SELECT * FROM AcCSMCouponAward WHERE DocumentNo = @DocumentNo#s and (AwardStatus IS NULL OR AwardStatus != 'COMPLETE') ORDER BY ItemNo")
        cmd.SetParameter("DocumentNo", paramDocumentNo, True)
        ' The query runs outside the Try, so a database failure throws to the caller.
        Dim dtCoupon As DataTable = cmd.ExecuteDataTable
        Try
            For Each dr As DataRow In dtCoupon.Rows
                Dim incardNo As String = dr("AwardINCardNumber").ToString
                Dim couponBatchID As String = dr("AcINCardVoucherBatchID").ToString
                ' A DBNull or non-numeric amount throws and ends the run through the Catch.
                Dim totalAmount As Decimal = Convert.ToDecimal(dr("AwardTotalAmount"))
                ''created new smartincardlib,login then proceed 
                Dim NewSmartInCardMgr As New SmartIncardManager
                Dim NewSmartInCard As New SmartIncard

                Dim StrFindNewV_Response As String = String.Empty
                Dim StrAwardV_Response As String = String.Empty

                ' If login fails, the row is skipped silently and the result is left as it was.
                If frmMain.NewSmartInCard.SesCode = "" Then
                    NewSmartInCardMgr.DoLogin(frmMain.NewSmartInCard)
                End If

                If frmMain.NewSmartInCard.SesCode <> "" Then
                    ' The shared frmMain.NewSmartInCard is pointed at this row's card, and the
                    ' change persists after the loop.
                    frmMain.NewSmartInCard.CardNo = incardNo

                    Dim bookingID As String = String.Empty
                    Dim voucherCode As String = String.Empty
                    Dim bIsAward As Boolean = False
                    Dim iLoopCount As Integer = 0

                    ' Reserves one voucher from the row's batch, as in the first award pass.
                    StrFindNewV_Response = NewSmartInCardMgr.FindNewVoucher(frmMain.NewSmartInCard, couponBatchID, 1)
                    Dim IncardResultFindNewV As New SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response
                    ' An empty reply leaves this result Nothing, and the While test below then
                    ' throws into the Catch.
                    IncardResultFindNewV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response)(StrFindNewV_Response)

                    '' update 09/11/2018 resubmit coupon
                    While IncardResultFindNewV.Status <> "COMPLETE" And IncardResultFindNewV.statusMsg.Contains("Deadlock") And iLoopCount < 3

                        FuncLib.ShowWaitDialog("Resubmit Tries " & iLoopCount + 1, False, "")
                        StrFindNewV_Response = NewSmartInCardMgr.FindNewVoucher(frmMain.NewSmartInCard, couponBatchID, 1)
                        If StrFindNewV_Response <> "" Then IncardResultFindNewV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherFindNEWMulti_Response)(StrFindNewV_Response)
                        iLoopCount += 1
                        Task.Delay(500).Wait()

                        FuncLib.CloseWaitDialog(frmDialog)
                    End While

                    ' Whatever result survived the retries decides the booking id and voucher
                    ' code.
                    If IncardResultFindNewV.Status = "COMPLETE" Then
                        bookingID = IncardResultFindNewV.batchBookingID
                        For Each voucher As String In IncardResultFindNewV.voucherCode
                            voucherCode = voucher
                        Next
                    Else
                        bookingID = String.Empty
                    End If

                    ' The award is sent even with an empty booking id. The server's reply decides
                    ' the stored status.
                    StrAwardV_Response = NewSmartInCardMgr.AwardVoucher(frmMain.NewSmartInCard, couponBatchID, bookingID, 1, totalAmount, dr("IncardInvoiceNo").ToString)

                    Dim IncardResultAwardV As New SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response
                    IncardResultAwardV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response)(StrAwardV_Response)
                    ' The counter is reset so the award gets its own three retries.
                    iLoopCount = 0
                    '' update 09/11/2018 resubmit coupon
                    While IncardResultAwardV.Status <> "COMPLETE" And IncardResultAwardV.statusMsg.Contains("Deadlock") And iLoopCount < 3
                        FuncLib.ShowWaitDialog("Resubmit Tries " & iLoopCount + 1, False, "")
                        StrAwardV_Response = NewSmartInCardMgr.AwardVoucher(frmMain.NewSmartInCard, couponBatchID, bookingID, 1, totalAmount, dr("IncardInvoiceNo").ToString)
                        If StrAwardV_Response <> "" Then IncardResultAwardV = Newtonsoft.Json.JsonConvert.DeserializeObject(Of SmartInCard_VoucherAPI_INRVoucherAWardMulti_Response)(StrAwardV_Response)
                        iLoopCount += 1
                        Task.Delay(500).Wait()

                        FuncLib.CloseWaitDialog(frmDialog)
                    End While
                    Dim oResult As Object
                    Dim bIsCompleteAward As Boolean
                    ' The final award reply is parsed late-bound to decide IsAward, separately
                    ' from the typed status written below.
                    oResult = Newtonsoft.Json.JsonConvert.DeserializeObject(StrAwardV_Response)
                    If oResult("Status") = "COMPLETE" Then
                        bIsCompleteAward = True
                    Else
                        bIsCompleteAward = False
                    End If


                    ' The shared login connection is opened if it is closed, and it is left open.
                    If frmLogin.conn.State = ConnectionState.Closed Then frmLogin.conn.Open()
                    Dim SQLString As New StringBuilder
                    Dim sqlUpdate As SqlCommand
                    SQLString.AppendLine("UPDATE AcCSMCouponAward SET IsAward = @IsAward, AwardVoucherCode = @AwardVoucherCode, AwardStatus = @AwardStatus, AwardStatusMessage = @AwardStatusMessage, AwardRequestMessage = @AwardRequestMessage, AwardResponseMessage = @AwardResponseMessage, AwardProcessLog = @AwardProcessLog, AwardBy = @AwardBy, AwardDate = @AwardDate, AwardDateTime = @AwardDateTime ")
                    SQLString.AppendLine("WHERE AcCSMCouponAwardID = @AcCSMCouponAwardID")

                    sqlUpdate = New SqlCommand(SQLString.ToString, frmLogin.conn)

                    With sqlUpdate.Parameters
                        If bIsCompleteAward Then
                            .AddWithValue("IsAward", "Y")
                            ' One completed award is enough to make the result True, even if other
                            ' rows stay incomplete.
                            DoINCardCouponReAward = True
                        Else
                            .AddWithValue("IsAward", "N")
                        End If
                        .AddWithValue("AwardVoucherCode", voucherCode)
                        .AddWithValue("AwardStatus", IncardResultAwardV.Status)
                        .AddWithValue("AwardStatusMessage", IncardResultAwardV.statusMsg)
                        .AddWithValue("AwardRequestMessage", "") 'add at later phase
                        .AddWithValue("AwardResponseMessage", StrFindNewV_Response)
                        .AddWithValue("AwardProcessLog", StrAwardV_Response)
                        .AddWithValue("AwardBy", frmLogin.sCashier)
                        .AddWithValue("AwardDate", Today)
                        .AddWithValue("AwardDateTime", Now)
                        .AddWithValue("AcCSMCouponAwardID", dr("AcCSMCouponAwardID").ToString)
                    End With
                    ' Each row is written back immediately, so the next re-award run picks up only
                    ' the rows still not COMPLETE.
                    sqlUpdate.ExecuteNonQuery()

                End If

            Next
        Catch ex As Exception
            ' Only the wording differs between a manual and an automatic re-award failure. Both
            ' log the same error below.
            If IsManual = True Then
                FuncLib.ShowWaitDialog("System offline. Unable to manual award coupon.", True, "")
            Else
                FuncLib.ShowWaitDialog("Coupon awarding failed as system offline. Kindly manual award coupon.", True, "")
            End If
            InsertError(94010, "Error Awarding Coupon", ex.ToString)
        End Try
    End Function
#End Region

End Class
