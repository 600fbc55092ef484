Option Strict On
Option Explicit On



''' <summary>
''' The member-card service's contract: one operation for each request and response message
''' pair. Each reply goes back through the same session, and the service calls the client back
''' through IWcfServiceCallback.
''' </summary>
<System.ServiceModel.ServiceContractAttribute(CallbackContract:=GetType(IWcfServiceCallback)),  _
 System.ServiceModel.XmlSerializerFormatAttribute()>  _
Public Interface IWcfService
    
    ''' <summary>
    ''' Action is the WS-Addressing action header that the client puts on the request, and the
    ''' service dispatches by that string, not by the method name. ReplyAction names the reply; here
    ''' and in every operation below it is the Action with Response appended, so GetData gives
    ''' GetDataResponse. Renaming the method keeps the call working, but changing either string
    ''' breaks it against the same service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetData", ReplyAction:="http://tempuri.org/IWcfService/GetDataResponse")>  _
    Function GetData(ByVal request As GetDataRequest) As GetDataResponse
    
    ''' <summary>
    ''' XmlSerializerFormat on the interface makes every operation here, and every callback, write
    ''' its message types with XmlSerializer. The XML names therefore come from the Xml attributes
    ''' and public fields of those types, as in XsBytes, not from DataContract attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDataAccessVer", ReplyAction:="http://tempuri.org/IWcfService/GetDataAccessVerResponse")>  _
    Function GetDataAccessVer(ByVal request As GetDataAccessVerRequest) As GetDataAccessVerResponse
    
    ''' <summary>
    ''' None of these operations sets IsOneWay, so each call waits for the service's reply message.
    ''' If no reply arrives within the binding's send timeout, the call throws TimeoutException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/AcceptXs", ReplyAction:="http://tempuri.org/IWcfService/AcceptXsResponse")>  _
    Function AcceptXs(ByVal request As AcceptXsRequest) As AcceptXsResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDataByWcf", ReplyAction:="http://tempuri.org/IWcfService/GetDataByWcfResponse")>  _
    Function GetDataByWcf(ByVal request As GetDataByWcfRequest) As GetDataByWcfResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDataByDset", ReplyAction:="http://tempuri.org/IWcfService/GetDataByDsetResponse")>  _
    Function GetDataByDset(ByVal request As GetDataByDsetRequest) As GetDataByDsetResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDsetBytes", ReplyAction:="http://tempuri.org/IWcfService/GetDsetBytesResponse")>  _
    Function GetDsetBytes(ByVal request As GetDsetBytesRequest) As GetDsetBytesResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDset", ReplyAction:="http://tempuri.org/IWcfService/GetDsetResponse")>  _
    Function GetDset(ByVal request As GetDsetRequest) As GetDsetResponse
    
    ''' <summary>
    ''' SendXs sends oXsByte, a set of XsBytes items that each hold a name and a byte array. It gets
    ''' back SendXsResult, a set of SendXsReturn items that each hold a name and a bOk flag. In
    ''' these types, sName is the only link between an answer and the item it reports on.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/SendXs", ReplyAction:="http://tempuri.org/IWcfService/SendXsResponse")>  _
    Function SendXs(ByVal request As SendXsRequest) As SendXsResponse
    
    ''' <summary>
    ''' The example calls this with five strings and prints getServerDateTimeResult as text. The
    ''' lowercase first letter matters only in the Action string, which must keep it to match the
    ''' service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/getServerDateTime", ReplyAction:="http://tempuri.org/IWcfService/getServerDateTimeResponse")>  _
    Function getServerDateTime(ByVal request As getServerDateTimeRequest) As getServerDateTimeResponse
    
    ''' <summary>
    ''' Each request and response type is a message contract. Its fields marked MessageBodyMember
    ''' become the children of the SOAP body, in their Order. Reordering or renaming those fields
    ''' therefore changes the wire format even when this interface is left untouched.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/VipSubJfDh", ReplyAction:="http://tempuri.org/IWcfService/VipSubJfDhResponse")>  _
    Function VipSubJfDh(ByVal request As VipSubJfDhRequest) As VipSubJfDhResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/VipJfDh", ReplyAction:="http://tempuri.org/IWcfService/VipJfDhResponse")>  _
    Function VipJfDh(ByVal request As VipJfDhRequest) As VipJfDhResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/UpdateOk", ReplyAction:="http://tempuri.org/IWcfService/UpdateOkResponse")>  _
    Function UpdateOk(ByVal request As UpdateOkRequest) As UpdateOkResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/VipFill", ReplyAction:="http://tempuri.org/IWcfService/VipFillResponse")>  _
    Function VipFill(ByVal request As VipFillRequest) As VipFillResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/VipFillV2", ReplyAction:="http://tempuri.org/IWcfService/VipFillV2Response")>  _
    Function VipFillV2(ByVal request As VipFillV2Request) As VipFillV2Response
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/VipJzSub", ReplyAction:="http://tempuri.org/IWcfService/VipJzSubResponse")>  _
    Function VipJzSub(ByVal request As VipJzSubRequest) As VipJzSubResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetSeekZVip", ReplyAction:="http://tempuri.org/IWcfService/GetSeekZVipResponse")>  _
    Function GetSeekZVip(ByVal request As GetSeekZVipRequest) As GetSeekZVipResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetSeekQVip", ReplyAction:="http://tempuri.org/IWcfService/GetSeekQVipResponse")>  _
    Function GetSeekQVip(ByVal request As GetSeekQVipRequest) As GetSeekQVipResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetZVip", ReplyAction:="http://tempuri.org/IWcfService/GetZVipResponse")>  _
    Function GetZVip(ByVal request As GetZVipRequest) As GetZVipResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetQVip", ReplyAction:="http://tempuri.org/IWcfService/GetQVipResponse")>  _
    Function GetQVip(ByVal request As GetQVipRequest) As GetQVipResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/CheckVer", ReplyAction:="http://tempuri.org/IWcfService/CheckVerResponse")>  _
    Function CheckVer(ByVal request As CheckVerRequest) As CheckVerResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/changeVipPassword", ReplyAction:="http://tempuri.org/IWcfService/changeVipPasswordResponse")>  _
    Function changeVipPassword(ByVal request As changeVipPasswordRequest) As changeVipPasswordResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetPdInstSpxx", ReplyAction:="http://tempuri.org/IWcfService/GetPdInstSpxxResponse")>  _
    Function GetPdInstSpxx(ByVal request As GetPdInstSpxxRequest) As GetPdInstSpxxResponse
    
    ''' <summary>
    ''' CheckAndRun and CheckAndRunMore, like RunSql and RunSqlMore, are separate operations with
    ''' their own request types and Actions, so one cannot be sent in place of the other.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/CheckAndRunMore", ReplyAction:="http://tempuri.org/IWcfService/CheckAndRunMoreResponse")>  _
    Function CheckAndRunMore(ByVal request As CheckAndRunMoreRequest) As CheckAndRunMoreResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/RunSqlMore", ReplyAction:="http://tempuri.org/IWcfService/RunSqlMoreResponse")>  _
    Function RunSqlMore(ByVal request As RunSqlMoreRequest) As RunSqlMoreResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/CheckAndRun", ReplyAction:="http://tempuri.org/IWcfService/CheckAndRunResponse")>  _
    Function CheckAndRun(ByVal request As CheckAndRunRequest) As CheckAndRunResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/RunOneOneS", ReplyAction:="http://tempuri.org/IWcfService/RunOneOneSResponse")>  _
    Function RunOneOneS(ByVal request As RunOneOneSRequest) As RunOneOneSResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/RunOneOne", ReplyAction:="http://tempuri.org/IWcfService/RunOneOneResponse")>  _
    Function RunOneOne(ByVal request As RunOneOneRequest) As RunOneOneResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/RunSql", ReplyAction:="http://tempuri.org/IWcfService/RunSqlResponse")>  _
    Function RunSql(ByVal request As RunSqlRequest) As RunSqlResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDataSetByBytes", ReplyAction:="http://tempuri.org/IWcfService/GetDataSetByBytesResponse")>  _
    Function GetDataSetByBytes(ByVal request As GetDataSetByBytesRequest) As GetDataSetByBytesResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetDataTableByBytes", ReplyAction:="http://tempuri.org/IWcfService/GetDataTableByBytesResponse")>  _
    Function GetDataTableByBytes(ByVal request As GetDataTableByBytesRequest) As GetDataTableByBytesResponse
    
    ''' <summary>
    ''' Takes the same sGateWay as CreateLongWcfConnection. The example sends it with its own
    ''' gateway as its last call before Close.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/KillLongWcfConnection", ReplyAction:="http://tempuri.org/IWcfService/KillLongWcfConnectionResponse")>  _
    Function KillLongWcfConnection(ByVal request As KillLongWcfConnectionRequest) As KillLongWcfConnectionResponse
    
    ''' <summary>
    ''' The example's first call: it passes its gateway in sGateWay and prints
    ''' CreateLongWcfConnectionResult. Because it comes first, it is also the call that opens the
    ''' client's channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/CreateLongWcfConnection", ReplyAction:="http://tempuri.org/IWcfService/CreateLongWcfConnectionResponse")>  _
    Function CreateLongWcfConnection(ByVal request As CreateLongWcfConnectionRequest) As CreateLongWcfConnectionResponse
    
    ''' <summary>
    ''' SendMessageRequest carries sid and sMessage. The call returns when the service replies to
    ''' it, while any ReceiveMessage callback arrives separately over the same channel, either
    ''' before or after that return. The example therefore waits on an event that stays set once it
    ''' is set.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/SendMessage", ReplyAction:="http://tempuri.org/IWcfService/SendMessageResponse")>  _
    Function SendMessage(ByVal request As SendMessageRequest) As SendMessageResponse
    
    ''' <summary>
    ''' WcfToWcfRequest has the same sid and sMessage members as SendMessageRequest, but it has its
    ''' own type and Action, so the two are dispatched as separate operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/WcfToWcf", ReplyAction:="http://tempuri.org/IWcfService/WcfToWcfResponse")>  _
    Function WcfToWcf(ByVal request As WcfToWcfRequest) As WcfToWcfResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/Monitor_Command", ReplyAction:="http://tempuri.org/IWcfService/Monitor_CommandResponse")>  _
    Function Monitor_Command(ByVal request As Monitor_CommandRequest) As Monitor_CommandResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetObjectValue", ReplyAction:="http://tempuri.org/IWcfService/GetObjectValueResponse")>  _
    Function GetObjectValue(ByVal request As GetObjectValueRequest) As GetObjectValueResponse
