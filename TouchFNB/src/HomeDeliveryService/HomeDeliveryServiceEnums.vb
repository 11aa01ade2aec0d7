Namespace Global.TouchPOSDatabaseModule
    Public Module HomeDeliveryServiceEnums
        ''' <summary>
        ''' Delivery status of an in-house (HDS) order, stored by name in AcHomeDeliveryServiceOrderM.
        ''' The names follow LalamoveDeliveryStatusEnum, with the rider states of an own driver.
        ''' </summary>
        Public Enum HDSDeliveryStatusEnum
            NONE = 0
            ALL = 1
            QUOTED = 2
            QUOTED_PAID = 3
            ASSIGNING_DRIVER = 4
            ON_GOING = 5
            PICKED_UP = 6
            COMPLETED = 7
            CANCELED = 8
            PENDING_RIDER = 9
            ASSIGNING_RIDER = 10
        End Enum
    End Module
End Namespace
