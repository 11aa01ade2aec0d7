' Holds one order as a tree of plain properties with no behaviour. The top-level class carries
' identifiers, times and state. Nested classes describe currency, feature flags, line items with
' modifiers, campaigns, promos, price totals, the receiver and ready-time estimates. Every
' object-typed property is created with New and every array property starts as an empty array, so
' a freshly constructed order can be walked without null checks on those members. Anything that
' assigns them later can still set Nothing, and String properties start as Nothing.
Namespace POCO
Public Class grabOrder
	Public Property orderID As String
	Public Property shortOrderNumber As String
	Public Property merchantID As String
	Public Property partnerMerchantID As String
	Public Property paymentType As String
	''' <summary>
	''' Date is a value type, so an unset time reads as Date.MinValue rather than Nothing, and a
	''' null check cannot detect a missing orderTime, submitTime, completeTime or scheduledTime.
	''' </summary>
	Public Property orderTime As Date
	Public Property submitTime As Date
	Public Property completeTime As Date
	Public Property scheduledTime As Date
	Public Property orderState As String


	Public Class CurrencyInfo
		Public Property code As String
		Public Property symbol As String
		Public Property exponent As Integer
	End Class

	Public Property currency As New CurrencyInfo

	Public Class FeatureflagsInfo
		Public Property orderAcceptedType As String
		Public Property orderType As String
		Public Property isMexEditOrder As Boolean
	End Class
	Public Property featureFlags As New FeatureflagsInfo

	''' <summary>
	''' Arrays have a fixed length, so adding an item means assigning a new, larger array rather
	''' than appending to this empty one.
	''' </summary>
	Public Property items As Item() = {}
	Public Class OutOfStockInstruction
		Public Property title As String
		Public Property instructionType As String
		Public Property replacementItemID As String
		Public Property replacementGrabItemID As String
	End Class

	Public Class Modifier
		Public Property id As String
		Public Property price As Integer
		Public Property tax As Integer
		Public Property quantity As Integer
	End Class

	Public Class Item
		Public Property id As String
		Public Property grabItemID As String
		Public Property quantity As Integer
		Public Property price As Integer
		Public Property tax As Integer
		Public Property specifications As String
		''' <summary>
		''' Each Item gets its own OutOfStockInstruction instance, so editing one item's instruction
		''' never changes another item's.
		''' </summary>
		Public Property outOfStockInstruction As New OutOfStockInstruction
		''' <summary>
		''' Modifiers belong to their Item and keep their own price, tax and quantity rather than
		''' being merged into the item's fields.
		''' </summary>
		Public Property modifiers As Modifier() = {}
	End Class
	Public Property campaigns As Campaign() = {}
	Public Class Freeitem
		Public Property id As String
		Public Property name As String
		Public Property quantity As Integer
		Public Property price As Integer
	End Class

	Public Class Campaign
		Public Property id As String
		Public Property name As String
		Public Property campaignNameForMex As String
		Public Property level As String
		Public Property type As String
		Public Property usageCount As Integer
		Public Property mexFundedRatio As Integer
		Public Property deductedAmount As Integer
		Public Property deductedPart As String
		''' <summary>
		''' These are plain strings with no link enforced to the items array, so a matching item may
		''' not exist.
		''' </summary>
		Public Property appliedItemIDs As String() = {}
		Public Property freeItem As New Freeitem
	End Class

	Public Property promos As Promo() = {}
	Public Class Promo
		Public Property code As String
		Public Property description As String
		Public Property name As String
		Public Property promoAmount As Integer
		Public Property mexFundedRatio As Integer
		Public Property mexFundedAmount As Integer
		Public Property targetedPrice As Integer
		Public Property promoAmountInMin As Integer
	End Class
	Public Class PriceInfo
		Public Property subtotal As Integer
		Public Property tax As Integer
		Public Property merchantChargeFee As Integer
		Public Property grabFundPromo As Integer
		Public Property merchantFundPromo As Integer
		Public Property basketPromo As Integer
		Public Property deliveryFee As Integer
		Public Property smallOrderFee As Integer
		Public Property eaterPayment As Integer
		Public Property total As Integer
	End Class

	''' <summary>
	''' All price fields are Integer, so totals hold no fractional part and sums of large amounts
	''' can overflow Int32.
	''' </summary>
	Public Property price As New PriceInfo
	Public Class DineinInfo
		Public Property tableID As String
		Public Property eaterCount As Integer
	End Class
	Public Class Coordinates
		''' <summary>
		''' Single keeps about seven significant digits, so a longitude such as 103.81984 keeps
		''' roughly four to five decimal places.
		''' </summary>
		Public Property latitude As Single
		Public Property longitude As Single
	End Class

	Public Class Address
		Public Property unitNumber As String
		Public Property deliveryInstruction As String
		Public Property poiSource As String
		Public Property poiID As String
		Public Property address As String
		Public Property postcode As String
		Public Property coordinates As New Coordinates
	End Class

	Public Class VirtualContact
		Public Property phoneNumber As String
		Public Property PIN As String
		Public Property expiredAt As String
		Public Property status As String
	End Class

	Public Class ReceiverInfo
		Public Property name As String
		Public Property phones As String
		''' <summary>
		''' The receiver's address and virtualContact are built with the receiver, so
		''' receiver.address.coordinates is reachable on a new order without creating anything.
		''' </summary>
		Public Property address As New Address
		Public Property virtualContact As New VirtualContact
	End Class

	Public Property receiver As New ReceiverInfo
	Public Class OrderReadyEstimationInfo
		Public Property allowChange As Boolean
		''' <summary>
		''' These ready times are also Date values that default to Date.MinValue when not set.
		''' </summary>
		Public Property estimatedOrderReadyTime As Date
		Public Property maxOrderReadyTime As Date
		Public Property newOrderReadyTime As Date
	End Class

	Public Property orderReadyEstimation As New OrderReadyEstimationInfo

	Public Property membershipID As String
End Class
End Namespace
