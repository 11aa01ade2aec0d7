' Decodes card-terminal replies into public result fields, and offers helpers that turn a string
' into bytes and compute a Fletcher-16 checksum. ProcessTouchNGOResponse resets the outcome fields
' and checks the leading code and the status at offset 5. It then either slices card and
' transaction data out of fixed positions or maps the status to a message.
Imports System.Data.SqlClient

Public Class TOUCHNGO
    Public Status As Boolean
    Public Failed As Boolean
    Public Balance As Decimal
    Public CardNumber As String
    Public CardType As String
    Public ApprovalCode As String
    Public ErrorMessage As String
    Public BatchNumber As String
    Public TransactionNumber As String
    Public DocumentNo As String
    Public PaymentCode As String
    Public TerminalID As String
    Public TransactionAmount As Decimal
    Public TransactionType As String
    Public Function StringToByteArray(hexString As String, length As Integer) As Byte()
        ' Encodes the text as UTF-16 little-endian, two bytes per character, so "AB" becomes 65,
        ' 0, 66, 0; the characters are not read as hex digits.
        Return System.Text.Encoding.Unicode.GetBytes(hexString)

    End Function

    Public Function Fletcher16(buffer As Byte(), length As Short) As UInt16

        ' Only the first length bytes are summed. Mod 255 keeps both sums in 0..254, so sum2 << 8
        ' fits in UInt16, with sum2 in the high byte and sum1 in the low byte. Example: bytes {1,
        ' 2} give sum1 1 then 3 and sum2 1 then 4, returning 4 * 256 + 3 = 1027.
        Dim sum1 As UInt16 = 0
        Dim sum2 As UInt16 = 0
        Dim index As UInt16

        For index = 0 To length - 1 Step 1
            sum1 = (sum1 + buffer(index)) Mod 255
            sum2 = (sum2 + sum1) Mod 255
        Next

        Return (sum2 << 8) Xor sum1

    End Function

    Public Sub ProcessTouchNGOResponse(response As String)
        ' CardType, BatchNumber and TransactionNumber are not reset here, so after a failed or
        ' unrecognised reply they still hold the previous call's values.
        Status = False
        Balance = 0
        CardNumber = ""
        ApprovalCode = ""
        ErrorMessage = ""
        Failed = False
        Try
            ' Only a leading "01" is decoded; any other code leaves Status and Failed both False,
            ' with no message.
            Select Case response.Substring(0, 2)
                Case "01"
                    ' Transaction successful
                    Select Case response.Substring(5, 2)
                        Case "00" ' Success
                            Status = True
                            ' Success fields come from fixed offsets, so the reply must be at
                            ' least 103 characters (97 + 6); a shorter one throws inside the Try.
                            CardNumber = response.Substring(7, 18)
                            CardType = response.Substring(33, 2)
                            ApprovalCode = response.Substring(35, 8)
                            BatchNumber = response.Substring(91, 6)
                            TransactionNumber = response.Substring(97, 6)
                        Case Else
                            Select Case response.Substring(5, 2)
                                Case "01"
                                    ErrorMessage = "Not TNG card"
                                Case "02"
                                    ErrorMessage = "Retail payment not allowed"
                                Case "03"
                                    ErrorMessage = "Invalid issuer flag"
                                Case "04"
                                    ErrorMessage = "Invalid sold flag"
                                Case "05"
                                    ErrorMessage = "Operation not allowed for autoreload card."
                                Case "06"
                                    ErrorMessage = "Card expired."
                                Case "07"
                                    ErrorMessage = "Invalid key version"
                                Case "08"
                                    ErrorMessage = "Invalid card prefix"
                                Case "09"
                                    ErrorMessage = "Invalid luhn number"
                                Case "10"
                                    ErrorMessage = "Read card fail"
                                Case "11"
                                    ErrorMessage = "Card already blacklist"
                                Case "12"
                                    ErrorMessage = "Invalid purse value"
                                Case "13"
                                    ErrorMessage = "Negative purse"
                                Case "14"
                                    ErrorMessage = "Insufficient purse"
                                Case "15"
                                    ErrorMessage = "Invalid card transaction number"
                                Case "16"
                                    ErrorMessage = "Card transaction number reached limit"
                                Case "17"
                                    ErrorMessage = "Expected data not found in card."
                                Case "18"
                                    ErrorMessage = "Card blacklisted"
                                Case "19"
                                    ErrorMessage = "Invalid card issuer"
                                Case "20"
                                    ErrorMessage = "Exceed purse limit"
                                Case "21"
                                    ErrorMessage = "Exceed daily payment limit."
                                Case "22"
                                    ErrorMessage = "Transaction failed, please try again."
                                Case "98"
                                    ErrorMessage = "Card not found"
                                Case "99"
                                    ErrorMessage = "Error. Please Check Device or Login Host."
                                ' A status code not listed leaves ErrorMessage empty but still
                                ' sets Failed.
                                Case Else
                            End Select
                            Failed = True
                            Exit Select
                    End Select
                Case Else
            End Select
        Catch ex As Exception
            ' Any exception, such as a reply too short for an offset being read, is shown to the
            ' user instead of reaching the caller.
            MessageBox.Show(ex.ToString(), "Exception")
        End Try
    End Sub
End Class
