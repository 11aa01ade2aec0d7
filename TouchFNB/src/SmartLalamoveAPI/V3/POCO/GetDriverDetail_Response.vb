' Mirrors the driver-detail JSON response, with one driver under data.
Namespace SmartLalamoveAPI.V3.POCO
	Public Class GetDriverDetail_Response

		Public Property data() As DataResponse

		Public Class DataResponse

			Public Property driverId() As String

			Public Property name() As String

			Public Property phone() As String

			Public Property plateNumber() As String

			Public Property photo() As String

			Public Property coordinates() As Coordinates

		End Class

		Public Class Coordinates

			''' <summary>
			''' Coordinates stay strings, while updatedAt is a DateTime the JSON deserializer must
			''' convert from its text.
			''' </summary>
			Public Property lat() As String

			Public Property lng() As String

			Public Property updatedAt() As DateTime

		End Class

	End Class
End Namespace
