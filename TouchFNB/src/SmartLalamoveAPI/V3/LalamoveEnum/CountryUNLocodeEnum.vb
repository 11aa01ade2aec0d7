' Lalamove country codes, holding MY as the only member besides NONE at 0.
Namespace SmartLalamoveAPI.V3.LalamoveEnum
Public Enum CountryUNLocodeEnum
    NONE = 0
    MY = 1
End Enum
End Namespace
