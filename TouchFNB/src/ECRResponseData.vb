Imports Newtonsoft.Json

Public Class ECRResponseData
    Public Property ReadData As String
    Public Property StatusCode As Integer
    Public Property StatusRemark As String

    ''' <summary>
    ''' Returns JSON with the card number masked. A reply shorter than 23 characters has whatever follows position 4 masked.
    ''' </summary>
    Public Function GetLogMessage() As String
        Dim readData As String = Me.ReadData
        If String.IsNullOrEmpty(readData) Then Return String.Empty

        Dim cardno As String = If(readData.Length > 4, readData.Substring(4, Math.Min(19, readData.Length - 4)), String.Empty)
        Dim totalCharCount As Integer = cardno.Length
        ' Pads the 13-character tag to the card field's length, giving
        ' "CARDNOREMOVEDXXXXXX" for a full 19-character field.
        Dim FINAL_CARDNo As String = (("CARDNOREMOVED").PadRight(totalCharCount, "X"c))

        ' Replaces every occurrence of that text, and the masked copy leaves this object
        ' unchanged.
        If cardno.Length > 0 Then readData = readData.Replace(cardno, FINAL_CARDNo)
        Dim logResponseData As ECRResponseData = New ECRResponseData With {
            .ReadData = readData,
            .StatusCode = Me.StatusCode,
            .StatusRemark = Me.StatusRemark
        }
        Return JsonConvert.SerializeObject(logResponseData)

    End Function
End Class
