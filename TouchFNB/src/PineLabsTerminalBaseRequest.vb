''' <summary>What all Pine Labs terminal requests and replies share: the fields of the data body are comma-separated text.</summary>
Public Class PineLabsTerminalBaseRequest
    Public Const FieldSeperator As String = ","
End Class
