''' <summary>
''' Maps the two-digit card type text, such as the CardType field of a sale reply, to
''' PaySysCardTypeEnum, and any unmatched value, including Nothing, gives NONE. GetNameByEnum
''' returns the member name with underscores turned into spaces, so DEBIT_BANKKARD becomes "DEBIT
''' BANKKARD".
''' </summary>
Public Class PaySysCardTypeEnumHelper
	Public Function GetEnumByString(CardTypeNo As String) As PaySysCardTypeEnum
		Select Case CardTypeNo
			Case "01"
				Return PaySysCardTypeEnum.UPI
			Case "04"
				Return PaySysCardTypeEnum.VISA
			Case "05"
				Return PaySysCardTypeEnum.MASTER
			Case "06"
				Return PaySysCardTypeEnum.DINERS
			Case "07"
				Return PaySysCardTypeEnum.AMEX
			Case "08"
				Return PaySysCardTypeEnum.DEBIT_BANKKARD
			Case "10"
				Return PaySysCardTypeEnum.GENTING_CARD
			Case "11"
				Return PaySysCardTypeEnum.JCB
			Case Else
				Return PaySysCardTypeEnum.NONE
		End Select

	End Function

	Public Function GetNameByEnum(PaysysCardType As PaySysCardTypeEnum) As String
		Dim str = [Enum].GetName(GetType(PaySysCardTypeEnum), PaysysCardType)
		str = str.Replace("_"c, " "c)

		Return str
	End Function
End Class
