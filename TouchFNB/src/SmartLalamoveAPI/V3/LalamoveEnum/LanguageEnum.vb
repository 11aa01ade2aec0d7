' Lalamove language codes en_MY and ms_MY, numbered 1 and 2 after NONE.
Namespace SmartLalamoveAPI.V3.LalamoveEnum
Public Enum LanguageEnum
    NONE = 0
    en_MY = 1
    ms_MY = 2
End Enum
End Namespace
