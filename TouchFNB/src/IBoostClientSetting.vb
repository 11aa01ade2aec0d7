''' <summary>
''' Contract that loads the Boost client settings and also exposes them through SettingValue.
''' </summary>
Public Interface IBoostClientSetting
    Property SettingValue As BoostClientSettingPOCO
    Function LoadSetting() As BoostClientSettingPOCO
End Interface
