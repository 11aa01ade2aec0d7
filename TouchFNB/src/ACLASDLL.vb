' Wraps a native scale library, with declarations for opening a port, reading and setting weight,
' zero, tare, protocol and USB device choice, and callback registration. Open, Close and
' GetWeightEx go through shared wrappers that turn a missing library into False, while the rest
' call the library directly. ParseQty pulls the quantity out of a comma-separated weight reply.
Imports System.Runtime.InteropServices.CharSet
Imports System.Runtime.InteropServices.CallingConvention

Class ACLASDLL
    Private Declare Ansi Function NativeOpen Lib "SensorDll.dll" Alias "__Open" (ByVal CommName As String, ByVal BaudRate As Integer) As Boolean
    Private Declare Function NativeClose Lib "SensorDll.dll" Alias "__Close" () As Boolean
    ''' <summary>
    ''' Unlike the three wrapped calls, this and the other direct declarations raise
    ''' DllNotFoundException when the library cannot be loaded.
    ''' </summary>
    Declare Function __GetWeight Lib "SensorDll.dll" () As String
    Private Declare Function NativeGetWeightEx Lib "SensorDll.dll" Alias "__GetWeightEx" (ByRef ret As Text.StringBuilder) As Boolean
    Declare Function __Weight Lib "SensorDll.dll" (ByVal Id As String) As Boolean
    Declare Function __SetUnitValue Lib "SensorDll.dll" (ByVal value As UInt16, ByVal Id As String) As Boolean
    Declare Function __Zero Lib "SensorDll.dll" (ByVal Id As String) As Boolean
    Declare Function __Tare Lib "SensorDll.dll" (ByVal Id As String) As Boolean
    Declare Sub __SetCallBackFunc Lib "SensorDll.dll" (ByVal funcId As String, ByVal funcInfo As [Delegate])
    Declare Function __ChangeProtocol Lib "SensorDll.dll" (ByVal value As UInt16) As Boolean
    Declare Function __EnumUsbDeviceStr Lib "SensorDll.dll" (ByRef devs As Text.StringBuilder) As Boolean
    Declare Function __SetCommMode Lib "SensorDll.dll" (ByVal iMode As UInt16) As Boolean
    Declare Function __SetUsbDeviceStr Lib "SensorDll.dll" (ByVal sDev As String) As Boolean

    Declare Function GetWeight Lib "SensorDll.dll" () As String

    ' The scale calls the program makes answer False when the scale library is missing (Mono on
    ' Linux), as for a scale that does not answer.
    Shared Function __Open(ByVal CommName As String, ByVal BaudRate As Integer) As Boolean
        Try
            Return NativeOpen(CommName, BaudRate)
        Catch ex As DllNotFoundException
            Return False
        End Try
    End Function

    Shared Function __Close() As Boolean
        Try
            Return NativeClose()
        Catch ex As DllNotFoundException
            Return False
        End Try
    End Function

    Shared Function __GetWeightEx(ByRef ret As Text.StringBuilder) As Boolean
        Try
            Return NativeGetWeightEx(ret)
        Catch ex As DllNotFoundException
            Return False
        End Try
    End Function


    '声明回调函数

    Delegate Sub IS1Info(ByVal status As String, ByVal sign As String, ByVal Weight As String, ByVal fUnit As String, ByVal flag As Integer)
    Delegate Sub SensorInfo(ByVal NetWeight As Double, ByVal Tare As Double, ByVal Grossweight As Double, ByVal Mode As Integer, ByVal DecimalDigit As Integer, ByVal UnitChar As Integer, ByVal OldAd As Integer, ByVal FilterAd As Integer, ByVal ZeroAd As Integer, ByVal WeightAd As Integer, ByVal flag As Integer)


    ''' <summary>
    ''' Returns the text between the second and third commas as a Decimal, e.g. "A,B,1.250,kg" gives
    ''' 1.250. With fewer than three commas the loop ends without assigning, so the result is 0.
    ''' </summary>
    Shared Function ParseQty(ByVal sResult As String) As Decimal
        Dim dQty As Decimal
        Dim iCommaCount As Integer = 0
        Dim sQtyField As String = ""
        For i As Integer = 0 To sResult.Length - 1
            If sResult(i) = "," Then
                iCommaCount = iCommaCount + 1
            End If
            ' Commas are skipped, so only the characters after the second comma are collected.
            If iCommaCount = 2 And sResult(i) <> "," Then
                sQtyField = sQtyField + sResult(i)
            End If
            If iCommaCount = 3 Then
                ' VB's implicit String-to-Decimal conversion applies here, so the current culture
                ' decides the decimal separator and a blank or non-numeric field raises
                ' InvalidCastException.
                dQty = sQtyField
                Exit For
            End If
        Next
        ParseQty = dQty
    End Function
End Class
