Imports System.IO.Ports

''' <summary>
''' Serial link to the GHL card terminal. Hex mode writes "02 0A 03"-style text as bytes and keeps
''' what comes back as spaced hex text in ReceivedMessage; text mode sends and keeps plain text.
''' </summary>
Public Class CommManager
    Public Enum TransmissionType
        Text
        Hex
    End Enum

    Public Enum MessageType
        Incoming
        Outgoing
        Normal
        Warning
        [Error]
    End Enum

    Public Property Message As String
    ''' <summary>
    ''' Hex is the default, so WriteData treats its text as hex until this is switched to Text.
    ''' </summary>
    Public Property CurrentTransmissionType As TransmissionType = TransmissionType.Hex
    Public Property Type As MessageType = MessageType.Normal
    ''' <summary>
    ''' Each DataReceived event appends to this, and nothing in this class clears it. The caller
    ''' resets it to String.Empty between exchanges.
    ''' </summary>
    Public Property ReceivedMessage As String = String.Empty

    ''' <summary>
    ''' WithEvents lets comPort_DataReceived handle the port's event, which SerialPort raises on a
    ''' worker thread rather than the UI thread.
    ''' </summary>
    Private WithEvents comPort As New SerialPort()
    Private ReadOnly _display As RichTextBox

    ''' <summary>A setting left blank or unreadable keeps the port's default (COM1, 9600, None, One, 8).</summary>
    Public Sub New(baudRate As String, parity As String, stopBits As String, dataBits As String, portName As String, display As RichTextBox)
        Dim iValue As Integer
        If Integer.TryParse(baudRate, iValue) Then comPort.BaudRate = iValue
        If Integer.TryParse(dataBits, iValue) Then comPort.DataBits = iValue
        Dim eParity As Parity
        ' The match ignores case, so "even" gives Parity.Even. Enum.TryParse also accepts a number
        ' such as "2".
        If [Enum].TryParse(parity, True, eParity) Then comPort.Parity = eParity
        Dim eStopBits As StopBits
        ' StopBits.None is skipped because SerialPort throws when it is assigned.
        If [Enum].TryParse(stopBits, True, eStopBits) AndAlso eStopBits <> IO.Ports.StopBits.None Then comPort.StopBits = eStopBits
        If Not String.IsNullOrEmpty(portName) Then comPort.PortName = portName
        _display = display
    End Sub

    Public Function OpenPort() As Boolean
        Try
            ' A port that is already open also counts as success.
            If Not comPort.IsOpen Then comPort.Open()
            Return True
        Catch ex As Exception
            Show(ex.Message)
            Return False
        End Try
    End Function

    Public Sub ClosePort()
        If comPort.IsOpen Then comPort.Close()
    End Sub

    Public Sub WriteData(msg As String)
        ' WriteData opens the port itself, and unlike OpenPort it lets an open failure reach the
        ' caller.
        If Not comPort.IsOpen Then comPort.Open()
        If CurrentTransmissionType = TransmissionType.Hex Then
            Dim bytes As Byte() = HexEncoding.GetBytes(msg, 0)
            comPort.Write(bytes, 0, bytes.Length)
        Else
            comPort.Write(msg)
        End If
        ' This echoes the outgoing text to the display, not the reply.
        Show(msg)
    End Sub

    Private Sub comPort_DataReceived(sender As Object, e As SerialDataReceivedEventArgs) Handles comPort.DataReceived
        If CurrentTransmissionType = TransmissionType.Hex Then
            ' Only the bytes already buffered are read. Bytes 0x02 and 0x0A become "02-0A" from
            ' BitConverter, then "02 0A " after the replace and trailing space. The trailing space
            ' keeps later chunks separated.
            Dim buffer(comPort.BytesToRead - 1) As Byte
            comPort.Read(buffer, 0, buffer.Length)
            ReceivedMessage &= BitConverter.ToString(buffer).Replace("-", " ") & " "
        Else
            ReceivedMessage &= comPort.ReadExisting()
        End If
    End Sub

    Private Sub Show(msg As String)
        If _display Is Nothing Then Exit Sub
        ' BeginInvoke queues Show on the UI thread without waiting. There InvokeRequired is False,
        ' so the text is appended.
        If _display.InvokeRequired Then
            _display.BeginInvoke(New Action(Of String)(AddressOf Show), msg)
        Else
            _display.AppendText(msg & Environment.NewLine)
        End If
    End Sub
End Class
