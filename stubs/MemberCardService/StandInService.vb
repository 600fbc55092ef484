' Stand-in for the member-card service, which can't be had here; it is not the real service.
' It speaks the .NET Message Framing protocol over TCP on 127.0.0.1 to the real WcfServiceClient,
' dispatches each request by IWcfService's contract and answers with a value computed from that
' request: its body members in Order, as text, joined with "|".
Public Class StandInService
    Implements IDisposable

    Private Shared ReadOnly Version As MessageVersion = MessageVersion.Soap12WSAddressing10
    Private Shared ReadOnly Format As New XmlSerializerFormatAttribute()

    Private ReadOnly listener As TcpListener
    Private ReadOnly operations As New Dictionary(Of String, MethodInfo)
    Private ReadOnly gateways As New ConcurrentDictionary(Of String, Connection)
    Private ReadOnly handled As New List(Of String())

    ' One client's TCP session: writes are serialised, and callbacks that wait for the client's
    ' answer are kept under their MessageId until the reply that names it arrives.
    Private Class Connection
        Public ReadOnly Client As TcpClient
        Public ReadOnly Stream As NetworkStream
        Public ReadOnly Waiting As New ConcurrentDictionary(Of String, TaskCompletionSource(Of Message))

        Public Sub New(client As TcpClient)
            Me.Client = client
            Stream = client.GetStream()
        End Sub
    End Class

    Public Sub New(port As Integer)
        listener = New TcpListener(IPAddress.Loopback, port)
        For Each operation In GetType(IWcfService).GetMethods()
            operations(operation.GetCustomAttribute(Of OperationContractAttribute)().Action) = operation
        Next
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return DirectCast(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        listener.Start()
        Task.Run(AddressOf AcceptAll)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub

    Private Async Function AcceptAll() As Task
        Do
            Dim client As TcpClient
            Try
                client = Await listener.AcceptTcpClientAsync()
            Catch ex As Exception When TypeOf ex Is SocketException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Dim serving = Serve(New Connection(client))
        Loop
    End Function

    ' Reads the preamble, acknowledges it, then reads sized envelopes until the end record.
    Private Async Function Serve(connection As Connection) As Task
        Dim stream = connection.Stream
        Try
            Do
                Select Case Await ReadByte(stream)
                    Case &H0 : Await ReadBytes(stream, 2)
                    ' The mode and known-encoding values are read and ignored, and every envelope
                    ' is later parsed as UTF-8 text XML, whereas a WCF listener decodes envelopes
                    ' by the announced encoding, which for NetTcpBinding is binary by default.
                    Case &H1, &H3 : Await ReadBytes(stream, 1)
                    Case &H2 : Await ReadBytes(stream, Await ReadSize(stream))
                    Case &HC : Exit Do
                    Case Else : Return
                End Select
            Loop
            Write(connection, {&HB})
            Do
                Dim record = Await ReadByte(stream)
                If record = &H7 Then
                    Write(connection, {&H7})
                    Return
                End If
                If record <> &H6 Then Return
                Dim bytes = Await ReadBytes(stream, Await ReadSize(stream))
                ' The message version is fixed to SOAP 1.2 with WS-Addressing 1.0 and the reader
                ' quotas are set to their maximum, so no envelope is rejected for size or nesting,
                ' unlike a WCF endpoint, which enforces its binding's quotas.
                Dim message = System.ServiceModel.Channels.Message.CreateMessage(XmlDictionaryReader.CreateTextReader(bytes, XmlDictionaryReaderQuotas.Max), Integer.MaxValue, Version)
                Dim waiter As TaskCompletionSource(Of Message) = Nothing
                If message.Headers.RelatesTo IsNot Nothing AndAlso connection.Waiting.TryRemove(message.Headers.RelatesTo.ToString(), waiter) Then
                    waiter.SetResult(message)
                Else
                    Dim handling = Task.Run(Function() Handle(connection, message))
                End If
            Loop
        Catch ex As IOException
        Finally
            For Each entry In gateways.Where(Function(g) g.Value Is connection).ToList()
                gateways.TryRemove(entry)
            Next
            For Each waiter In connection.Waiting.Values
                waiter.TrySetResult(Nothing)
            Next
            connection.Client.Close()
        End Try
    End Function

    Private Async Function Handle(connection As Connection, request As Message) As Task
        Try
            Dim operation = operations(request.Headers.Action)
            Dim contract = operation.GetCustomAttribute(Of OperationContractAttribute)()
            Dim value = TypedMessageConverter.Create(operation.GetParameters()(0).ParameterType, contract.Action, Format).FromMessage(request)
            Dim texts = BodyMembers(value.GetType()).Select(Function(f) AsText(f.GetValue(value))).ToArray()
            Dim text = String.Join("|", texts)
            Console.WriteLine($"{operation.Name} {text}")
            SyncLock handled
                handled.Add({operation.Name, text})
            End SyncLock

            Dim reply = Activator.CreateInstance(operation.ReturnType)
            Dim result = BodyMembers(operation.ReturnType).SingleOrDefault()
            Dim answer As Object = Nothing
            If result Is Nothing Then
            ElseIf result.FieldType Is GetType(Byte()) Then
                answer = Encoding.UTF8.GetBytes(text)
            ElseIf result.FieldType Is GetType(Boolean) Then
                answer = texts.All(Function(t) t <> "")
            Else
                answer = text
            End If

            Select Case True
                Case TypeOf value Is GetDsetRequest
                    answer = HandledSet()
                Case TypeOf value Is GetDsetBytesRequest
                    answer = Encoding.UTF8.GetBytes(HandledSet().GetXml())
                Case TypeOf value Is SendXsRequest
                    answer = DirectCast(value, SendXsRequest).oXsByte?.Select(Function(x) New SendXsReturn With {.sName = x.sName, .bOk = x.dBytes IsNot Nothing AndAlso x.dBytes.Length > 0}).ToArray()
                Case TypeOf value Is CreateLongWcfConnectionRequest
                    Dim gateway = DirectCast(value, CreateLongWcfConnectionRequest).sGateWay
                    gateways(gateway) = connection
                    Dim added As New ClientItemAdded({New ClientInfoBase With {.sId = gateway, .sIp = DirectCast(connection.Client.Client.RemoteEndPoint, IPEndPoint).Address.ToString()}})
                    For Each other In gateways.Values.Where(Function(c) c IsNot connection).Distinct()
                        Send(other, Callback(added))
                    Next
                Case TypeOf value Is KillLongWcfConnectionRequest
                    gateways.TryRemove(DirectCast(value, KillLongWcfConnectionRequest).sGateWay, Nothing)
                Case TypeOf value Is SendMessageRequest
                    Dim sent = DirectCast(value, SendMessageRequest)
                    Forward(sent.sid, New ReceiveMessage(GatewayOf(connection), sent.sMessage))
                Case TypeOf value Is WcfToWcfRequest
                    Dim sent = DirectCast(value, WcfToWcfRequest)
                    Forward(sent.sid, New CodsGetMessage(GatewayOf(connection), sent.sMessage))
                Case TypeOf value Is GetObjectValueRequest
                    Dim asked = DirectCast(value, GetObjectValueRequest)
                    answer = Await AskCardId(asked.sId, asked.sGet)
            End Select
            result?.SetValue(reply, answer)

            Dim message = TypedMessageConverter.Create(operation.ReturnType, contract.ReplyAction, Format).ToMessage(reply, Version)
            message.Headers.RelatesTo = request.Headers.MessageId
            Send(connection, message)
        Catch ex As Exception
            Console.WriteLine($"fault: {ex.Message}")
            ' The exception's own message becomes the fault reason, whereas a WCF service by
            ' default hides exception details from clients unless IncludeExceptionDetailInFaults
            ' is set.
            Dim fault = System.ServiceModel.Channels.Message.CreateMessage(Version, New FaultCode("Receiver"), ex.Message, "http://www.w3.org/2005/08/addressing/soap/fault")
            fault.Headers.RelatesTo = request.Headers.MessageId
            Send(connection, fault)
        End Try
    End Function

    ' Asks the client registered under gateway for a card id; Nothing when none is registered.
    Private Async Function AskCardId(gateway As String, sId As String) As Task(Of String)
        Dim target As Connection = Nothing
        If gateway Is Nothing OrElse Not gateways.TryGetValue(gateway, target) Then Return Nothing
        Dim request = Callback(New GetCardIdSolicit(sId))
        request.Headers.MessageId = New UniqueId()
        Dim waiter As New TaskCompletionSource(Of Message)(TaskCreationOptions.RunContinuationsAsynchronously)
        target.Waiting(request.Headers.MessageId.ToString()) = waiter
        Send(target, request)
        Dim reply = Await waiter.Task
        If reply Is Nothing Then Return Nothing
        Dim contract = GetType(IWcfServiceCallback).GetMethod("GetCardId").GetCustomAttribute(Of OperationContractAttribute)()
        Return DirectCast(TypedMessageConverter.Create(GetType(GetCardIdResponse), contract.ReplyAction, Format).FromMessage(reply), GetCardIdResponse).GetCardIdResult
    End Function

    Private Sub Forward(gateway As String, body As Object)
        Dim target As Connection = Nothing
        If gateway IsNot Nothing AndAlso gateways.TryGetValue(gateway, target) Then Send(target, Callback(body))
    End Sub

    Private Function GatewayOf(connection As Connection) As String
        Return gateways.FirstOrDefault(Function(g) g.Value Is connection).Key
    End Function

    ' A callback message of IWcfServiceCallback, with the Action of the operation that takes body.
    Private Shared Function Callback(body As Object) As Message
        Dim operation = GetType(IWcfServiceCallback).GetMethods().Single(Function(m) m.GetParameters()(0).ParameterType Is body.GetType())
        Dim action = operation.GetCustomAttribute(Of OperationContractAttribute)().Action
        Return TypedMessageConverter.Create(body.GetType(), action, Format).ToMessage(body, Version)
    End Function

    ' One table, one row (operation, values) for each request handled so far.
    Private Function HandledSet() As DataSet
        Dim table As New DataTable("Requests")
        table.Columns.Add("Operation")
        table.Columns.Add("Values")
        SyncLock handled
            For Each row In handled
                table.Rows.Add(row(0), row(1))
            Next
        End SyncLock
        Dim data As New DataSet("Handled")
        data.Tables.Add(table)
        Return data
    End Function

    Private Shared Function BodyMembers(type As Type) As IEnumerable(Of FieldInfo)
        Return type.GetFields().Where(Function(f) f.GetCustomAttribute(Of MessageBodyMemberAttribute)() IsNot Nothing).OrderBy(Function(f) f.GetCustomAttribute(Of MessageBodyMemberAttribute)().Order)
    End Function

    Private Shared Function AsText(value As Object) As String
        If value Is Nothing Then Return ""
        If TypeOf value Is Byte() Then Return Convert.ToBase64String(DirectCast(value, Byte()))
        If TypeOf value Is Array Then Return String.Join(",", DirectCast(value, Array).Cast(Of Object)().Select(AddressOf AsText))
        Return Convert.ToString(value, CultureInfo.InvariantCulture)
    End Function

    Private Shared Sub Send(connection As Connection, message As Message)
        Dim envelope As New MemoryStream()
        Using writer = XmlDictionaryWriter.CreateTextWriter(envelope, Encoding.UTF8, False)
            message.WriteMessage(writer)
        End Using
        Dim frame As New MemoryStream()
        frame.WriteByte(&H6)
        Dim size = CInt(envelope.Length)
        Do While size >= &H80
            frame.WriteByte(CByte((size And &H7F) Or &H80))
            size >>= 7
        Loop
        frame.WriteByte(CByte(size))
        envelope.WriteTo(frame)
        Write(connection, frame.ToArray())
    End Sub

    Private Shared Sub Write(connection As Connection, bytes As Byte())
        SyncLock connection
            connection.Stream.Write(bytes, 0, bytes.Length)
        End SyncLock
    End Sub

    Private Shared Async Function ReadBytes(stream As Stream, count As Integer) As Task(Of Byte())
        Dim buffer(count - 1) As Byte
        Await stream.ReadExactlyAsync(buffer, 0, count)
        Return buffer
    End Function

    Private Shared Async Function ReadByte(stream As Stream) As Task(Of Byte)
        Return (Await ReadBytes(stream, 1))(0)
    End Function

    ' A record size: 7 bits a byte, low group first, the high bit set when more follows.
    Private Shared Async Function ReadSize(stream As Stream) As Task(Of Integer)
        Dim size = 0
        Dim shift = 0
        Do
            Dim part = Await ReadByte(stream)
            size = size Or ((part And &H7F) << shift)
            If part < &H80 Then Return size
            shift += 7
        Loop
    End Function
End Class
