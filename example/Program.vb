' A caller of the member-card service: dotnet run --project example -- ADDRESS GATEWAY
Module Program
    ' Prints each message that the service sends this client.
    Private Class PrintingCallback
        Implements IWcfServiceCallback
        ''' <summary>
        ''' Set by the ReceiveMessage callback so that Main can wait for the answer to its own
        ''' SendMessage. Once set it stays set, so a message that arrives before Main starts waiting
        ''' is not missed.
        ''' </summary>
        Public ReadOnly Received As New ManualResetEventSlim()

        ''' <summary>
        ''' Callbacks run on a WCF thread, not on Main's thread, so this hands the news over through
        ''' the event.
        ''' </summary>
        Public Sub ReceiveMessage(request As ReceiveMessage) Implements IWcfServiceCallback.ReceiveMessage
            Console.WriteLine($"ReceiveMessage from {request.sId}: {request.sMessage}")
            Received.Set()
        End Sub

        Public Sub CodsGetMessage(request As CodsGetMessage) Implements IWcfServiceCallback.CodsGetMessage
            Console.WriteLine($"CodsGetMessage from {request.sId}: {request.sMessage}")
        End Sub

        Public Sub ClientItemAdded(request As ClientItemAdded) Implements IWcfServiceCallback.ClientItemAdded
            For Each item In request.sData
                Console.WriteLine($"ClientItemAdded: {item.sId} at {item.sIp}")
            Next
        End Sub

        ''' <summary>
        ''' The one callback that the service waits on. This client answers with the asked id itself
        ''' as the card id.
        ''' </summary>
        Public Function GetCardId(request As GetCardIdSolicit) As GetCardIdResponse Implements IWcfServiceCallback.GetCardId
            Console.WriteLine($"GetCardId: {request.sId}")
            Return New GetCardIdResponse(request.sId)
        End Function
    End Class

    Sub Main(args As String())
        Dim address = args(0)
        Dim gateway = args(1)
        Dim callback As New PrintingCallback()
        ' SOAP 1.2 with WS-Addressing 1.0, as UTF-8 text over TCP. The service's binding must
        ' match it, and TCP also gives the duplex channel that the callbacks need.
        Dim binding As New CustomBinding(New TextMessageEncodingBindingElement(MessageVersion.Soap12WSAddressing10, Encoding.UTF8), New TcpTransportBindingElement())
        Dim client As New WcfServiceClient(New InstanceContext(callback), binding, New EndpointAddress(address))

        Console.WriteLine("CreateLongWcfConnection: " & client.CreateLongWcfConnection(New CreateLongWcfConnectionRequest(gateway)).CreateLongWcfConnectionResult)
        Console.WriteLine("getServerDateTime: " & client.getServerDateTime(New getServerDateTimeRequest("time", "001", "01", "example", gateway)).getServerDateTimeResult)
        Dim data = client.GetData(New GetDataRequest("goods", "W01", "example", "001", "", "2026-12-15", "09:00")).GetDataResult
        Console.WriteLine("GetData: " & Encoding.UTF8.GetString(data))
        client.SendMessage(New SendMessageRequest(gateway, "hello from " & gateway))
        Console.WriteLine("SendMessage: sent")
        ' Waits at most ten seconds and ignores the result, so the program goes on to disconnect
        ' whether or not the message came back.
        callback.Received.Wait(TimeSpan.FromSeconds(10))
        client.KillLongWcfConnection(New KillLongWcfConnectionRequest(gateway))
        Console.WriteLine("KillLongWcfConnection: done")
        ' Close throws if an earlier failure has faulted the channel.
        client.Close()
    End Sub
End Module
