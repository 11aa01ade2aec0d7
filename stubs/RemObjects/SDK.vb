' Stand-in for the RemObjects SDK: the client channel, binary message, remote service, proxy and
' event sink types that SmartIMSConnectionLib uses, and the HTTP server channel of the
' SmartIMSServer stand-in. The wire format is its own: see BinMessage.
Imports System.IO.Compression
Imports System.Net
Imports System.Reflection

Namespace RemObjects.SDK

    Public Interface IROService
    End Interface

    Public Interface IROService_Async
    End Interface

    Public Interface IROEventSink
    End Interface

    Public Interface IROEventSinkHandlers
        ReadOnly Property Count As Integer
        Default ReadOnly Property Item(index As Integer) As IROEventSink
    End Interface

    <AttributeUsage(AttributeTargets.Interface)>
    Public Class EventSinkAttribute
        Inherits Attribute
        Public Property Name As String
        Public Property InvokerClass As Type
    End Class

    ''' <summary>Base of the generated classes that hand an event message to its handlers.</summary>
    Public MustInherit Class EventSinkInvoker
    End Class

    ''' <summary>A call or its answer: named values written and read in the same order.</summary>
    Public Interface IMessage
        Property ClientID As Guid
        Sub WriteWideString(name As String, value As String)
        Sub WriteAnsiString(name As String, value As String)
        Sub WriteInt32(name As String, value As Integer)
        Sub WriteBoolean(name As String, value As Boolean)
        Sub WriteVariant(name As String, value As Object)
        Function ReadWideString(name As String) As String
        Function ReadAnsiString(name As String) As String
        Function ReadInt32(name As String) As Integer
        Function ReadBoolean(name As String) As Boolean
        Function ReadVariant(name As String) As Object
        ''' <summary>A new empty message with the same client and settings.</summary>
        Function CreateMessage() As IMessage
        Function ToArray() As Byte()
        Sub Load(data As Byte())
    End Interface

    ''' <summary>
    ''' Wire format: one byte (1 = the rest is deflated), the 16-byte client ID, then the values, each
    ''' a type tag and its data. Names are not sent; values are read in the order they were written.
    ''' </summary>
    Public Class BinMessage
        Implements IMessage

        Private Enum Tag As Byte
            Null = 0 : Str = 1 : Int32 = 2 : Int64 = 3 : Bool = 4 : DateTime = 5 : Dbl = 6 : Dec = 7
            Bin = 8 : Xml = 9 : Arr = 10 : Obj = 11
        End Enum

        Private FBody As New MemoryStream
        Private FWriter As New BinaryWriter(FBody)
        Private FReader As BinaryReader

        Public Property ClientID As Guid = Guid.NewGuid() Implements IMessage.ClientID
        Public Property UseCompression As Boolean
        ''' <summary>
        ''' CreateMessage only carries this over to new messages; this stub never limits a message's
        ''' size, unlike the SDK's BinMessage, which rejects messages over its maximum size when
        ''' this is set.
        ''' </summary>
        Public Property EnforceMaxMessageSize As Boolean

        Public Function CreateMessage() As IMessage Implements IMessage.CreateMessage
            Return New BinMessage With {.ClientID = ClientID, .UseCompression = UseCompression, .EnforceMaxMessageSize = EnforceMaxMessageSize}
        End Function

        Public Function ToArray() As Byte() Implements IMessage.ToArray
            Using output As New MemoryStream
                output.WriteByte(If(UseCompression, CByte(1), CByte(0)))
                output.Write(ClientID.ToByteArray(), 0, 16)
                If UseCompression Then
                    Using zip As New DeflateStream(output, CompressionMode.Compress, True)
                        FBody.WriteTo(zip)
                    End Using
                Else
                    FBody.WriteTo(output)
                End If
                Return output.ToArray()
            End Using
        End Function

        Public Sub Load(data As Byte()) Implements IMessage.Load
            UseCompression = data(0) = 1
            Dim id(15) As Byte
            Array.Copy(data, 1, id, 0, 16)
            ClientID = New Guid(id)
            FBody = New MemoryStream
            Using input As New MemoryStream(data, 17, data.Length - 17)
                If UseCompression Then
                    Using zip As New DeflateStream(input, CompressionMode.Decompress)
                        zip.CopyTo(FBody)
                    End Using
                Else
                    input.CopyTo(FBody)
                End If
            End Using
            FBody.Position = 0
            FWriter = New BinaryWriter(FBody)
            FReader = New BinaryReader(FBody)
        End Sub

        Public Sub WriteWideString(name As String, value As String) Implements IMessage.WriteWideString
            WriteVariant(name, value)
        End Sub
        Public Sub WriteAnsiString(name As String, value As String) Implements IMessage.WriteAnsiString
            WriteVariant(name, value)
        End Sub
        Public Sub WriteInt32(name As String, value As Integer) Implements IMessage.WriteInt32
            WriteVariant(name, value)
        End Sub
        Public Sub WriteBoolean(name As String, value As Boolean) Implements IMessage.WriteBoolean
            WriteVariant(name, value)
        End Sub
        Public Function ReadWideString(name As String) As String Implements IMessage.ReadWideString
            Return CStr(ReadVariant(name))
        End Function
        Public Function ReadAnsiString(name As String) As String Implements IMessage.ReadAnsiString
            Return CStr(ReadVariant(name))
        End Function
        Public Function ReadInt32(name As String) As Integer Implements IMessage.ReadInt32
            Return CInt(ReadVariant(name))
        End Function
        Public Function ReadBoolean(name As String) As Boolean Implements IMessage.ReadBoolean
            Return CBool(ReadVariant(name))
        End Function

        Public Sub WriteVariant(name As String, value As Object) Implements IMessage.WriteVariant
            Dim w = FWriter
            If value Is Nothing OrElse TypeOf value Is DBNull Then
                w.Write(Tag.Null)
            ElseIf TypeOf value Is String Then
                w.Write(Tag.Str) : w.Write(CStr(value))
            ElseIf TypeOf value Is Integer Then
                w.Write(Tag.Int32) : w.Write(CInt(value))
            ElseIf TypeOf value Is Long Then
                w.Write(Tag.Int64) : w.Write(CLng(value))
            ElseIf TypeOf value Is Boolean Then
                w.Write(Tag.Bool) : w.Write(CBool(value))
            ElseIf TypeOf value Is DateTime Then
                w.Write(Tag.DateTime) : w.Write(CDate(value).ToBinary())
            ElseIf TypeOf value Is Double Then
                w.Write(Tag.Dbl) : w.Write(CDbl(value))
            ElseIf TypeOf value Is Decimal Then
                w.Write(Tag.Dec) : w.Write(CDec(value))
            ElseIf TypeOf value Is MemoryStream Then
                Dim bytes = DirectCast(value, MemoryStream).ToArray()
                w.Write(Tag.Bin) : w.Write(bytes.Length) : w.Write(bytes)
            ElseIf TypeOf value Is Xml.XmlNode Then
                w.Write(Tag.Xml) : w.Write(DirectCast(value, Xml.XmlNode).OuterXml)
            ElseIf TypeOf value Is Array Then
                Dim items = DirectCast(value, Array)
                w.Write(Tag.Arr) : w.Write(value.GetType().GetElementType().AssemblyQualifiedName) : w.Write(items.Length)
                For Each item In items
                    WriteVariant(name, item)
                Next
            ElseIf value.GetType().IsPrimitive Then
                Throw New NotSupportedException("BinMessage cannot carry a " & value.GetType().Name)
            Else
                Dim fields = value.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                w.Write(Tag.Obj) : w.Write(value.GetType().AssemblyQualifiedName) : w.Write(fields.Length)
                For Each f In fields
                    w.Write(f.Name)
                    WriteVariant(f.Name, f.GetValue(value))
                Next
            End If
        End Sub

        Public Function ReadVariant(name As String) As Object Implements IMessage.ReadVariant
            If FReader Is Nothing Then FReader = New BinaryReader(FBody)
            Dim r = FReader
            Select Case CType(r.ReadByte(), Tag)
                Case Tag.Null : Return Nothing
                Case Tag.Str : Return r.ReadString()
                Case Tag.Int32 : Return r.ReadInt32()
                Case Tag.Int64 : Return r.ReadInt64()
                Case Tag.Bool : Return r.ReadBoolean()
                Case Tag.DateTime : Return DateTime.FromBinary(r.ReadInt64())
                Case Tag.Dbl : Return r.ReadDouble()
                Case Tag.Dec : Return r.ReadDecimal()
                Case Tag.Bin : Return New Types.Binary(r.ReadBytes(r.ReadInt32()))
                Case Tag.Xml
                    Dim doc As New Xml.XmlDocument
                    doc.LoadXml(r.ReadString())
                    Return doc.DocumentElement
                Case Tag.Arr
                    Dim items = Array.CreateInstance(Type.GetType(r.ReadString(), True), r.ReadInt32())
                    For i As Integer = 0 To items.Length - 1
                        items.SetValue(ReadVariant(name), i)
                    Next
                    Return items
                Case Tag.Obj
                    Dim objType = Type.GetType(r.ReadString(), True)
                    Dim value = Activator.CreateInstance(objType)
                    For i As Integer = 1 To r.ReadInt32()
                        Dim field = objType.GetField(r.ReadString())
                        Dim fieldValue = ReadVariant(field.Name)
                        field.SetValue(value, fieldValue)
                    Next
                    Return value
                Case Else
                    Throw New InvalidDataException("BinMessage: unknown value tag")
            End Select
        End Function
    End Class

    Public Interface IClientChannel
        ''' <summary>Sends a request message and returns the answer.</summary>
        Function Dispatch(request As Byte()) As Byte()
    End Interface

    Public Class IpHttpClientChannel
        Implements IClientChannel

        Public Property TargetURL As String
        Public Property UseConnectionPooling As Boolean
        ''' <summary>Seconds.</summary>
        Public Property Timeout As Integer = 100

        Public Function Dispatch(request As Byte()) As Byte() Implements IClientChannel.Dispatch
            Dim web = DirectCast(WebRequest.Create(TargetURL), HttpWebRequest)
            web.Method = "POST"
            web.ContentType = "application/octet-stream"
            web.KeepAlive = UseConnectionPooling
            web.Timeout = Timeout * 1000
            web.ContentLength = request.Length
            Using body = web.GetRequestStream()
                body.Write(request, 0, request.Length)
            End Using
            Using response = web.GetResponse(), answer As New MemoryStream
                response.GetResponseStream().CopyTo(answer)
                Return answer.ToArray()
            End Using
        End Function
    End Class

    Public Interface IRemoteService
        Property ServiceName As String
        Property Channel As IClientChannel
        Property Message As IMessage
    End Interface

    Public Class RemoteService
        Implements IRemoteService
        Public Property ServiceName As String Implements IRemoteService.ServiceName
        Public Property Channel As IClientChannel Implements IRemoteService.Channel
        Public Property Message As IMessage Implements IRemoteService.Message
    End Class

    ''' <summary>
    ''' Base of the generated service proxies: sends the method name and arguments, and gives back
    ''' the result; arguments come back too, so ByRef parameters get the server's values.
    ''' </summary>
    Public MustInherit Class Proxy
        Private ReadOnly FService As New RemoteService

        Protected Sub New(message As IMessage, channel As IClientChannel, serviceName As String)
            FService.Message = message
            FService.Channel = channel
            FService.ServiceName = serviceName
        End Sub
        Protected Sub New(remoteService As IRemoteService)
            Me.New(remoteService.Message, remoteService.Channel, remoteService.ServiceName)
        End Sub
        Protected Sub New(url As String, serviceName As String)
            Me.New(New BinMessage, New IpHttpClientChannel With {.TargetURL = url}, serviceName)
        End Sub

        Protected Function Invoke(method As String, args As Object()) As Object
            Dim request = FService.Message.CreateMessage()
            request.WriteWideString("Service", FService.ServiceName)
            request.WriteWideString("Method", method)
            request.WriteInt32("Count", args.Length)
            For Each arg In args
                request.WriteVariant("Argument", arg)
            Next
            Dim response = FService.Message.CreateMessage()
            response.Load(FService.Channel.Dispatch(request.ToArray()))
            If Not response.ReadBoolean("Success") Then
                Throw New Exception(response.ReadWideString("Error"))
            End If
            Dim result = response.ReadVariant("Result")
            For i As Integer = 0 To args.Length - 1
                args(i) = response.ReadVariant("Argument")
            Next
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Server side: takes HTTP posts on Port, and runs each call on the object that the named
    ''' service gives for the calling client, finding the method by name and argument count.
    ''' </summary>
    Public Class IpHttpServerChannel
        Private FListener As HttpListener

        Public Property Port As Integer = 8099
        Public ReadOnly Property Services As New Dictionary(Of String, Func(Of Guid, Object))(StringComparer.OrdinalIgnoreCase)

        Public Sub Activate()
            FListener = New HttpListener()
            FListener.Prefixes.Add(String.Format("http://*:{0}/", Port))
            FListener.Start()
            FListener.BeginGetContext(AddressOf OnContext, Nothing)
        End Sub

        Public Sub Deactivate()
            FListener.Close()
        End Sub

        Private Sub OnContext(result As IAsyncResult)
            Dim context As HttpListenerContext
            Try
                context = FListener.EndGetContext(result)
                FListener.BeginGetContext(AddressOf OnContext, Nothing)
            Catch ex As Exception When TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is HttpListenerException
                Return
            End Try
            Using body As New MemoryStream
                context.Request.InputStream.CopyTo(body)
                Dim answer = Dispatch(body.ToArray())
                context.Response.ContentType = "application/octet-stream"
                context.Response.ContentLength64 = answer.Length
                context.Response.OutputStream.Write(answer, 0, answer.Length)
                context.Response.Close()
            End Using
        End Sub

        Public Function Dispatch(data As Byte()) As Byte()
            Dim request As New BinMessage
            Dim response As IMessage = Nothing
            Try
                request.Load(data)
                response = request.CreateMessage()
                Dim serviceName = request.ReadWideString("Service")
                Dim methodName = request.ReadWideString("Method")
                Dim args(request.ReadInt32("Count") - 1) As Object
                For i As Integer = 0 To args.Length - 1
                    args(i) = request.ReadVariant("Argument")
                Next
                Dim factory As Func(Of Guid, Object) = Nothing
                If Not Services.TryGetValue(serviceName, factory) Then Throw New Exception("Unknown service " & serviceName)
                Dim target = factory(request.ClientID)
                Dim method = target.GetType().GetMethods().FirstOrDefault(Function(m) String.Equals(m.Name, methodName, StringComparison.OrdinalIgnoreCase) AndAlso m.GetParameters().Length = args.Length)
                If method Is Nothing Then Throw New Exception(String.Format("Service {0} has no method {1}", serviceName, methodName))
                Dim params = method.GetParameters()
                For i As Integer = 0 To args.Length - 1
                    Dim paramType = params(i).ParameterType
                    If paramType.IsByRef Then paramType = paramType.GetElementType()
                    If args(i) IsNot Nothing AndAlso Not paramType.IsInstanceOfType(args(i)) Then args(i) = Convert.ChangeType(args(i), paramType)
                Next
                Dim result As Object
                Try
                    result = method.Invoke(target, args)
                Catch ex As TargetInvocationException
                    Throw ex.InnerException
                End Try
                response.WriteBoolean("Success", True)
                response.WriteVariant("Result", result)
                For Each arg In args
                    response.WriteVariant("Argument", arg)
                Next
            Catch ex As Exception
                response = request.CreateMessage()
                response.WriteBoolean("Success", False)
                response.WriteWideString("Error", ex.Message)
            End Try
            Return response.ToArray()
        End Function
    End Class

End Namespace

Namespace RemObjects.SDK.Types

    ''' <summary>Binary data passed to and from a service.</summary>
    Public Class Binary
        Inherits MemoryStream
        Public Sub New()
        End Sub
        Public Sub New(data As Byte())
            Write(data, 0, data.Length)
            Position = 0
        End Sub
    End Class

End Namespace
