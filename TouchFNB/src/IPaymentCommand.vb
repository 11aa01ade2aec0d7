''' <summary>
''' Command contract in which a payment action runs through one parameterless execute call.
''' </summary>
Public Interface IPaymentCommand

    Sub execute()

End Interface
