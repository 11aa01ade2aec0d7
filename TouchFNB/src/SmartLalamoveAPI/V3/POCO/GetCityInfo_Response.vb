' Mirrors the city-info JSON response for deserialization: data is an array of entries, each with
' a locode, name and list of services, and each service carries its size, load, special requests
' and delivery item specification.
Namespace SmartLalamoveAPI.V3.POCO
	Public Class GetCityInfo_Response

		Public Property data() As DataResponse()

		Public Class DataResponse

			Public Property locode() As String

			Public Property name() As String

			Public Property services() As Service()

		End Class

		Public Class Service

			Public Property key() As String

			Public Property description() As String

			Public Property dimensions() As Dimensions

			Public Property load() As Load

			Public Property specialRequests() As Specialrequest()

			Public Property deliveryItemSpecification() As Deliveryitemspecification

		End Class

		''' <summary>
		''' Each dimension is its own value-and-unit pair; values are kept as strings, so any
		''' numeric comparison must parse them first.
		''' </summary>
		Public Class Dimensions

			Public Property length() As Length

			Public Property width() As Width

			Public Property height() As Height

		End Class

		Public Class Length

			Public Property value() As String

			Public Property unit() As String

		End Class

		Public Class Width

			Public Property value() As String

			Public Property unit() As String

		End Class

		Public Class Height

			Public Property value() As String

			Public Property unit() As String

		End Class

		Public Class Load

			Public Property value() As String

			Public Property unit() As String

		End Class

		''' <summary>
		''' Only quantity is a single string; weight, categories and handlingInstructions arrive as
		''' string arrays.
		''' </summary>
		Public Class Deliveryitemspecification

			Public Property quantity() As String

			Public Property weight() As String()

			Public Property categories() As String()

			Public Property handlingInstructions() As String()

		End Class

		Public Class Specialrequest

			Public Property name() As String

			Public Property description() As String

		End Class

	End Class

End Namespace
