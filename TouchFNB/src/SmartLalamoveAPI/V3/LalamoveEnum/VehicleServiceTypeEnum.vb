' Lalamove vehicle service types numbered 1 to 6 after NONE, from MOTORCYCLE up to TRUCK550.
Namespace SmartLalamoveAPI.V3.LalamoveEnum
Public Enum VehicleServiceTypeEnum
    NONE = 0
    MOTORCYCLE = 1
    CAR = 2
    VAN = 3
    FOURXFOUR = 4 '4 x 4
    TRUCK330 = 5 'truck330
    TRUCK550 = 6 'truck550
End Enum
End Namespace
