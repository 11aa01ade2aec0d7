''' <summary>
''' Holds a parsed refund reply from the terminal and the factory that builds it from raw reply
''' text. The factory is reached through a shared instance and picks a layout from the reply's first
''' four characters. R203 fills card, host and EMV fields, plus optional IDs and a tag-length-value
''' block read by ParseTLV. G203 and Q203 fill their own fixed and length-prefixed fields, while
''' X203 or any other code returns Nothing. A missing or empty reply gives a response with only the
''' raw data set, and the response class reports success from its status code, builds a masked JSON
''' string for logs and maps A001 and A002 tag values to text.
''' </summary>
Public Class ECR_RefundTransaction_Response
    Implements ISmartPaysysECRResponse

    ''' <summary>
    ''' The raw reply is kept next to the parsed fields, and GetLogMessage clears it in its masked
    ''' copy.
    ''' </summary>
    Public Property ECRResponseData As ECRResponseData Implements ISmartPaysysECRResponse.ECRResponseData

    Public Property ResponseMsg As String
    Public Property CardNo As String
    Public Property ExpiryDate As String
    Public Property StatusCode As String
    Public Property ApprovalCode As String
    Public Property RRN As String
    Public Property TransactionTrace As String
    Public Property BatchNumber As String
    Public Property HostNo As String
    Public Property TID As String
    Public Property Mid As String
    Public Property AID As String
    Public Property TC As String
    Public Property CardholderName As String
    Public Property CardType As String

    ''' <summary>
    ''' GHL PROPERTY
    ''' </summary>
    ''' <remarks></remarks>
    Public Property MAHTrxID As String
    Public Property AppTrxID As String
    Public Property CustomerID As String
    Public Property ProductBrand As String

    ''' <summary>
    ''' Set from G203 replies only. It is an empty string when the reply is 163 characters or
    ''' shorter, and stays Nothing for the other layouts.
    ''' </summary>
    Public Property TotalRMB As String
    Public Property ExhangeRate As String

    Public Property Currency As String

    Public Property TotalAmount As String

    Public Property CashFeeType As String
    Public Property CashFee As String
    Public Property OrderNo As String
    ''' <summary>
    ''' Holds the Q203 additional block together with its four-digit length prefix, not just the
    ''' data after it.
    ''' </summary>
    Public Property MBBTransactionID As String
    Public Property EndTime As String
    Public Property UserAccount As String
    Public Property CardTypeDesc As String

    ''' <summary>
    ''' Each tuple holds a tag, its declared length and its value, as produced by ParseTLV. It is
    ''' filled for R203 replies only.
    ''' </summary>
    Public Property AdditionalData As List(Of Tuple(Of String, Integer, String))

    Public ReadOnly Property IsTransactionSuccess As Boolean
        Get
            ' Only "00" counts as success. Nothing or any other status gives False.
            Return (Me.StatusCode = "00")
        End Get
    End Property

    Public Function GetLogMessage() As String
        'obscure the data
        Dim maskedCopy As ECR_RefundTransaction_Response = CType(Me.MemberwiseClone(), ECR_RefundTransaction_Response)
        maskedCopy.CardNo = "REDACTED"
        maskedCopy.CardholderName = "REDACTED"
        ' The raw reply is dropped from the copy because R203 raw text holds the unmasked card
        ' number at positions 4–22.
        maskedCopy.ECRResponseData = Nothing
        Return Newtonsoft.Json.JsonConvert.SerializeObject(maskedCopy)
    End Function

    ''' <summary>
    ''' An unknown tag, or an unknown value under a known tag, returns an empty string rather than
    ''' throwing.
    ''' </summary>
    Public Function GetAdditionalMessageInfo(sTag As String, sValue As String) As String
        Select Case sTag

            Case "A001"
                Select Case sValue
                    Case "01"
                        Return "PIN VERIFIED"

                    Case "02"
                        Return "NO PIN REQUIRED"

                    Case "03"
                        Return "SIGNATURE REQUIRED"

                    Case "04"
                        Return "NO SIGNATURE REQUIRED"

                    Case "05"
                        Return "PIN BYPASS"

                    Case Else
                        Return ""
                End Select

            Case "A002"
                Select Case sValue

                    Case "CE1"
                        Return "Chip"

                    Case "CE2"
                        Return "Contactless"

                    Case "CE3"
                        Return "Swipe"

                    Case "CE4"
                        Return "Fallback"

                    Case "CE5"
                        Return "Manual"

                    Case "CE6"
                        Return "QR"

                    Case Else
                        Return ""
                End Select

            Case Else
                Return ""

        End Select
    End Function


End Class

Public Class ECR_Refund_Response_Factory

    Private Shared _instance As ECR_Refund_Response_Factory

    ''' <summary>
    ''' Creates the factory on the first call and returns the same instance afterwards. The factory
    ''' keeps no per-reply state.
    ''' </summary>
    Public Shared Function GetInstance() As ECR_Refund_Response_Factory
        If _instance Is Nothing Then
            _instance = New ECR_Refund_Response_Factory()
        End If

        Return _instance
    End Function

    Public Function CreateRefundResponseByECRResponseData(ecrResponse As ECRResponseData) As ECR_RefundTransaction_Response
        Dim RefundResponse As New ECR_RefundTransaction_Response
        RefundResponse.ECRResponseData = ecrResponse
        ' A non-empty reply shorter than four characters throws inside
        ' GetRefundResponseByReadData.
        If ecrResponse IsNot Nothing AndAlso ecrResponse.ReadData IsNot Nothing AndAlso ecrResponse.ReadData.Length > 0 Then
            RefundResponse = GetRefundResponseByReadData(ecrResponse)
        End If
        Return RefundResponse
    End Function

    Private Function GetRefundResponseByReadData(ecrResponse As ECRResponseData) As ECR_RefundTransaction_Response
        Dim sRdData As String = ecrResponse.ReadData
        Dim sResponseCode As String = sRdData.Substring(0, 4)
        ' This stays Nothing for X203 and any unrecognised code, so the caller gets Nothing
        ' instead of the default response.
        Dim eResponse As ECR_RefundTransaction_Response = Nothing
        If sResponseCode = "R203" Then
            sResponseCode = "REFUND"

            ' The fixed R203 fields run from 4 to 141 and need a reply of at least 142 characters.
            Dim sCardNo As String = sRdData.Substring(4, 19)
            Dim sExpiryDate As String = sRdData.Substring(23, 4)
            Dim sStatusCode As String = sRdData.Substring(27, 2)
            Dim sApprovalCode As String = sRdData.Substring(29, 6)
            Dim sRRN As String = sRdData.Substring(35, 12)
            Dim sTransactionTrace As String = sRdData.Substring(47, 6)
            Dim sBatchNumber As String = sRdData.Substring(53, 6)
            Dim sHostNo As String = sRdData.Substring(59, 2)
            Dim sTID As String = sRdData.Substring(61, 8)
            Dim sMID As String = sRdData.Substring(69, 15)
            Dim sAID As String = sRdData.Substring(84, 14)
            Dim sTC As String = sRdData.Substring(98, 16)
            Dim sCardholderName As String = sRdData.Substring(114, 26)
            Dim sCardType As String = sRdData.Substring(140, 2)

            Dim isEMVFieldAvailable As Boolean = False
            ' The flag is True only when AID, TC, cardholder name and card type are all blank. In
            ' that case a 32 + 64 + 32 ID block is read at 142, and the TLV start moves to 270.
            If sAID.Trim = "" And sTC.Trim = "" And sCardholderName.Trim = "" And sCardType.Trim = "" Then isEMVFieldAvailable = True

            Dim startIndex As Integer = 142
            Dim MerchantTrxID As String = String.Empty
            Dim AppTrxID As String = String.Empty
            Dim CustomerID As String = String.Empty
            Dim listAdditionalData As New List(Of Tuple(Of String, Integer, String))
            ' Only approved replies longer than 142 characters are read further; otherwise the IDs
            ' stay empty and AdditionalData is an empty list. For example, an approved
            ' 160-character reply with a non-blank AID sends characters 142 onward to ParseTLV.
            If sStatusCode = "00" And ecrResponse.ReadData.Length > 142 Then
                If isEMVFieldAvailable Then
                    MerchantTrxID = sRdData.Substring(142, 32)
                    AppTrxID = sRdData.Substring(174, 64)
                    CustomerID = sRdData.Substring(238, 32)
                    startIndex = 270
                End If
                ' When nothing follows the ID block, the TLV step is skipped.
                If ecrResponse.ReadData.Length > startIndex Then
                    listAdditionalData = ParseTLV(sRdData.Substring(startIndex))
                End If
            End If

            eResponse = New ECR_RefundTransaction_Response With {
                  .ECRResponseData = ecrResponse,
                  .ResponseMsg = sResponseCode,
                  .AID = sAID,
                  .ApprovalCode = sApprovalCode,
                  .AppTrxID = AppTrxID,
                  .BatchNumber = sBatchNumber,
                  .CardholderName = sCardholderName,
                  .CardNo = sCardNo,
                  .CardType = sCardType,
                  .ExpiryDate = sExpiryDate,
                  .HostNo = sHostNo,
                  .MAHTrxID = MerchantTrxID,
                  .Mid = sMID,
                  .RRN = sRRN,
                  .StatusCode = sStatusCode,
                  .TC = sTC,
                  .TID = sTID,
                  .TransactionTrace = sTransactionTrace,
                  .CustomerID = CustomerID,
                  .AdditionalData = listAdditionalData
              }
        ElseIf sResponseCode = "G203" Then
            sResponseCode = "GHLREFUND"
            ' Fields up to customer ID sit at fixed positions and need a reply of at least 163
            ' characters.
            Dim sStatusCode As String = sRdData.Substring(4, 2)
            Dim sTransactionTrace As String = sRdData.Substring(6, 6)
            Dim sBatchNumber As String = sRdData.Substring(12, 6)
            Dim sHostNo As String = sRdData.Substring(18, 2)
            Dim sTID As String = sRdData.Substring(20, 8)
            Dim sMID As String = sRdData.Substring(28, 15)
            Dim sTransNo As String = sRdData.Substring(43, 40)
            Dim sAppTrxID As String = sRdData.Substring(83, 40)
            Dim sCustomerID As String = sRdData.Substring(123, 40)
            Dim sTotalRMB As String = String.Empty
            Dim sExhangeRate As String = String.Empty
            ' Total RMB and exchange rate are optional. Once the reply is longer than 163, it must
            ' reach 195 characters or Substring throws.
            If ecrResponse.ReadData.Length > 163 Then
                sTotalRMB = sRdData.Substring(163, 16)
                sExhangeRate = sRdData.Substring(179, 16)
            End If

            eResponse = New ECR_RefundTransaction_Response With {
                .ECRResponseData = ecrResponse,
                .ResponseMsg = sResponseCode,
                .StatusCode = sStatusCode,
                .TransactionTrace = sTransactionTrace,
                .BatchNumber = sBatchNumber,
                .HostNo = sHostNo,
                .TID = sTID,
                .Mid = sMID,
                .MAHTrxID = sTransNo,
                .AppTrxID = sAppTrxID,
                .CustomerID = sCustomerID,
                .TotalRMB = sTotalRMB,
                .ExhangeRate = sExhangeRate
            }
        ElseIf sResponseCode = "Q203" Then
            sResponseCode = "MBBREFUND"
            Dim sStatusCode As String = sRdData.Substring(4, 2)
            Dim sTransactionID As String = sRdData.Substring(6, 32)
            Dim sTransactionTrace As String = sRdData.Substring(38, 6)
            Dim sBatchNumber As String = sRdData.Substring(44, 6)
            Dim sHostNo As String = sRdData.Substring(50, 2)
            Dim sTID As String = sRdData.Substring(52, 8)
            Dim sMID As String = sRdData.Substring(60, 15)
            Dim sAID As String = sRdData.Substring(75, 8)
            Dim sCurrency As String = sRdData.Substring(83, 3)
            Dim sTotalAmount As String = sRdData.Substring(86, 12)
            Dim sCashFeeType As String = sRdData.Substring(98, 3)
            Dim sCashFee As String = sRdData.Substring(101, 12)
            Dim sOrderNo As String = sRdData.Substring(113, 14)
            ' Positions 127–130 hold a four-digit decimal length, and CInt throws if they are not
            ' numeric. With "0010", the block spans 14 characters and nextIndex becomes 141. The
            ' end time then takes 141–154, the user account 155–282 and the card type description
            ' 283–382, so the reply needs at least 383 characters.
            Dim lenAdditional As Integer = CInt(sRdData.Substring(127, 4))
            Dim sAdditionalData As String = sRdData.Substring(127, 4 + lenAdditional)
            Dim nextIndex As Integer = 127 + 4 + lenAdditional
            Dim sEndTime As String = sRdData.Substring(nextIndex, 14)
            nextIndex = nextIndex + 14
            Dim sUserAccount As String = sRdData.Substring(nextIndex, 128)
            nextIndex = nextIndex + 128
            Dim sCardTypeDesc As String = sRdData.Substring(nextIndex, 100)
            eResponse = New ECR_RefundTransaction_Response With {
                .ECRResponseData = ecrResponse,
                .ResponseMsg = sResponseCode,
                .StatusCode = sStatusCode,
                .TransactionTrace = sTransactionTrace,
                .BatchNumber = sBatchNumber,
                .HostNo = sHostNo,
                .TID = sTID,
                .Mid = sMID,
                .AID = sAID,
                .Currency = sCurrency,
                .TotalAmount = sTotalAmount,
                .CashFeeType = sCashFeeType,
                .CashFee = sCashFee,
                .OrderNo = sOrderNo,
                .MBBTransactionID = sAdditionalData,
                .EndTime = sEndTime,
                .UserAccount = sUserAccount,
                .CardTypeDesc = sCardTypeDesc
            }
        ElseIf sResponseCode = "X203" Then
            ' X203 sets only the local message text, and eResponse stays Nothing.
            sResponseCode = "HLBREFUND"
        End If
        Return eResponse
    End Function

    ''' <summary>
    ''' The input starts with a three-digit payload length, followed by entries of a 4-character
    ''' tag, a 2-digit length and the value. For example, "008A0010201" gives the payload "A0010201"
    ''' and one tuple ("A001", 2, "01"), which GetAdditionalMessageInfo maps to "PIN VERIFIED".
    ''' </summary>
    Public Function ParseTLV(data As String) As List(Of Tuple(Of String, Integer, String))
        Dim lenAdditional As Integer = CInt(data.Substring(0, 3))
        Dim strData = data.Substring(3, lenAdditional)
        Dim listTLV As New List(Of Tuple(Of String, Integer, String))
        Dim lenTag As Integer = 4
        Dim lenLen As Integer = 2
        Dim strRemaining As String
        Dim tag As String
        Dim len As Integer
        Dim val As String
        strRemaining = strData
        ' Each entry costs 6 characters plus its value length, and the loop stops once the counter
        ' reaches zero or less. A declared value length that runs past the remaining text makes
        ' Substring throw.
        While (lenAdditional > 0)
            tag = strRemaining.Substring(0, lenTag)
            len = CInt(strRemaining.Substring(0 + lenTag, lenLen))
            val = strRemaining.Substring(0 + lenTag + lenLen, len)
            lenAdditional = lenAdditional - lenTag - lenLen - val.Length
            strRemaining = strRemaining.Substring(0 + lenTag + lenLen + val.Length)
            listTLV.Add(New Tuple(Of String, Integer, String)(tag, len, val))
        End While
        Return listTLV
    End Function

End Class
