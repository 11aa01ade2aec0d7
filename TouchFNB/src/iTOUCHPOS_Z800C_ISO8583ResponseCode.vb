''' <summary>
''' Helper class to return general description respect to paysys response code
''' </summary>
''' <remarks></remarks>
Public Class PaySysResponseCodeHelper

    ''' <summary>
    ''' Filled once per instance by the constructor and only read afterwards, so each helper holds
    ''' its own fixed table of codes and texts.
    ''' </summary>
    Private _ResponseCodeDictionary As Dictionary(Of PaySysResponseCodeEnum, PaySysResponseCode)

    ''' <summary>
    ''' Returns a new helper on every call rather than a shared one, so each call rebuilds the whole
    ''' dictionary.
    ''' </summary>
    Public Shared Function GetInstance() As PaySysResponseCodeHelper

        Dim instance As New PaySysResponseCodeHelper

        Return instance

    End Function

    Public Sub New()

        _ResponseCodeDictionary = InitializedDictionary()

    End Sub

    ''' <summary>
    ''' Adds each enum value at most once, because Dictionary.Add throws ArgumentException on a
    ''' duplicate key. Adding a new enum member therefore needs exactly one Add here, or lookups for
    ''' it return Nothing.
    ''' </summary>
    Private Function InitializedDictionary() As Dictionary(Of PaySysResponseCodeEnum, PaySysResponseCode)

        Dim contentDictionary As New Dictionary(Of PaySysResponseCodeEnum, PaySysResponseCode)

        ' NONE is stored with a Nothing value, so looking it up gives the same Nothing result as a
        ' code that was never added.
        contentDictionary.Add(PaySysResponseCodeEnum.NONE, Nothing)

        ' This one variable is reused, but each New below creates a separate object, so no two
        ' entries share an instance.
        Dim responseCodeInfo As PaySysResponseCode = Nothing

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.SE, "Terminal Full", "Initiate Terminal Settlement")
        contentDictionary.Add(PaySysResponseCodeEnum.SE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.PE, "Pin Entry Error", "Redo Transaction")
        contentDictionary.Add(PaySysResponseCodeEnum.PE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.IC, "Invalid Card Swiped / Card NotSupported", "Prompt for other Card")
        contentDictionary.Add(PaySysResponseCodeEnum.IC, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.EC, "Card Expired", "Prompt for other Card")
        contentDictionary.Add(PaySysResponseCodeEnum.EC, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.ZE, "Zero Amount Settlement/No transaction", "Already Settled")
        contentDictionary.Add(PaySysResponseCodeEnum.ZE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.BU, "Batch Not found during settlement on Host", "FATAL ERROR Call Bank")
        contentDictionary.Add(PaySysResponseCodeEnum.BU, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.CE, "Comms Error or Connection Timeout", "Retry Trans")
        contentDictionary.Add(PaySysResponseCodeEnum.CE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.RE, "Record error, Trace# not found during Void C201 Or Sale Comp C220.", "Check Trace#")
        contentDictionary.Add(PaySysResponseCodeEnum.RE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.HE, "Host number Error applicable where msg includes host number field.", "Check Host#")
        contentDictionary.Add(PaySysResponseCodeEnum.HE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.LE, "Line Error, No phone line.", "Check Phone Line")
        contentDictionary.Add(PaySysResponseCodeEnum.LE, responseCodeInfo)

        ' VB and TA are stored with an empty action advice rather than Nothing, so callers get a
        ' blank string for them.
        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.VB, "Transaction already Voided.", "")
        contentDictionary.Add(PaySysResponseCodeEnum.VB, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.FE, "File error, empty", "No trans. To void")
        contentDictionary.Add(PaySysResponseCodeEnum.FE, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.WC, "Card Number Not Matched", "Check Card#")
        contentDictionary.Add(PaySysResponseCodeEnum.WC, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.TA, "Transaction Aborted", "")
        contentDictionary.Add(PaySysResponseCodeEnum.TA, responseCodeInfo)

        responseCodeInfo = New PaySysResponseCode(PaySysResponseCodeEnum.AE, "Amount not matched during Void and Adjust", "Check the amount.")
        contentDictionary.Add(PaySysResponseCodeEnum.AE, responseCodeInfo)

        Return contentDictionary

    End Function

    ''' <summary>
    ''' Enum.TryParse with this overload is case-sensitive: "SE" gives SE, but "se" fails. On
    ''' failure it resets the out value to the enum's zero value, not to the NONE set above. A
    ''' numeric string such as "3" parses to that underlying value even when no member has it.
    ''' </summary>
    Public Function ParseStringIntoEnum(stringEnum As String) As PaySysResponseCodeEnum

        Dim returnEnum As PaySysResponseCodeEnum = PaySysResponseCodeEnum.NONE

        Dim result As Boolean = System.Enum.TryParse(Of PaySysResponseCodeEnum)(stringEnum, returnEnum)

        Return returnEnum

    End Function

    ''' <summary>
    ''' Returns the matching PaySysResponseCode, or Nothing both for NONE and for any value missing
    ''' from the table, so callers must check for Nothing.
    ''' </summary>
    Public Function GetPaySysResponseCodeInfoByEnum(responseCodeEnum As PaySysResponseCodeEnum) As PaySysResponseCode

        Dim returnObject As PaySysResponseCode = Nothing

        Dim result As Boolean = _ResponseCodeDictionary.TryGetValue(responseCodeEnum, returnObject)

        Return returnObject

    End Function

End Class

''' <summary>
''' Holds a raw response code string with its description and advice. Only Description and
''' ActionAdvise belong to IX990ResponseCodeInfo, so Code is reachable only through this class type.
''' </summary>
Public Class Paysys_X990_ISO8583ResponseCodeInfo
    Implements IX990ResponseCodeInfo

    Public Property Code As String
    Public Property Description As String Implements IX990ResponseCodeInfo.Description
    Public Property ActionAdvise As String Implements IX990ResponseCodeInfo.ActionAdvise

    ''' <summary>
    ''' Stores the three strings exactly as given, with no checks, so Nothing or empty values pass
    ''' straight through to the properties.
    ''' </summary>
    Public Sub New(code As String, desc As String, actionAdvise As String)
        Me.Code = code
        Me.Description = desc
        Me.ActionAdvise = actionAdvise

    End Sub

End Class
