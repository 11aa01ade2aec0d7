' Turns a raw terminal reply string into an ECR_Sale_Response by reading fixed-position fields,
' with the layout chosen by the reply's first four characters. CreateSaleResponseByECRResponseData
' is the entry point. It hands non-empty replies to GetSaleResponseByReadData, which slices the
' string by offset and, for card sales, passes any trailing block to ParseTLV. Fields run back to
' back, so each field starts where the previous one ends, and a reply shorter than a field needs
' makes Substring throw. GetInstance lazily keeps one shared factory, though the public
' constructor still allows other instances.
Imports System.Text

Public Class ECR_Sale_Response_Factory

    Private Shared _instance As ECR_Sale_Response_Factory

    Public Sub New()
    End Sub


    ''' <summary>
    ''' Creates the shared instance on the first call and returns that same object on every later
    ''' call.
    ''' </summary>
    Public Shared Function GetInstance() As ECR_Sale_Response_Factory
        If _instance Is Nothing Then
            _instance = New ECR_Sale_Response_Factory
        End If
        Return _instance
    End Function

    ''' <summary>
    ''' When the reply is Nothing or its ReadData is empty, the result carries only the raw data.
    ''' Otherwise the parsed result replaces it entirely, and a ReadData shorter than four
    ''' characters throws.
    ''' </summary>
    Public Function CreateSaleResponseByECRResponseData(ecrResponse As ECRResponseData) As ECR_Sale_Response
        Dim saleresponse As New ECR_Sale_Response
        saleresponse.ECRResponseData = ecrResponse

        If Not ecrResponse Is Nothing AndAlso Not ecrResponse.ReadData Is Nothing AndAlso ecrResponse.ReadData.Length > 0 Then
            saleresponse = GetSaleResponseByReadData(ecrResponse)
        End If

        Return saleresponse
    End Function

    Private Function GetSaleResponseByReadData(ecrResponse As ECRResponseData) As ECR_Sale_Response
        Dim ReadData As String = ecrResponse.ReadData
        ' The first four characters pick the layout. ackno is then overwritten with a readable
        ' label that is stored as ResponseMsg.
        Dim ackno As String = ReadData.Substring(0, 4)

        Dim response As ECR_Sale_Response = Nothing
        If ackno = "R200" Then 'Sales Transaction response
            ackno = "SALES"

            ' Card sale fields sit at fixed offsets: 4+19 puts the expiry at 23, 23+4 puts the
            ' status at 27, and so on up to the card type, which ends at 142.
            Dim cardNo As String = ReadData.Substring(4, 19)
            Dim expiryDate As String = ReadData.Substring(23, 4)
            Dim statusCode As String = ReadData.Substring(27, 2)
            Dim approvalCode As String = ReadData.Substring(29, 6)
            Dim RRN As String = ReadData.Substring(35, 12)
            Dim batchNo As String = ReadData.Substring(47, 6)
            Dim transTrace As String = ReadData.Substring(53, 6)
            Dim hostNo As String = ReadData.Substring(59, 2)
            Dim TID As String = ReadData.Substring(61, 8)
            Dim MID As String = ReadData.Substring(69, 15)
            Dim AID As String = ReadData.Substring(84, 14)
            Dim TC As String = ReadData.Substring(98, 16)

            Dim cardholderName As String = ReadData.Substring(114, 26)
            Dim cardType As String = ReadData.Substring(140, 2)

            ' True only when AID, TC, cardholder name and card type are all blank. This decides
            ' whether three ID fields follow at 142 before the TLV block.
            Dim bIsClearData As Boolean = False
            If AID.Trim = "" And TC.Trim = "" And cardholderName.Trim = "" And cardType.Trim = "" Then
                bIsClearData = True
            End If


            ' Start of the optional tail; it stays at 142 unless the three IDs are read.
            Dim nCurrentStringIndex As Integer = 142
            Dim MAHTrxID As String = String.Empty
            Dim AppTrxID As String = String.Empty
            Dim CustomerID As String = String.Empty
            Dim AdditionalDataArray As List(Of Tuple(Of String, Integer, String)) = New List(Of Tuple(Of String, Integer, String))

            ' The tail is read only for status "00" with a reply longer than 142 characters.
            ' Otherwise the IDs stay empty and AdditionalData stays an empty list.
            If statusCode = "00" And ecrResponse.ReadData.Length > 142 Then
                If bIsClearData Then
                    ' Three IDs of 32, 64 and 32 characters fill positions 142 to 270, so the TLV
                    ' block then starts at 270. Such a reply must be at least 270 long.
                    MAHTrxID = ReadData.Substring(142, 32)
                    AppTrxID = ReadData.Substring(174, 64)
                    CustomerID = ReadData.Substring(238, 32)
                    nCurrentStringIndex = 270
                End If

                ' Anything past the current index is treated as a TLV block. A reply that ends
                ' exactly at the index gets no additional data.
                If ecrResponse.ReadData.Length > nCurrentStringIndex Then
                    AdditionalDataArray = ParseTLV(ReadData.Substring(nCurrentStringIndex))
                End If
            End If

            response = New ECR_Sale_Response With {.ECRResponseData = ecrResponse, .ResponseMsg = ackno, .AID = AID, .ApprovalCode = approvalCode, .AppTrxID = AppTrxID, .BatchNumber = batchNo, .CardholderName = cardholderName, .CardNo = cardNo, .CardType = cardType, .ExpiryDate = expiryDate, .HostNo = hostNo, .MAHTrxID = MAHTrxID, .Mid = MID, .RRN = RRN, .StatusCode = statusCode, .TC = TC, .TID = TID, .TransactionTrace = transTrace, .CustomerID = CustomerID, .AdditionalData = AdditionalDataArray}

        ElseIf ackno = "G200" Then 'GHL QR Sale Response
            ackno = "GHLQRSALE"
            ' The status comes right after the prefix at 4, and fixed widths then run up to the
            ' product brand, which ends at 163.
            Dim statusCode As String = ReadData.Substring(4, 2)
            Dim transactionTrace As String = ReadData.Substring(6, 6)
            Dim batchNo As String = ReadData.Substring(12, 6)
            Dim hostNo As String = ReadData.Substring(18, 2)
            Dim TID As String = ReadData.Substring(20, 8)
            Dim MID As String = ReadData.Substring(28, 15)
            Dim MAHTrxID As String = ReadData.Substring(43, 40)
            Dim AppTrxID As String = ReadData.Substring(83, 40)
            Dim ProductBrand As String = ReadData.Substring(123, 40)

            Dim TotalRMB As String = String.Empty
            Dim ExhangeRate As String = String.Empty
            ' Total RMB and exchange rate are optional. A reply of 163 characters or fewer leaves
            ' them empty.
            If ecrResponse.ReadData.Length > 163 Then
                ' Each optional value is 16 characters wide, so a reply that has them must be at
                ' least 195 long. A length between 164 and 194 makes Substring throw.
                TotalRMB = ReadData.Substring(163, 16)
                ExhangeRate = ReadData.Substring(179, 16)

            End If
            response = New ECR_Sale_Response With {.ECRResponseData = ecrResponse, .ResponseMsg = ackno, .StatusCode = statusCode, .TransactionTrace = transactionTrace, .BatchNumber = batchNo, .HostNo = hostNo, .TID = TID, .Mid = MID, .MAHTrxID = MAHTrxID, .AppTrxID = AppTrxID, .ProductBrand = ProductBrand, .TotalRMB = TotalRMB, .ExhangeRate = ExhangeRate}

        ElseIf ackno = "Q200" Then 'MBB QR Sale Response
            ackno = "MBBQRSALE"
            ' Fixed-width fields run from 4 to 127, with a 32-character free field between status
            ' and trace. A variable-length ID starts at 127.
            Dim statusCode As String = ReadData.Substring(4, 2)
            Dim freeField1 As String = ReadData.Substring(6, 32)
            Dim transactionTrace As String = ReadData.Substring(38, 6)
            Dim batchNo As String = ReadData.Substring(44, 6)
            Dim hostNo As String = ReadData.Substring(50, 2)
            Dim TID As String = ReadData.Substring(52, 8)
            Dim MID As String = ReadData.Substring(60, 15)
            Dim AID As String = ReadData.Substring(75, 8)
            Dim Currency As String = ReadData.Substring(83, 3)
            Dim TotalAmount As String = ReadData.Substring(86, 12)
            Dim CashFeeType As String = ReadData.Substring(98, 3)
            Dim CashFee As String = ReadData.Substring(101, 12)
            Dim OrderNo As String = ReadData.Substring(113, 14)
            ' A 4-digit length sits at 127; CInt throws if it is not numeric.
            Dim freeField2Length As Integer = CInt(ReadData.Substring(127, 4))
            ' The stored ID keeps its 4-digit prefix. For "0010" it spans 14 characters from 127,
            ' and the next field starts at 131+10=141.
            Dim MBBTransactionID As String = ReadData.Substring(127, 4 + freeField2Length)
            Dim currentIndex As Integer = 131 + freeField2Length

            ' End time (14), user account (128) and card type description (100) follow back to
            ' back, so 242 characters must remain after the ID.
            Dim EndTime As String = ReadData.Substring(currentIndex, 14)
            currentIndex = currentIndex + 14
            Dim UserAccount As String = ReadData.Substring(currentIndex, 128)
            currentIndex = currentIndex + 128
            Dim CardTypeDesc As String = ReadData.Substring(currentIndex, 100)

            response = New ECR_Sale_Response With {.ECRResponseData = ecrResponse, .ResponseMsg = ackno, .StatusCode = statusCode, .TransactionTrace = transactionTrace, .BatchNumber = batchNo, .HostNo = hostNo, .TID = TID, .Mid = MID, .AID = AID, .Currency = Currency, .TotalAmount = TotalAmount, .CashFeeType = CashFeeType, .CashFee = CashFee, .OrderNo = OrderNo, .MBBTransactionID = MBBTransactionID, .EndTime = EndTime, .UserAccount = UserAccount, .CardTypeDesc = CardTypeDesc}
        ElseIf ackno = "X200" Then 'HLB QR Sale Response
            ackno = "HLBQRSALE"
            Dim statusCode As String = ReadData.Substring(4, 2)
            Dim transactionTrace As String = ReadData.Substring(6, 6)
            Dim batchNo As String = ReadData.Substring(12, 6)
            Dim hostNo As String = ReadData.Substring(18, 2)
            ' TID is 11 characters wide here, unlike the 8 used by the other layouts.
            Dim TID As String = ReadData.Substring(20, 11)
            Dim MID As String = ReadData.Substring(31, 15)
            Dim WalletType As String = ReadData.Substring(46, 2)
            Dim AID As String = ReadData.Substring(48, 14)

            Dim nLen As Integer
            ' Four fields follow, each written as a 3-digit length and then that many characters.
            ' For example, "005ABCDE" yields "ABCDE" and moves the index by 3+5=8. A non-numeric
            ' length makes CInt throw.
            Dim nCurrentStringIndex As Integer = 62
            nLen = CInt(ReadData.Substring(nCurrentStringIndex, 3))
            nCurrentStringIndex = nCurrentStringIndex + 3

            Dim GTXReferenceID As String = ReadData.Substring(nCurrentStringIndex, nLen)
            nCurrentStringIndex = nCurrentStringIndex + nLen

            nLen = CInt(ReadData.Substring(nCurrentStringIndex, 3))
            nCurrentStringIndex = nCurrentStringIndex + 3
            Dim GTXTransactionID As String = ReadData.Substring(nCurrentStringIndex, nLen)
            nCurrentStringIndex = nCurrentStringIndex + nLen

            nLen = CInt(ReadData.Substring(nCurrentStringIndex, 3))
            nCurrentStringIndex = nCurrentStringIndex + 3
            Dim WalletTransactionID As String = ReadData.Substring(nCurrentStringIndex, nLen)
            nCurrentStringIndex = nCurrentStringIndex + nLen

            nLen = CInt(ReadData.Substring(nCurrentStringIndex, 3))
            nCurrentStringIndex = nCurrentStringIndex + 3
            ' The index is not advanced after the last field, so any characters after it are
            ' ignored.
            Dim CustomerName As String = ReadData.Substring(nCurrentStringIndex, nLen)

            response = New ECR_Sale_Response With {.ECRResponseData = ecrResponse, .ResponseMsg = ackno, .StatusCode = statusCode, .TransactionTrace = transactionTrace, .BatchNumber = batchNo, .HostNo = hostNo, .TID = TID, .Mid = MID, .WalletType = WalletType, .AID = AID, .GTXReferenceID = GTXReferenceID, .GTXTransactionID = GTXTransactionID, .WalletTransactionID = WalletTransactionID, .CustomerName = CustomerName}
        End If

        ' Nothing when the prefix matched none of the four layouts, so callers must handle a
        ' Nothing result.
        Return response
    End Function

    'Tuple (string for TLV type/ASCII code, integer for TLV length, string for TLV value).
    'String TypeofTag, int32 LenOfDataValue, string DataValue
    Public Function ParseTLV(data As String) As List(Of Tuple(Of String, Integer, String))
        'First 3 Digit Length Of Data.
        Dim len As Integer = data.Substring(0, 3)
        'Char After 3 Character.
        Dim totalData As String = data.Substring(3, len)
        ' Example: "011TAG105HELLO" gives a block length of 11 and the block "TAG105HELLO", which
        ' yields one entry ("TAG1", 5, "HELLO"). Characters after the block are ignored.
        Dim parsedResult As List(Of Tuple(Of String, Integer, String)) = New List(Of Tuple(Of String, Integer, String))
        ' Despite its name, this value is the tag's width, used both to cut the tag and to find
        ' where the length starts.
        Dim tagStartIndex As Integer = 4 'T-Tag has a fixed 4 character length
        Dim tagLenLen As Integer = 2 'L-Length has a fixed 2 digit
        Dim remainingDataLength As Integer = len
        Dim remainingData As String = totalData
        ' Each pass consumes 4+2+value-length characters, and the loop ends once the declared
        ' block length is used up. A block length of 0 returns an empty list, and a declared
        ' length longer than the data makes Substring throw.
        While remainingDataLength > 0
            Dim tag As String = remainingData.Substring(0, tagStartIndex)
            ' The 2-digit length converts implicitly from String to Integer, so a non-numeric
            ' length throws at runtime.
            Dim tagValueLen As Integer = remainingData.Substring(0 + tagStartIndex, tagLenLen) 'Find length 
            Dim tagValue As String = remainingData.Substring(0 + tagStartIndex + tagLenLen, tagValueLen)
            remainingDataLength = remainingDataLength - tagStartIndex - tagLenLen - tagValue.Length
            remainingData = remainingData.Substring(0 + tagStartIndex + tagLenLen + tagValue.Length)
            parsedResult.Add(New Tuple(Of String, Integer, String)(tag, tagValueLen, tagValue))
        End While

        Return parsedResult
    End Function

End Class
