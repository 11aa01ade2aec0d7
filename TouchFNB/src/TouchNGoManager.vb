' Builds the request strings for a card-reader message exchange, with one builder per
' four-character message type. Each builder formats the transaction time as a 14-digit stamp and
' takes the store ID from a new SmartRMS instance. Builders that take an amount add a 12-digit
' amount field. The data then goes to TouchNGoLib: builders with extra values, such as a
' cryptogram or flags, use GenerateStringWithManualHex with a length argument, and the others use
' GenerateMessageString. Builders share only the library field, and the class imposes no call
' order.
Imports Newtonsoft.Json
Imports SmartIMSConnectionLib.JSONTOOLS

Imports System.Net.Http

Public Class TouchNGoManager

    ''' <summary>
    ''' Shared library instance used by every builder except BuildBlacklistString, which makes its
    ''' own.
    ''' </summary>
    Dim TNGLIB As New TouchNGoLib


    ''' <summary>
    ''' Data is timestamp, store ID with TID appended, then the 12-digit cap limit, in that order.
    ''' </summary>
    Public Function BuildLinkingCardReaderString(ByVal TID As String, ByVal CapLimit As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim sPCName As String
        Dim MessageTypeIdentifier As String = "T700"
        Dim DataToSend As String
        Dim sDateTime As String
        ' The invariant culture keeps the stamp in Gregorian, Western digits whatever the machine
        ' culture, e.g. 20240105093007 for 5 Jan 2024 09:30:07.
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)

        sPCName = SGReq.TNGStoreID + TID

        Dim dCapLimit As Decimal
        dCapLimit = Convert.ToDecimal(CapLimit)

        ' "F" keeps two decimals under the usual number settings, so "12.5" becomes "12.50".
        ' Removing the dot and left-padding gives "000000001250". The amount is therefore sent in
        ' hundredths. Non-numeric input makes Convert.ToDecimal throw before any message is built.
        Dim strCapLimit As String = dCapLimit.ToString("F")

        DataToSend = sDateTime + sPCName + strCapLimit.Replace(".", "").PadLeft(12, "0"c)

        Return TNGLIB.GenerateMessageString(MessageTypeIdentifier, DataToSend)

    End Function

    ''' <summary>
    ''' Carries only the timestamp and store ID.
    ''' </summary>
    Public Function BuildCardReaderHostAuthString(ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeIdentifier As String = "T500"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        DataToSend = sDateTime + SGReq.TNGStoreID
        Return TNGLIB.GenerateMessageString(MessageTypeIdentifier, DataToSend)

    End Function

    ''' <summary>
    ''' Same data as BuildCardReaderHostAuthString, plus the challenge and cryptogram joined and
    ''' passed as the extra value.
    ''' </summary>
    Public Function BuildVerifyCardReaderHostAuthString(ByVal sHostChallenge As String, ByVal sHostCrptogram As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeIdentifier As String = "T510"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        DataToSend = sDateTime + SGReq.TNGStoreID
        ' The strings are concatenated as given, with no length check here.
        Return TNGLIB.GenerateStringWithManualHex(MessageTypeIdentifier, DataToSend, sHostChallenge + sHostCrptogram, 16)

    End Function


    ''' <summary>
    ''' Same data layout as BuildCardReaderHostAuthString, under a different message type.
    ''' </summary>
    Public Function BuildCheckBalanceString(ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeID As String = "T100"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        DataToSend = sDateTime + SGReq.TNGStoreID
        Return TNGLIB.GenerateMessageString(MessageTypeID, DataToSend)
    End Function


    Public Function BuildOnlineCardValidationString(ByVal ReloadAmount As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeIdentifier As String = "T600"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)

        Dim cReloadAmount As Decimal
        cReloadAmount = Convert.ToDecimal(ReloadAmount)

        Dim stResult As String = cReloadAmount.ToString("F")

        ' Unlike the linking string, the amount comes first here, followed by timestamp and store
        ' ID.
        DataToSend = stResult.Replace(".", "").PadLeft(12, "0"c) + sDateTime + SGReq.TNGStoreID
        Return TNGLIB.GenerateMessageString(MessageTypeIdentifier, DataToSend)
    End Function

    ''' <summary>
    ''' Builds data identical to BuildOnlineCardValidationString; only the message type differs.
    ''' </summary>
    Public Function BuildReloadRequestString(ByVal ReloadAmount As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeIdentifier As String = "T200"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)

        Dim cReloadAmount As Decimal
        cReloadAmount = Convert.ToDecimal(ReloadAmount)

        Dim stResult As String = cReloadAmount.ToString("F")

        DataToSend = stResult.Replace(".", "").PadLeft(12, "0"c) + sDateTime + SGReq.TNGStoreID
        Return TNGLIB.GenerateMessageString(MessageTypeIdentifier, DataToSend)
    End Function

    Public Function BuildReloadString(ByVal ReloadAmount As String, ByVal sCryptogram As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim MessageTypeIdentifier As String = "T300"
        Dim DataToSend As String
        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)

        Dim cReloadAmount As Decimal
        cReloadAmount = Convert.ToDecimal(ReloadAmount)

        Dim stResult As String = cReloadAmount.ToString("F")

        DataToSend = stResult.Replace(".", "").PadLeft(12, "0"c) + sDateTime + SGReq.TNGStoreID
        ' The cryptogram is passed unchanged as the extra value.
        Return TNGLIB.GenerateStringWithManualHex(MessageTypeIdentifier, DataToSend, sCryptogram, 8)
    End Function

    ''' <summary>
    ''' All flag and date arguments arrive as strings and are converted here. Text that cannot be
    ''' converted makes CInt or CDate throw.
    ''' </summary>
    Public Function BuildBlacklistString(ByVal sResponseCode As String, ByVal sisCardNoInCBL As String, ByVal sisRefillMachineCodeinsblk As String, ByVal sisissuringmachineinsblk As String, ByVal sisissudringIdNotValid As String, ByVal sRefillMachineCodeEffectiveDate As String, ByVal sIssuringMachineCodeEffectiveDate As String, ByVal TrxDatetime As DateTime) As String
        Dim SGReq = New SmartRMS
        Dim TNGLIB As New TouchNGoLib
        Dim MessageTypeIdentifier As String = "T400"
        Dim DataToSend As String

        Dim sDateTime As String
        sDateTime = TrxDatetime.ToString("yyyyMMddHHmmss", Globalization.CultureInfo.InvariantCulture)
        ' The response code is appended unpadded, so its length shapes the data field.
        DataToSend = sDateTime + SGReq.TNGStoreID + sResponseCode

        Dim sCBLHex As String
        ' Each flag becomes at least two digits, so "1" gives "01" and the four flags normally
        ' give eight digits. A value of 100 or more would widen its slot and shift the later ones.
        sCBLHex = CInt(sisCardNoInCBL).ToString("D2") + CInt(sisRefillMachineCodeinsblk).ToString("D2") + CInt(sisissuringmachineinsblk).ToString("D2") + CInt(sisissudringIdNotValid).ToString("D2")

        Dim sMachineCodeEffectiveDate As String
        ' CDate parses with the current culture, then each date is written as yyyyMMdd, giving 16
        ' characters for the pair.
        sMachineCodeEffectiveDate = CDate(sRefillMachineCodeEffectiveDate).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) + CDate(sIssuringMachineCodeEffectiveDate).ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture)

        ' The flag digits are joined with the hex form of the date string, produced by
        ' StringToHexString.
        Return TNGLIB.GenerateStringWithManualHex(MessageTypeIdentifier, DataToSend, sCBLHex + TNGLIB.StringToHexString(sMachineCodeEffectiveDate), 20)


    End Function

End Class
