''' <summary>
''' Contract that loads the iPay88 settings and also exposes them through SettingValue.
''' </summary>
Public Interface IiPay88Setting
    Property SettingValue As iPay88SettingPOCO

    Function LoadSetting() As iPay88SettingPOCO

End Interface
