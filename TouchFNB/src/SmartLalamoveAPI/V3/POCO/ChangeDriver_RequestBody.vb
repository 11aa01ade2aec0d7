' Request body shaped as data.reason; the constructor always fills data, so it is never serialized
' as null.
Namespace SmartLalamoveAPI.V3.POCO
	Public Class ChangeDriver_RequestBody

		Public Property data() As DataRequest

		Public Sub New(ByVal reason As LalamoveEnum.ChangeDriverReasonEnum)
			data = New DataRequest
			data.reason = reason
		End Sub

		Public Class DataRequest

			''' <summary>
			''' Writes the reason as its enum name rather than its number.
			''' </summary>
			<Newtonsoft.Json.JsonConverterAttribute(GetType(Newtonsoft.Json.Converters.StringEnumConverter))>
			Public Property reason As LalamoveEnum.ChangeDriverReasonEnum

			Public Sub New()
			End Sub

		End Class

	End Class
End Namespace
