Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAndRunMore", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CheckAndRunMoreRequest
    
    ''' <summary>
    ''' The body is enclosed in one wrapper element named CheckAndRunMore in the tempuri.org
    ''' namespace, and Order 0 puts this member first inside it. The member namespace, element
    ''' name and order must all match what the service expects, or the service will not bind the
    ''' element to its parameter. Because IsNullable is set, a Nothing value is still written as
    ''' an element marked xsi:nil rather than being left out.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' DataType base64Binary sends the byte array as base64 text inside a single element, so
    ''' every three bytes become four characters and a large table grows by about a third on the
    ''' wire. Nothing is sent as a nil element, while an empty array gives an empty element, so
    ''' the two cases stay distinct. These attributes are listed in the reverse order from the
    ''' field above, which has no effect on the message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true),  _
     System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public dTableBytes() As Byte
    
    ''' <summary>
    ''' The empty constructor lets the message be built with every field at its default and
    ''' filled in afterwards. Both fields start as Nothing, and if they are never set they are
    ''' sent as nil elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array is stored by reference and not copied. Whatever the caller writes into it
    ''' before the message is sent is what goes out. The class is marked DebuggerStepThrough, so
    ''' the debugger steps over this constructor instead of into it.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal dTableBytes() As Byte)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.dTableBytes = dTableBytes
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAndRunMoreResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CheckAndRunMoreResponse
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so this member has no nullable setting and always holds
    ''' True or False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public CheckAndRunMoreResult As Boolean
    
    ''' <summary>
    ''' After this constructor the result reads False, which cannot be told apart from a False
    ''' that really came back from the service.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CheckAndRunMoreResult As Boolean)
        MyBase.New
        Me.CheckAndRunMoreResult = CheckAndRunMoreResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunSqlMore", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunSqlMoreRequest
    
    ''' <summary>
    ''' This field is spelled sGateway with a lower-case w, and the element name follows that
    ''' spelling. Every other message sends sGateWay instead. XML names are case-sensitive, so
    ''' renaming the field to match the others would change the element the service reads.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    ''' <summary>
    ''' This has the same shape as the byte member of CheckAndRunMoreRequest. Only the wrapper
    ''' name RunSqlMore tells the two operations apart on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public dTableBytes() As Byte
    
    ''' <summary>
    ''' The class is Partial, so members can be added in another part. Only members carrying
    ''' MessageBodyMember become part of the message; any others stay local to the client.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow the element order, gateway first and then the table bytes. Passing
    ''' Nothing for either still produces the element, marked nil.
    ''' </summary>
    Public Sub New(ByVal sGateway As String, ByVal dTableBytes() As Byte)
        MyBase.New
        Me.sGateway = sGateway
        Me.dTableBytes = dTableBytes
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunSqlMoreResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunSqlMoreResponse
    
    ''' <summary>
    ''' The reply carries one Boolean. A caller that needs to know why it is False gets nothing
    ''' more from this message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public RunSqlMoreResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RunSqlMoreResult As Boolean)
        MyBase.New
        Me.RunSqlMoreResult = RunSqlMoreResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAndRun", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CheckAndRunRequest
    
    ''' <summary>
    ''' Four strings travel in Order 0 to 3. The three SQL strings are told apart only by
    ''' element name and position, not by type. If two arguments are swapped in a constructor
    ''' call, each statement is sent under the other's name and nothing reports an error.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSqlCheck As String
    
    ''' <summary>
    ''' sSqlHaveRun sits between sSqlCheck and sSqlNoHaveRun at Order 2. Inserting a new member
    ''' means renumbering the ones after it, or the element order no longer matches the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSqlHaveRun As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSqlNoHaveRun As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order mirrors the element order, so the fourth argument always becomes
    ''' sSqlNoHaveRun. Any of the four may be Nothing and is then sent as nil.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal sSqlCheck As String, ByVal sSqlHaveRun As String, ByVal sSqlNoHaveRun As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSqlCheck = sSqlCheck
        Me.sSqlHaveRun = sSqlHaveRun
        Me.sSqlNoHaveRun = sSqlNoHaveRun
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckAndRunResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CheckAndRunResponse
    
    ''' <summary>
    ''' As with the other Boolean replies, the parameterless constructor leaves this False until
    ''' a value is assigned.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
    Public CheckAndRunResult As Boolean
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CheckAndRunResult As Boolean)
        MyBase.New
        Me.CheckAndRunResult = CheckAndRunResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunOneOneS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunOneOneSRequest
    
    ''' <summary>
    ''' RunOneOneS and RunOneOne carry identical three-string bodies, and only their wrapper
    ''' names differ. The service picks the operation by wrapper element, not by the shape of
    ''' the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSql As String
    
    ''' <summary>
    ''' sMode is plain text. Nothing in this class limits its values, so the meaning of each
    ''' value lies entirely with the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sGateWay As String, ByVal sSql As String, ByVal sMode As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSql = sSql
        Me.sMode = sMode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunOneOneSResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunOneOneSResponse
    
    ''' <summary>
    ''' The single string result is Nothing both after the empty constructor and when the reply
    ''' carries a nil element. A caller should test for Nothing before using it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public RunOneOneSResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RunOneOneSResult As String)
        MyBase.New
        Me.RunOneOneSResult = RunOneOneSResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunOneOne", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunOneOneRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' sSql goes out exactly as given, at Order 1, with no escaping or checking on the client
    ''' side.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSql As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments are taken in element order: gateway, statement, mode.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal sSql As String, ByVal sMode As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSql = sSql
        Me.sMode = sMode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunOneOneResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunOneOneResponse
    
    ''' <summary>
    ''' The string reply comes back under the element name RunOneOneResult. Renaming the field
    ''' would change the element name and break reading the reply.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public RunOneOneResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RunOneOneResult As String)
        MyBase.New
        Me.RunOneOneResult = RunOneOneResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunSql", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunSqlRequest
    
    ''' <summary>
    ''' The request sends only the gateway and a single statement string, in that order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSql As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sGateWay As String, ByVal sSql As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSql = sSql
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="RunSqlResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class RunSqlResponse
    
    ''' <summary>
    ''' RunSqlResponse has no body members, so the reply is just an empty RunSqlResponse
    ''' wrapper. It confirms only that the call returned; the caller gets no row count or status
    ''' from it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSetByBytes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataSetByBytesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSql As String
    
    ''' <summary>
    ''' XmlArray with IsNullable writes sTablenames as one element holding a child for each
    ''' name, each child in the serialization Arrays namespace. For example, a value of
    ''' {"A","B"} gives two child elements in that order. A Nothing array becomes a nil element,
    ''' and an empty array becomes an element with no children.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.microsoft.com/2003/10/Serialization/Arrays")>  _
    Public sTablenames() As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The table name array is stored by reference, like the byte arrays elsewhere. Editing it
    ''' after construction changes what is sent.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal sSql As String, ByVal sTablenames() As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSql = sSql
        Me.sTablenames = sTablenames
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataSetByBytesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataSetByBytesResponse
    
    ''' <summary>
    ''' The dataset comes back as one base64 element, which is decoded to a byte array. Nothing
    ''' here says how those bytes are laid out, so turning them back into tables depends on code
    ''' outside this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataSetByBytesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDataSetByBytesResult() As Byte)
        MyBase.New
        Me.GetDataSetByBytesResult = GetDataSetByBytesResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataTableByBytes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataTableByBytesRequest
    
    ''' <summary>
    ''' This request has the same gateway-and-statement body as RunSqlRequest, but replies with
    ''' bytes instead of an empty message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSql As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sGateWay As String, ByVal sSql As String)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sSql = sSql
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataTableByBytesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataTableByBytesResponse
    
    ''' <summary>
    ''' A nil element in the reply leaves this array Nothing, while an empty element gives a
    ''' zero-length array. Callers should handle both before decoding.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataTableByBytesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDataTableByBytesResult() As Byte)
        MyBase.New
        Me.GetDataTableByBytesResult = GetDataTableByBytesResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="KillLongWcfConnection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class KillLongWcfConnectionRequest
    
    ''' <summary>
    ''' Only the gateway string is sent. The same sGateWay element appears in
    ''' CreateLongWcfConnectionRequest, so both requests address a connection by that one value.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sGateWay As String)
        MyBase.New
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="KillLongWcfConnectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class KillLongWcfConnectionResponse
    
    ''' <summary>
    ''' The reply is an empty wrapper, so the client cannot tell from it whether anything was
    ''' closed.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLongWcfConnection", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CreateLongWcfConnectionRequest
    
    ''' <summary>
    ''' This body is identical to KillLongWcfConnectionRequest. Only the wrapper name separates
    ''' opening from closing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sGateWay As String)
        MyBase.New
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CreateLongWcfConnectionResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CreateLongWcfConnectionResponse
    
    ''' <summary>
    ''' The result is a string, and Nothing when the reply carries nil. Its content is not
    ''' interpreted by this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public CreateLongWcfConnectionResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CreateLongWcfConnectionResult As String)
        MyBase.New
        Me.CreateLongWcfConnectionResult = CreateLongWcfConnectionResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SendMessageRequest
    
    ''' <summary>
    ''' sid is spelled in lower case here, but sId in the monitoring and value messages. The
    ''' element names differ accordingly, so the spelling must stay as it is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sid As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMessage As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the element order, sid then sMessage.
    ''' </summary>
    Public Sub New(ByVal sid As String, ByVal sMessage As String)
        MyBase.New
        Me.sid = sid
        Me.sMessage = sMessage
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendMessageResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SendMessageResponse
    
    ''' <summary>
    ''' This reply has no members, so the call returns nothing the caller can inspect.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="WcfToWcf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class WcfToWcfRequest
    
    ''' <summary>
    ''' WcfToWcf has exactly the body of SendMessageRequest, including the lower-case sid. Only
    ''' the wrapper name routes it to a different operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sid As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMessage As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sid As String, ByVal sMessage As String)
        MyBase.New
        Me.sid = sid
        Me.sMessage = sMessage
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="WcfToWcfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class WcfToWcfResponse
    
    ''' <summary>
    ''' This reply is also an empty wrapper with nothing to read.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Monitor_Command", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class Monitor_CommandRequest
    
    ''' <summary>
    ''' Three strings are sent in Order 0 to 2: identifier, command and mode. The command text
    ''' is passed through unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sCommand As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sId As String, ByVal sCommand As String, ByVal sMode As String)
        MyBase.New
        Me.sId = sId
        Me.sCommand = sCommand
        Me.sMode = sMode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="Monitor_CommandResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class Monitor_CommandResponse
    
    ''' <summary>
    ''' The empty Monitor_CommandResponse wrapper means the command's outcome is not returned
    ''' through this message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetObjectValue", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetObjectValueRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    ''' <summary>
    ''' sGet is sent at Order 1, between the identifier and the mode. The request has the same
    ''' three-string shape as Monitor_CommandRequest, under a different wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGet As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sId As String, ByVal sGet As String, ByVal sMode As String)
        MyBase.New
        Me.sId = sId
        Me.sGet = sGet
        Me.sMode = sMode
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetObjectValueResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetObjectValueResponse
    
    ''' <summary>
    ''' The result is typed Object, so the XmlSerializer marks the value with xsi:type and can
    ''' read back only types it knows. With Option Strict On, the caller must convert the result
    ''' explicitly, for example with CStr or DirectCast, before using it as a specific type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetObjectValueResult As Object
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Any object can be assigned here. Only types the serializer can write will survive being
    ''' sent.
    ''' </summary>
    Public Sub New(ByVal GetObjectValueResult As Object)
        MyBase.New
        Me.GetObjectValueResult = GetObjectValueResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ReceiveMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class ReceiveMessage
    
    ''' <summary>
    ''' The class name ReceiveMessage doubles as the wrapper name, with no Request or Response
    ''' suffix. Its body is sId then sMessage, both nullable strings.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMessage As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sId As String, ByVal sMessage As String)
        MyBase.New
        Me.sId = sId
        Me.sMessage = sMessage
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CodsGetMessage", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class CodsGetMessage
    
    ''' <summary>
    ''' CodsGetMessage has the same two-string body as ReceiveMessage under its own wrapper
    ''' name. Only that name tells the two apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMessage As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal sId As String, ByVal sMessage As String)
        MyBase.New
        Me.sId = sId
        Me.sMessage = sMessage
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="ClientItemAdded", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class ClientItemAdded
    
    ''' <summary>
    ''' Each array item is written in the WcfClientClass data contract namespace rather than
    ''' tempuri.org. That namespace must match the one the items are declared with, or the items
    ''' will not be read. A Nothing array goes out as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
    Public sData() As ClientInfoBase
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The ClientInfoBase array is kept by reference, so later changes to its elements by the
    ''' caller are reflected in the message.
    ''' </summary>
    Public Sub New(ByVal sData() As ClientInfoBase)
        MyBase.New
        Me.sData = sData
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCardId", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetCardIdSolicit
    
    ''' <summary>
    ''' The class is named GetCardIdSolicit, but its wrapper is GetCardId. Only the wrapper name
    ''' appears on the wire, so renaming the class does not change the message. The reply is
    ''' read through GetCardIdResponse.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The single argument fills sId. Passing Nothing still sends the element, marked nil.
    ''' </summary>
    Public Sub New(ByVal sId As String)
        MyBase.New
        Me.sId = sId
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetCardIdResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetCardIdResponse
    
    ''' <summary>
    ''' The card identifier returns as a string under GetCardIdResult. It is Nothing when the
    ''' reply carries nil, so callers should check before using it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetCardIdResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetCardIdResult As String)
        MyBase.New
        Me.GetCardIdResult = GetCardIdResult
    End Sub
End Class