End Interface

''' <summary>
''' The messages that the service sends to the client. Only GetCardId waits for an answer.
''' </summary>
<System.ServiceModel.XmlSerializerFormatAttribute()>  _
Public Interface IWcfServiceCallback
    
    ''' <summary>
    ''' IsOneWay makes this a Sub with no ReplyAction. The service sends the message and never waits
    ''' for the client's handler, so an exception in the handler reaches nothing on the service
    ''' side. The callback Actions still carry IWcfService in their path, and incoming messages are
    ''' matched to these methods by those exact strings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/IWcfService/ReceiveMessage")>  _
    Sub ReceiveMessage(ByVal request As ReceiveMessage)
    
    <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/IWcfService/CodsGetMessage")>  _
    Sub CodsGetMessage(ByVal request As CodsGetMessage)
    
    ''' <summary>
    ''' sData holds ClientInfoBase items, each with an id and an address as text.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/IWcfService/ClientItemAdded")>  _
    Sub ClientItemAdded(ByVal request As ClientItemAdded)
    
    ''' <summary>
    ''' The only two-way callback. The service's call waits until the client's handler returns a
    ''' GetCardIdResponse, which goes back under its ReplyAction, so a slow handler holds up that
    ''' service call. The example answers with the asked sId as the result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IWcfService/GetCardId", ReplyAction:="http://tempuri.org/IWcfService/GetCardIdResponse")>  _
    Function GetCardId(ByVal request As GetCardIdSolicit) As GetCardIdResponse
