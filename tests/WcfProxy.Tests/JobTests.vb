' Each job of the member-card service, called through WcfServiceClient against the stand-in.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test and disposes it afterwards, so each
    ''' test gets its own StandInService and its own registrations.
    ''' </summary>
    Private ReadOnly service As New StandInService(0)
    ''' <summary>
    ''' Connect adds every client it opens here, including the ones tests open themselves, so
    ''' Dispose can abort all of them.
    ''' </summary>
    Private ReadOnly clients As New List(Of WcfServiceClient)
    ''' <summary>
    ''' This is the default connection, opened in the constructor. Its Terminal is not kept, so
    ''' tests never read its callbacks.
    ''' </summary>
    Private ReadOnly client As WcfServiceClient

    ' Keeps what the service sends to one client; answers GetCardId from the id it is asked for.
    <CallbackBehavior(UseSynchronizationContext:=False, ConcurrencyMode:=ConcurrencyMode.Multiple)>
    Private Class Terminal
        Implements IWcfServiceCallback
        ''' <summary>
        ''' The service's calls arrive on its own threads (no synchronization context, several at a
        ''' time), so a thread-safe collection holds them. Tests wait for them through NextMessage.
        ''' </summary>
        Public ReadOnly Received As New BlockingCollection(Of Object)

        Public Sub ReceiveMessage(request As ReceiveMessage) Implements IWcfServiceCallback.ReceiveMessage
            Received.Add(request)
        End Sub

        Public Sub CodsGetMessage(request As CodsGetMessage) Implements IWcfServiceCallback.CodsGetMessage
            Received.Add(request)
        End Sub

        Public Sub ClientItemAdded(request As ClientItemAdded) Implements IWcfServiceCallback.ClientItemAdded
            Received.Add(request)
        End Sub

        Public Function GetCardId(request As GetCardIdSolicit) As GetCardIdResponse Implements IWcfServiceCallback.GetCardId
            ' The request is recorded before the answer is returned, so Monitoring can check which
            ' id the service asked for.
            Received.Add(request)
            ' GetObjectValue("till7", "reader") passes "reader" through as sId, so the result is
            ' "card-reader".
            Return New GetCardIdResponse("card-" & request.sId)
        End Function

        Public Function NextMessage() As Object
            Dim message As Object = Nothing
            ' TryTake waits up to 10 seconds and then fails the test, so a callback that never
            ' comes fails the test instead of hanging it.
            Assert.True(Received.TryTake(message, TimeSpan.FromSeconds(10)), "nothing came back through the callback")
            Return message
        End Function
    End Class

    Public Sub New()
        ' The service is started before Connect reads service.Port.
        service.Start()
        client = Connect(New Terminal(), service.Port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each opened In clients
            ' Abort, unlike Close, does not throw on a faulted channel, such as the one left by
            ' the failed call in CallWithNoServiceListeningFails. All clients are aborted before
            ' the service is disposed.
            opened.Abort()
        Next
        service.Dispose()
    End Sub

    Private Function Connect(terminal As Terminal, port As Integer) As WcfServiceClient
        ' Text encoding with SOAP 1.2 and WS-Addressing 1.0 over TCP; the service's endpoint has
        ' to use the same binding or calls fail.
        Dim binding As New CustomBinding(New TextMessageEncodingBindingElement(MessageVersion.Soap12WSAddressing10, Encoding.UTF8), New TcpTransportBindingElement())
        ' The InstanceContext sends the service's calls for this channel to the given terminal, so
        ' each client's callbacks stay separate.
        Dim opened As New WcfServiceClient(New InstanceContext(terminal), binding, New EndpointAddress($"net.tcp://127.0.0.1:{port}/WcfService"))
        clients.Add(opened)
        Return opened
    End Function

    Private Shared Function Text(bytes As Byte()) As String
        Return Encoding.UTF8.GetString(bytes)
    End Function

    <Fact>
    Public Sub DataDownload()
        ' The result joins the inputs with "|", and the Nothing argument becomes an empty field:
        ' "N1||2026-12-01".
        Assert.Equal("M|W1|Shop|N1||2026-12-01|08:30", Text(client.GetData(New GetDataRequest("M", "W1", "Shop", "N1", Nothing, "2026-12-01", "08:30")).GetDataResult))
        Assert.Equal("WM|M|W1|Shop|N1|B|D|T", Text(client.GetDataByWcf(New GetDataByWcfRequest("WM", "M", "W1", "Shop", "N1", "B", "D", "T")).GetDataByWcfResult))
        Assert.Equal("M|W2|Shop|N2|B|D|T", Text(client.GetDataByDset(New GetDataByDsetRequest("M", "W2", "Shop", "N2", "B", "D", "T")).GetDataByDsetResult))
        ' Only a substring is checked: the bytes must contain the payload of the GetDataByDset
        ' call just above, so that call must come first.
        Assert.Contains("M|W2|Shop|N2|B|D|T", Text(client.GetDsetBytes(New GetDsetBytesRequest()).GetDsetBytesResult))

        Dim rows = client.GetDset(New GetDsetRequest()).GetDsetResult.Tables(0).Rows
        ' The dataset has one row per call in call order, with the operation name in column 0. The
        ' list ends with GetDset itself, so changing the order of these calls breaks this line.
        Assert.Equal({"GetData", "GetDataByWcf", "GetDataByDset", "GetDsetBytes", "GetDset"}, rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        ' Row 1 is the GetDataByWcf call, and column 1 holds that call's payload.
        Assert.Equal("WM|M|W1|Shop|N1|B|D|T", CStr(rows(1)(1)))
    End Sub

    <Fact>
    Public Sub VersionAndUpdate()
        Dim ver = client.GetDataAccessVer(New GetDataAccessVerRequest("G", "I", "B", "S", "K", "M", "N", "T", "1.2", "3.4", "GW"))
        Assert.Equal("G|I|B|S|K|M|N|T|1.2|3.4|GW", Text(ver.GetDataAccessVerResult))
        Assert.Equal("N1|U7|GW", Text(client.CheckVer(New CheckVerRequest("N1", "U7", "GW")).CheckVerResult))
        Assert.NotNull(client.UpdateOk(New UpdateOkRequest("M", "N1", "K", "Y", "updated to 3.4", "GW")))
    End Sub

    <Fact>
    Public Sub SalesUpload()
        Dim accepted = client.AcceptXs(New AcceptXsRequest({CByte(1), CByte(2), CByte(3)}, "I", "B", "S", "K", "GW"))
        ' The bytes 1, 2, 3 come back base64-encoded as "AQID", followed by the other fields.
        Assert.Equal("AQID|I|B|S|K|GW", Text(accepted.AcceptXsResult))

        Dim items = {New XsBytes With {.sName = "day.zip", .dBytes = {CByte(9)}}, New XsBytes With {.sName = "empty.zip", .dBytes = {}}}
        Dim returns = client.SendXs(New SendXsRequest("W", 2, items, "shared", "back")).SendXsResult
        Assert.Equal({"day.zip", "empty.zip"}, returns.Select(Function(r) r.sName))
        ' The item with a one-byte payload is reported as accepted (True) and the one with an
        ' empty payload as rejected (False). The names come back in the order they were sent.
        Assert.Equal({True, False}, returns.Select(Function(r) r.bOk))
    End Sub

    <Fact>
    Public Sub ServerTime()
        ' This result is already a string, so it does not go through Text.
        Assert.Equal("M|N1|K01|info|GW", client.getServerDateTime(New getServerDateTimeRequest("M", "N1", "K01", "info", "GW")).getServerDateTimeResult)
    End Sub

    <Fact>
    Public Sub PointsRedemption()
        ' 12.5D comes back as "12.5".
        Assert.Equal("M|N1|K|Y|C9|P|12.5|I|GW", Text(client.VipJfDh(New VipJfDhRequest("M", "N1", "K", "Y", "C9", "P", 12.5D, "I", "GW")).VipJfDhResult))
        ' The Nothing last argument leaves an empty field at the end, after the base64 "AQ==" of
        ' byte 1.
        Assert.Equal("GW|N1|K|Y|NY|O1|AQ==|", client.VipSubJfDh(New VipSubJfDhRequest("GW", "N1", "K", "Y", "NY", "O1", {CByte(1)}, Nothing)).VipSubJfDhResult)
    End Sub

    <Fact>
    Public Sub TopUp()
        Assert.Equal("M|N1|K|Y|C9|P|100|I|GW", client.VipFill(New VipFillRequest("M", "N1", "K", "Y", "C9", "P", 100D, "I", "GW")).VipFillResult)
        ' Decimals come back without padding: 100D gives "100" and 0.75D gives "0.75".
        Assert.Equal("M|NY|N1|K|Y|C9|P|0.75|I|GW", client.VipFillV2(New VipFillV2Request("M", "NY", "N1", "K", "Y", "C9", "P", 0.75D, "I", "GW")).VipFillV2Result)
    End Sub

    <Fact>
    Public Sub VipAccountSubmit()
        Dim submitted = client.VipJzSub(New VipJzSubRequest("GW", "N1", "K", "Y", "NY", "L5", "O1", {CByte(1)}, {CByte(2)}))
        ' Both byte arrays come back base64-encoded: {1} gives "AQ==" and {2} gives "Ag==".
        Assert.Equal("GW|N1|K|Y|NY|L5|O1|AQ==|Ag==", Text(submitted.VipJzSubResult))
    End Sub

    <Fact>
    Public Sub VipLookup()
        Assert.Equal("S|N1|K|Y|card|C1|GW", Text(client.GetSeekZVip(New GetSeekZVipRequest("S", "N1", "K", "Y", "card", "C1", "GW")).GetSeekZVipResult))
        Assert.Equal("S|N1|K|Y|card|C2|GW", Text(client.GetSeekQVip(New GetSeekQVipRequest("S", "N1", "K", "Y", "card", "C2", "GW")).GetSeekQVipResult))
        Assert.Equal("S|N1|K|Y|phone|C3|GW", Text(client.GetZVip(New GetZVipRequest("S", "N1", "K", "Y", "phone", "C3", "GW")).GetZVipResult))
        Assert.Equal("S|N1|K|Y|phone|C4|GW", Text(client.GetQVip(New GetQVipRequest("S", "N1", "K", "Y", "phone", "C4", "GW")).GetQVipResult))
    End Sub

    <Fact>
    Public Sub PasswordChange()
        Dim changed = client.changeVipPassword(New changeVipPasswordRequest("N1", "K", "Y", "C9", "new", "GW", "D1", {"a", "b"}))
        ' The string array comes back as a single comma-joined field: {"a", "b"} gives "a,b".
        Assert.Equal("N1|K|Y|C9|new|GW|D1|a,b", changed.changeVipPasswordResult)
    End Sub

    <Fact>
    Public Sub InventoryGoods()
        Dim goods = client.GetPdInstSpxx(New GetPdInstSpxxRequest("GW", 4, "1", "V", "NY", "B", "N1", "K", "Y", 2.5D))
        Assert.Equal("GW|4|1|V|NY|B|N1|K|Y|2.5", Text(goods.GetPdInstSpxxResult))
    End Sub

    <Fact>
    Public Sub RemoteSql()
        Assert.True(client.CheckAndRunMore(New CheckAndRunMoreRequest("GW", {CByte(1)})).CheckAndRunMoreResult)
        ' A Nothing payload gives False, while the byte payload above gives True.
        Assert.False(client.RunSqlMore(New RunSqlMoreRequest("GW", Nothing)).RunSqlMoreResult)
        Assert.True(client.CheckAndRun(New CheckAndRunRequest("GW", "select 1", "update a", "update b")).CheckAndRunResult)
        Assert.Equal("GW|select 2|S", client.RunOneOneS(New RunOneOneSRequest("GW", "select 2", "S")).RunOneOneSResult)
        Assert.Equal("GW|select 3|M", client.RunOneOne(New RunOneOneRequest("GW", "select 3", "M")).RunOneOneResult)
        Assert.NotNull(client.RunSql(New RunSqlRequest("GW", "delete from t")))
        Assert.Equal("GW|select 4|A,B", Text(client.GetDataSetByBytes(New GetDataSetByBytesRequest("GW", "select 4", {"A", "B"})).GetDataSetByBytesResult))
        Assert.Equal("GW|select 5", Text(client.GetDataTableByBytes(New GetDataTableByBytesRequest("GW", "select 5")).GetDataTableByBytesResult))
    End Sub

    <Fact>
    Public Sub LongConnectionAndClientList()
        Dim first As New Terminal()
        ' Registering returns the id that was registered.
        Assert.Equal("shop1", Connect(first, service.Port).CreateLongWcfConnection(New CreateLongWcfConnectionRequest("shop1")).CreateLongWcfConnectionResult)
        Dim second As New Terminal()
        Dim secondClient = Connect(second, service.Port)
        ' Registering with a Nothing id is answered with a fault; the default client is still used
        ' again below for shop3.
        Assert.Throws(Of FaultException)(Function() client.CreateLongWcfConnection(New CreateLongWcfConnectionRequest(Nothing)))
        secondClient.CreateLongWcfConnection(New CreateLongWcfConnectionRequest("shop2"))
        ' first receives a ClientItemAdded when second registers, holding exactly one entry with
        ' the new id and the loopback address. first did not receive an earlier message about
        ' shop1, which would otherwise have been taken here.
        Dim added = DirectCast(first.NextMessage(), ClientItemAdded).sData.Single()
        Assert.Equal({"shop2", "127.0.0.1"}, {added.sId, added.sIp})

        secondClient.KillLongWcfConnection(New KillLongWcfConnectionRequest("shop2"))
        client.CreateLongWcfConnection(New CreateLongWcfConnectionRequest("shop3"))
        Assert.Equal("shop3", DirectCast(first.NextMessage(), ClientItemAdded).sData.Single().sId)
        ' After shop2 is killed, registering shop3 is announced to first, and second holds
        ' nothing.
        Assert.Empty(second.Received)
    End Sub

    <Fact>
    Public Sub Messages()
        Dim sender As New Terminal()
        Dim senderClient = Connect(sender, service.Port)
        ' The sender registers before it sends, so "head" is its id in the messages the receiver
        ' gets.
        senderClient.CreateLongWcfConnection(New CreateLongWcfConnectionRequest("head"))
        Dim receiver As New Terminal()
        Connect(receiver, service.Port).CreateLongWcfConnection(New CreateLongWcfConnectionRequest("shop"))

        senderClient.SendMessage(New SendMessageRequest("shop", "close at 22:00"))
        ' SendMessage reaches the target as ReceiveMessage, carrying the sender's id and the text.
        Dim received = DirectCast(receiver.NextMessage(), ReceiveMessage)
        Assert.Equal({"head", "close at 22:00"}, {received.sId, received.sMessage})
        senderClient.WcfToWcf(New WcfToWcfRequest("shop", "prices changed"))
        ' WcfToWcf reaches the same target as CodsGetMessage instead.
        Dim cods = DirectCast(receiver.NextMessage(), CodsGetMessage)
        Assert.Equal({"head", "prices changed"}, {cods.sId, cods.sMessage})
    End Sub

    <Fact>
    Public Sub Monitoring()
        Dim till As New Terminal()
        Connect(till, service.Port).CreateLongWcfConnection(New CreateLongWcfConnectionRequest("till7"))
        ' Only a non-Nothing reply is checked; the till's Terminal does not handle a command
        ' callback.
        Assert.NotNull(client.Monitor_Command(New Monitor_CommandRequest("till7", "restart", "M")))

        Assert.Equal("card-reader", CStr(client.GetObjectValue(New GetObjectValueRequest("till7", "reader", "M")).GetObjectValueResult))
        Assert.Equal("reader", DirectCast(till.NextMessage(), GetCardIdSolicit).sId)
        ' An id that was never registered gives Nothing instead of a fault.
        Assert.Null(client.GetObjectValue(New GetObjectValueRequest("nobody", "reader", "M")).GetObjectValueResult)
    End Sub

    <Fact>
    Public Sub CallWithNoServiceListeningFails()
        ' Port 0 makes the operating system pick a free port. The listener is then stopped, so
        ' nothing is listening on that port when the call is made.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port = DirectCast(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim unheard = Connect(New Terminal(), port)
        Assert.Throws(Of EndpointNotFoundException)(Function() unheard.getServerDateTime(New getServerDateTimeRequest()))
    End Sub
End Class
