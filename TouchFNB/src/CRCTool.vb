''' <summary>Table-driven CRC over a byte array; CRC16 is the reflected 0x8005 polynomial with a zero start value.</summary>
Public Class CRCTool
    Public Enum CRCCode
        CRC16
    End Enum

    Private ReadOnly table(255) As UInt16

    Public Sub Init(code As CRCCode)
        For i As Integer = 0 To 255
            Dim crc As Integer = i
            For bit As Integer = 0 To 7
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
            Next
            table(i) = CUShort(crc)
        Next
    End Sub

    Public Function crctablefast(data As Byte()) As UInt16
        Dim crc As Integer = 0
        For Each b As Byte In data
            crc = (crc >> 8) Xor table((crc Xor b) And &HFF)
        Next
        Return CUShort(crc)
    End Function
End Class