End Interface

''' <summary>
''' Sends each request to the service over a duplex channel; the callback instance receives
''' what the service sends back unasked.
''' </summary>
Partial Public Class WcfServiceClient
    Inherits System.ServiceModel.DuplexClientBase(Of IWcfService)
    Implements IWcfService
    
    ''' <summary>
    ''' The InstanceContext wraps the object that implements IWcfServiceCallback, and every callback
    ''' of this client goes to that one object. The constructor does not connect: the channel opens
    ''' on the first call. The binding must support duplex, as the example's TCP binding does.
    ''' </summary>
    Public Sub New(ByVal callbackInstance As System.ServiceModel.InstanceContext, ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(callbackInstance, binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' MyBase.Channel is the proxy that DuplexClientBase builds for IWcfService. Every method below
    ''' passes its request through unchanged and returns the service's response, with no checks,
    ''' retries or timeouts of its own. All calls on one client share that one channel.
    ''' </summary>
    Public Function GetData(ByVal request As GetDataRequest) As GetDataResponse Implements IWcfService.GetData
        Return MyBase.Channel.GetData(request)
    End Function
    
    ''' <summary>
    ''' Exceptions from the channel reach the caller as they are: FaultException for a SOAP fault
    ''' from the service, otherwise TimeoutException or CommunicationException. After a
    ''' communication failure the channel is Faulted, and every later call on this client throws
    ''' CommunicationObjectFaultedException, so a new WcfServiceClient is needed.
    ''' </summary>
    Public Function GetDataAccessVer(ByVal request As GetDataAccessVerRequest) As GetDataAccessVerResponse Implements IWcfService.GetDataAccessVer
        Return MyBase.Channel.GetDataAccessVer(request)
    End Function
    
    Public Function AcceptXs(ByVal request As AcceptXsRequest) As AcceptXsResponse Implements IWcfService.AcceptXs
        Return MyBase.Channel.AcceptXs(request)
    End Function
    
    Public Function GetDataByWcf(ByVal request As GetDataByWcfRequest) As GetDataByWcfResponse Implements IWcfService.GetDataByWcf
        Return MyBase.Channel.GetDataByWcf(request)
    End Function
    
    Public Function GetDataByDset(ByVal request As GetDataByDsetRequest) As GetDataByDsetResponse Implements IWcfService.GetDataByDset
        Return MyBase.Channel.GetDataByDset(request)
    End Function
    
    Public Function GetDsetBytes(ByVal request As GetDsetBytesRequest) As GetDsetBytesResponse Implements IWcfService.GetDsetBytes
        Return MyBase.Channel.GetDsetBytes(request)
    End Function
    
    Public Function GetDset(ByVal request As GetDsetRequest) As GetDsetResponse Implements IWcfService.GetDset
        Return MyBase.Channel.GetDset(request)
    End Function
    
    Public Function SendXs(ByVal request As SendXsRequest) As SendXsResponse Implements IWcfService.SendXs
        Return MyBase.Channel.SendXs(request)
    End Function
    
    Public Function getServerDateTime(ByVal request As getServerDateTimeRequest) As getServerDateTimeResponse Implements IWcfService.getServerDateTime
        Return MyBase.Channel.getServerDateTime(request)
    End Function
    
    Public Function VipSubJfDh(ByVal request As VipSubJfDhRequest) As VipSubJfDhResponse Implements IWcfService.VipSubJfDh
        Return MyBase.Channel.VipSubJfDh(request)
    End Function
    
    Public Function VipJfDh(ByVal request As VipJfDhRequest) As VipJfDhResponse Implements IWcfService.VipJfDh
        Return MyBase.Channel.VipJfDh(request)
    End Function
    
    Public Function UpdateOk(ByVal request As UpdateOkRequest) As UpdateOkResponse Implements IWcfService.UpdateOk
        Return MyBase.Channel.UpdateOk(request)
    End Function
    
    Public Function VipFill(ByVal request As VipFillRequest) As VipFillResponse Implements IWcfService.VipFill
        Return MyBase.Channel.VipFill(request)
    End Function
    
    Public Function VipFillV2(ByVal request As VipFillV2Request) As VipFillV2Response Implements IWcfService.VipFillV2
        Return MyBase.Channel.VipFillV2(request)
    End Function
    
    Public Function VipJzSub(ByVal request As VipJzSubRequest) As VipJzSubResponse Implements IWcfService.VipJzSub
        Return MyBase.Channel.VipJzSub(request)
    End Function
    
    Public Function GetSeekZVip(ByVal request As GetSeekZVipRequest) As GetSeekZVipResponse Implements IWcfService.GetSeekZVip
        Return MyBase.Channel.GetSeekZVip(request)
    End Function
    
    Public Function GetSeekQVip(ByVal request As GetSeekQVipRequest) As GetSeekQVipResponse Implements IWcfService.GetSeekQVip
        Return MyBase.Channel.GetSeekQVip(request)
    End Function
    
    Public Function GetZVip(ByVal request As GetZVipRequest) As GetZVipResponse Implements IWcfService.GetZVip
        Return MyBase.Channel.GetZVip(request)
    End Function
    
    Public Function GetQVip(ByVal request As GetQVipRequest) As GetQVipResponse Implements IWcfService.GetQVip
        Return MyBase.Channel.GetQVip(request)
    End Function
    
    Public Function CheckVer(ByVal request As CheckVerRequest) As CheckVerResponse Implements IWcfService.CheckVer
        Return MyBase.Channel.CheckVer(request)
    End Function
    
    Public Function changeVipPassword(ByVal request As changeVipPasswordRequest) As changeVipPasswordResponse Implements IWcfService.changeVipPassword
        Return MyBase.Channel.changeVipPassword(request)
    End Function
    
    Public Function GetPdInstSpxx(ByVal request As GetPdInstSpxxRequest) As GetPdInstSpxxResponse Implements IWcfService.GetPdInstSpxx
        Return MyBase.Channel.GetPdInstSpxx(request)
    End Function
    
    Public Function CheckAndRunMore(ByVal request As CheckAndRunMoreRequest) As CheckAndRunMoreResponse Implements IWcfService.CheckAndRunMore
        Return MyBase.Channel.CheckAndRunMore(request)
    End Function
    
    Public Function RunSqlMore(ByVal request As RunSqlMoreRequest) As RunSqlMoreResponse Implements IWcfService.RunSqlMore
        Return MyBase.Channel.RunSqlMore(request)
    End Function
    
    Public Function CheckAndRun(ByVal request As CheckAndRunRequest) As CheckAndRunResponse Implements IWcfService.CheckAndRun
        Return MyBase.Channel.CheckAndRun(request)
    End Function
    
    Public Function RunOneOneS(ByVal request As RunOneOneSRequest) As RunOneOneSResponse Implements IWcfService.RunOneOneS
        Return MyBase.Channel.RunOneOneS(request)
    End Function
    
    Public Function RunOneOne(ByVal request As RunOneOneRequest) As RunOneOneResponse Implements IWcfService.RunOneOne
        Return MyBase.Channel.RunOneOne(request)
    End Function
    
    Public Function RunSql(ByVal request As RunSqlRequest) As RunSqlResponse Implements IWcfService.RunSql
        Return MyBase.Channel.RunSql(request)
    End Function
    
    ''' <summary>
    ''' The client methods keep the interface's parameter and return types. Code can therefore hold
    ''' a WcfServiceClient as IWcfService and swap in another implementation, such as a test double,
    ''' without changing its callers.
    ''' </summary>
    Public Function GetDataSetByBytes(ByVal request As GetDataSetByBytesRequest) As GetDataSetByBytesResponse Implements IWcfService.GetDataSetByBytes
        Return MyBase.Channel.GetDataSetByBytes(request)
    End Function
    
    Public Function GetDataTableByBytes(ByVal request As GetDataTableByBytesRequest) As GetDataTableByBytesResponse Implements IWcfService.GetDataTableByBytes
        Return MyBase.Channel.GetDataTableByBytes(request)
    End Function
    
    Public Function KillLongWcfConnection(ByVal request As KillLongWcfConnectionRequest) As KillLongWcfConnectionResponse Implements IWcfService.KillLongWcfConnection
        Return MyBase.Channel.KillLongWcfConnection(request)
    End Function
    
    ''' <summary>
    ''' On a new client, whichever method is called first also opens the channel, so an error while
    ''' opening surfaces from that method; in the example this is CreateLongWcfConnection.
    ''' </summary>
    Public Function CreateLongWcfConnection(ByVal request As CreateLongWcfConnectionRequest) As CreateLongWcfConnectionResponse Implements IWcfService.CreateLongWcfConnection
        Return MyBase.Channel.CreateLongWcfConnection(request)
    End Function
    
    Public Function SendMessage(ByVal request As SendMessageRequest) As SendMessageResponse Implements IWcfService.SendMessage
        Return MyBase.Channel.SendMessage(request)
    End Function
    
    Public Function WcfToWcf(ByVal request As WcfToWcfRequest) As WcfToWcfResponse Implements IWcfService.WcfToWcf
        Return MyBase.Channel.WcfToWcf(request)
    End Function
    
    ''' <summary>
    ''' Like every method here, this call is synchronous and the class adds no Async variants, so a
    ''' caller that must not block has to run the call on another thread.
    ''' </summary>
    Public Function Monitor_Command(ByVal request As Monitor_CommandRequest) As Monitor_CommandResponse Implements IWcfService.Monitor_Command
        Return MyBase.Channel.Monitor_Command(request)
    End Function
    
    Public Function GetObjectValue(ByVal request As GetObjectValueRequest) As GetObjectValueResponse Implements IWcfService.GetObjectValue
        Return MyBase.Channel.GetObjectValue(request)
    End Function
End Class
