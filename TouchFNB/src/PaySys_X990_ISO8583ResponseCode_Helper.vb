''' <summary>
''' Maps two-character response codes from card payment replies to a description and a suggested
''' action for the operator. The constructor fills a lookup table keyed by code, and callers then
''' query it through GetResponseCodeInfo. Numeric codes such as "00" or "51" come first, followed by
''' letter codes such as "Y1", "CE" or "VB". Each object owns its own table, which is built once and
''' never changed after construction.
''' </summary>
Public Class PaySys_X990_ISO8583ResponseCode_Helper
    ''' <summary>
    ''' Keyed by the exact code text using the default string comparer, which is ordinal and
    ''' case-sensitive. Because of that, "y1" or " 00" will not find the "Y1" or "00" entries.
    ''' </summary>
    Private _ISO8583ResponseCodeDictionary As Dictionary(Of String, Paysys_X990_ISO8583ResponseCodeInfo)

    ''' <summary>
    ''' Nothing is cached here: each call constructs a new object and rebuilds the full table. A
    ''' caller that looks up many codes can keep the returned object and reuse it.
    ''' </summary>
    Public Shared Function GetInstance() As PaySys_X990_ISO8583ResponseCode_Helper
        Return New PaySys_X990_ISO8583ResponseCode_Helper
    End Function

    Public Sub New()
        ' The table must be filled before any lookup, because GetResponseCodeInfo reads this field
        ' directly and would fail if it were Nothing.
        _ISO8583ResponseCodeDictionary = InitializedDictionary()
    End Sub

    Private Function InitializedDictionary() As Dictionary(Of String, Paysys_X990_ISO8583ResponseCodeInfo)
        ' The local is typed As Object, so each Add below is resolved at run time rather than at
        ' compile time. The Return statement converts the object back to the declared dictionary
        ' type.
        Dim ISO8583ResponseCodeDictionary As Object = New Dictionary(Of String, Paysys_X990_ISO8583ResponseCodeInfo)

        ' Each entry reuses the Code and Value variables, but Value is given a new object every
        ' time, so no two entries share an instance. Code is used both as the key and as the first
        ' constructor argument, which keeps each key equal to the code stored inside its entry.
        ' Dictionary.Add throws on a key that is already present, so listing any code twice would
        ' make the constructor fail.
        Dim Code As String = "00"
        Dim Value As New Paysys_X990_ISO8583ResponseCodeInfo(Code, "APPROVED", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "01"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "REFER TO CARD ISSUER", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "02"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "REFER TO CARD ISSUER’S SPECIAL CONDITION", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "03"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INVALID MERCHANT", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "05"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "DECLINED", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "12"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INVALID TRANSACTION", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "13"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INVALID AMOUNT", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "14"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INVALID CARD NUMBER", "CHECK CARD#")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "19"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "RE-ENTER TRANSACTION", "RESUBMIT")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "25"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "UNABLE TO LOCATE RECORD ON FILE", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "30"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "FORMAT ERROR", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "31"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "BANK NOT SUPPORTED BY SWITCH", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "41"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "LOST CARD", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "43"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "STOLEN CARD PICK UP", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "51"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "NOT SUFFICIENT FUNDS", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "54"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "EXPIRED CARD", "CHECK CARD#")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "55"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INCORRECT PIN", "REENTER PIN")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "58"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "TRANSACTION NOT PERMITTED IN TERMINAL", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "76"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "INVALID PRODUCT CODES", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "77"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "RECONCILE ERROR", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "78"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "TRACE# NOT FOUND", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "80"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "BATCH NUMBER NOT FOUND", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "89"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "BAD TERMINAL ID", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "91"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "ISSUER/SWITCH INOPERATIVE", "CALL BANK")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "94"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "DUPLICATE TRANSMISSION", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "95"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "BATCH UPLOAD", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "96"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "SYSTEM MALFUNCTION", "CALL PAYSYS")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        ' "Y1" and "Y3" are separate keys that carry the same description and action. Likewise,
        ' "Z1" and "Z3" below share theirs, so a lookup of either code in a pair returns identical
        ' texts.
        Code = "Y1"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "EMV APPROVED", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "Y3"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "EMV APPROVED", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "Z1"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "EMV DECLINED", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "Z3"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "EMV DECLINED", "NO ACTION")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        ' From here on the codes are letter pairs whose texts are in mixed case, unlike the
        ' upper-case texts above. Callers that compare or display these strings see them exactly
        ' as written.
        Code = "EC"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Card Expired", "Prompt for other Card")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "IC"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Invalid Card Swiped / Card NotSupported", "Prompt for other Card")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "ZE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Zero Amount Settlement/No transaction", "Already Settled")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "BU"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Batch Not found during settlement on Host", "FATAL ERROR Call Bank")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "CE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Comms Error or Connection Timeout", "Retry Trans")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "RE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Record error ,Trace# not found during Void C201 Or Sale Comp. C220", "Check Trace#")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "HE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Host number Error applicable where msg includes host number field.", "Check Host#")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "LE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Line Error ,No phone line.", "Check Phone Line")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "FE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "File error, empty", "No trans. To void")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        ' The action text ends with a trailing space ("Check Card# "), so it differs from the
        ' "CHECK CARD#" action used for codes "14" and "54".
        Code = "WC"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Card Number Not Matched", "Check Card# ")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        ' The action is an empty string rather than Nothing, so code that shows the action for
        ' "TA" (and for "VB" below) gets blank text instead of a null reference.
        Code = "TA"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Transaction Aborted", "")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "AE"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Amount not matched during Void and Adjust", "Check the amount.")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        Code = "VB"
        Value = New Paysys_X990_ISO8583ResponseCodeInfo(Code, "Transaction already Voided", "")
        ISO8583ResponseCodeDictionary.Add(Code, Value)

        ' The dictionary is returned through the Object-typed local and implicitly converted back
        ' to the declared return type.
        Return ISO8583ResponseCodeDictionary
    End Function

    ''' <summary>
    ''' TryGetValue leaves Result as Nothing when the key is absent. For example, "51" returns the
    ''' entry with "NOT SUFFICIENT FUNDS" and "CALL BANK", while "04", which is not in the table,
    ''' returns Nothing. Callers must check for Nothing before reading the entry. Passing Nothing as
    ''' the code makes the dictionary throw ArgumentNullException instead of returning Nothing.
    ''' </summary>
    Public Function GetResponseCodeInfo(code As String) As Paysys_X990_ISO8583ResponseCodeInfo
        Dim Result As Paysys_X990_ISO8583ResponseCodeInfo = Nothing
        Dim IsInDictionary As Boolean
        ' The method's answer comes only from Result, so a missing code is signalled by Nothing
        ' rather than by the Boolean.
        IsInDictionary = _ISO8583ResponseCodeDictionary.TryGetValue(code, Result)
        Return Result
    End Function

End Class
