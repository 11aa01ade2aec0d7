Namespace SmartLalamoveAPI.V3.LalamoveEnum
	Public Module Country_UN_LOCODE_EnumHelper
		''' <summary>
		''' Get the String Value
		''' </summary>
		''' <param name="locode_enum"></param>
		''' <returns></returns>
		Public Function GetUNLocodeStringValue(ByVal locode_enum As Country_UN_LOCODE_Enum) As String

			' Returns Nothing for a value that has no named member.
			Return System.Enum.GetName((locode_enum).GetType, locode_enum)

		End Function

		''' <summary>
		''' Parses the string to enum
		''' </summary>
		''' <param name="enumString">string</param>
		Public Function ParseStringToEnum(ByVal enumString As String) As Country_UN_LOCODE_Enum
			Dim enum_val As Country_UN_LOCODE_Enum = Country_UN_LOCODE_Enum.NONE

			' Matching ignores case, and numeric strings parse even with no matching member. On
			' failure, TryParse writes the enum's zero value into enum_val.
			If System.Enum.TryParse(enumString, True, enum_val) Then
			End If

			Return enum_val

		End Function

		''' <summary>
		''' Get City Locode 
		''' </summary>
		''' <param name="locode_enum"></param>
		''' <returns></returns>
		Public Function GetCityLocode(ByVal locode_enum As Country_UN_LOCODE_Enum) As String

			' Every underscore becomes a space, so a member A_B gives "A B".
			Return locode_enum.ToString().Replace("_", " ")

		End Function


	End Module
End Namespace
