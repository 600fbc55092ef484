Option Strict On
Option Explicit On



''' <summary>
''' Defines the request and response messages that a WCF client exchanges with the member-card
''' service, with one class for each direction of each operation. Each request class carries its
''' arguments as public fields. WCF writes these fields inside a wrapper element whose name
''' identifies the operation, and each field's Order fixes where its element falls in that
''' sequence. Each response class holds the single result the service returns: either a string
''' or a byte array carried as base64 text. UpdateOkResponse is the exception and carries
''' nothing. The classes share no state, and the only link between a request and its response is
''' the pair of wrapper names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateOkResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class UpdateOkResponse
    
    ''' <summary>
    ''' UpdateOkResponse declares no body members, so its wrapped body is just an empty
    ''' UpdateOkResponse element in the tempuri namespace, and nothing in the reply is read into
    ''' the object.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipFill", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipFillRequest
    
    ''' <summary>
    ''' Because IsWrapped is true, this field is written as a child of a VipFill element rather
    ''' than at the top of the body. The wrapper's name and namespace must match what the
    ''' service expects, or the message will not reach the intended operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    ''' <summary>
    ''' Element sequence follows the Order values (0 to 8 here), not the order of declaration.
    ''' Changing an Order value reorders the XML the service receives, even if the field stays
    ''' in the same place in the source.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing string go out as an element flagged xsi:nil, instead of
    ''' the element being left out. Every string field in this class behaves the same way.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    ''' <summary>
    ''' The element name is the field name exactly as written, including its case. Renaming the
    ''' field changes what goes on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sPassword As String
    
    ''' <summary>
    ''' nJe is a Decimal, a value type with no Nothing state, so it has no IsNullable setting
    ''' and is always written. If the caller never sets it, the service receives 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
    Public nJe As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sInfo As String
    
    ''' <summary>
    ''' sGateWay is the last element of VipFill, at Order 8. In VipJzSubRequest the same-named
    ''' field comes first instead.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' This constructor leaves every string field Nothing and nJe at 0. A caller who uses it
    ''' and then sets only some fields sends the rest as nil elements, or 0 for nJe.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters have the same names as the fields and shadow them, so each assignment
    ''' needs Me to reach the field. Parameter positions mirror Order 0 to 8. For example,
    ''' passing 25.5D as the seventh argument puts 25.5 into nJe, which is written at Order 6.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sId As String, ByVal sPassword As String, ByVal nJe As Decimal, ByVal sInfo As String, ByVal sGateWay As String)
        MyBase.New
        Me.sMode = sMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sId = sId
        Me.sPassword = sPassword
        Me.nJe = nJe
        Me.sInfo = sInfo
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipFillResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipFillResponse
    
    ''' <summary>
    ''' On a reply, the result is matched to this field by its element name VipFillResult and
    ''' its namespace. If the field were renamed, the incoming element would not match and the
    ''' field would stay Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public VipFillResult As String
    
    ''' <summary>
    ''' A nil or missing result element leaves VipFillResult as Nothing. Callers must check for
    ''' that before using the string.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the given string as the whole content of the response and does
    ''' nothing else.
    ''' </summary>
    Public Sub New(ByVal VipFillResult As String)
        MyBase.New
        Me.VipFillResult = VipFillResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipFillV2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipFillV2Request
    
    ''' <summary>
    ''' VipFillV2Request has the same fields as VipFillRequest, plus sNy. The two wrappers
    ''' differ by name, so the service tells the operations apart by the wrapper element alone.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    ''' <summary>
    ''' sNy takes Order 1, which pushes every later field up by one. For example, sNo1 is Order
    ''' 2 here but Order 1 in VipFillRequest, so a message built for one layout does not line up
    ''' with the other.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sPassword As String
    
    ''' <summary>
    ''' As in VipFillRequest, nJe is always sent. Here it sits at Order 7 rather than 6.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
    Public nJe As Decimal
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sInfo As String
    
    ''' <summary>
    ''' sGateWay stays the final element, now at Order 9, after the extra sNy field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' With this constructor, fields not assigned later are sent as nil elements, or as 0 for
    ''' nJe.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument list follows Order 0 to 9 with sNy second. A call copied from the
    ''' VipFillRequest constructor would therefore shift each string into the wrong field. Under
    ''' Option Strict, a string passed where the Decimal nJe is expected is rejected at compile
    ''' time.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sNy As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sId As String, ByVal sPassword As String, ByVal nJe As Decimal, ByVal sInfo As String, ByVal sGateWay As String)
        MyBase.New
        Me.sMode = sMode
        Me.sNy = sNy
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sId = sId
        Me.sPassword = sPassword
        Me.nJe = nJe
        Me.sInfo = sInfo
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipFillV2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipFillV2Response
    
    ''' <summary>
    ''' The result comes back as a VipFillV2Result element inside VipFillV2Response, and only an
    ''' element with that exact name fills this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public VipFillV2Result As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the given string as the only content of the response.
    ''' </summary>
    Public Sub New(ByVal VipFillV2Result As String)
        MyBase.New
        Me.VipFillV2Result = VipFillV2Result
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipJzSub", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipJzSubRequest
    
    ''' <summary>
    ''' Unlike the top-up and lookup requests, VipJzSub puts sGateWay first, at Order 0. The
    ''' service receives it before sNo1, sSkj and sSky.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNy As String
    
    ''' <summary>
    ''' sLsh and sonlyid are plain nillable strings at Order 5 and 6. They come after sNy and
    ''' before the two binary parameters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLsh As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sonlyid As String
    
    ''' <summary>
    ''' DataType base64Binary makes the byte array go out as base64 text inside one element. A
    ''' Nothing array is sent as a nil element. An empty array is sent as an element with no
    ''' text, so the service can tell the two cases apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public oPara() As Byte
    
    ''' <summary>
    ''' oSub follows oPara at Order 8 and is encoded the same way. The contract does not
    ''' constrain its contents; both arrays are passed through as opaque bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public oSub() As Byte
    
    ''' <summary>
    ''' Both byte-array fields start as Nothing, so a request built with this constructor and
    ''' left unfilled sends nil for oPara and oSub.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor assigns array references rather than copies. Any change the caller makes
    ''' to the passed arrays before the message is written is reflected in what is sent.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sNy As String, ByVal sLsh As String, ByVal sonlyid As String, ByVal oPara() As Byte, ByVal oSub() As Byte)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sNy = sNy
        Me.sLsh = sLsh
        Me.sonlyid = sonlyid
        Me.oPara = oPara
        Me.oSub = oSub
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipJzSubResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class VipJzSubResponse
    
    ''' <summary>
    ''' The service's answer arrives as base64 text and is decoded into this byte array. The
    ''' contract does not interpret those bytes; the caller must know their layout.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public VipJzSubResult() As Byte
    
    ''' <summary>
    ''' A nil result element leaves VipJzSubResult as Nothing. Code reading the bytes should
    ''' check for Nothing before using Length.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the given array reference directly, with no copy.
    ''' </summary>
    Public Sub New(ByVal VipJzSubResult() As Byte)
        MyBase.New
        Me.VipJzSubResult = VipJzSubResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSeekZVip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetSeekZVipRequest
    
    ''' <summary>
    ''' GetSeekZVipRequest, GetSeekQVipRequest, GetZVipRequest and GetQVipRequest use the same
    ''' seven fields in the same Order. Only the wrapper name distinguishes them, so choosing
    ''' the wrong class sends the same arguments to a different operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sScanMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    ''' <summary>
    ''' sSeekMode and sSeekId go out as free-form strings. The contract does not limit their
    ''' values, so whatever the caller passes is sent unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekId As String
    
    ''' <summary>
    ''' sGateWay closes the lookup requests at Order 6. Here it is spelled with a capital W, and
    ''' that casing becomes the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' With this constructor, any of the seven strings left unset is sent as a nil element
    ''' rather than being omitted.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments follow the Order sequence exactly: sScanMode at 0 through sGateWay at 6. Since
    ''' every parameter is a String, swapping two of them still compiles and silently sends the
    ''' values under the wrong element names.
    ''' </summary>
    Public Sub New(ByVal sScanMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sSeekMode As String, ByVal sSeekId As String, ByVal sGateWay As String)
        MyBase.New
        Me.sScanMode = sScanMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sSeekMode = sSeekMode
        Me.sSeekId = sSeekId
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSeekZVipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetSeekZVipResponse
    
    ''' <summary>
    ''' The lookup result is a byte array decoded from base64. It is Nothing when the reply
    ''' carries a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetSeekZVipResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the caller's array without copying it.
    ''' </summary>
    Public Sub New(ByVal GetSeekZVipResult() As Byte)
        MyBase.New
        Me.GetSeekZVipResult = GetSeekZVipResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSeekQVip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetSeekQVipRequest
    
    ''' <summary>
    ''' GetSeekQVipRequest has the same field layout as GetSeekZVipRequest. The GetSeekQVip
    ''' wrapper name is what routes it to a different operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sScanMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The positional order matches GetSeekZVipRequest. A call can be moved between the two
    ''' classes without reordering its arguments, but it will then reach the other operation.
    ''' </summary>
    Public Sub New(ByVal sScanMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sSeekMode As String, ByVal sSeekId As String, ByVal sGateWay As String)
        MyBase.New
        Me.sScanMode = sScanMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sSeekMode = sSeekMode
        Me.sSeekId = sSeekId
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetSeekQVipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetSeekQVipResponse
    
    ''' <summary>
    ''' The GetSeekQVipResult element name must match exactly for the reply bytes to land here.
    ''' Otherwise the field stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetSeekQVipResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the reference as given.
    ''' </summary>
    Public Sub New(ByVal GetSeekQVipResult() As Byte)
        MyBase.New
        Me.GetSeekQVipResult = GetSeekQVipResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetZVip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetZVipRequest
    
    ''' <summary>
    ''' GetZVipRequest repeats the seven-field lookup layout under the GetZVip wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sScanMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor assigns all seven strings in Order sequence. Any argument passed as
    ''' Nothing is sent as nil.
    ''' </summary>
    Public Sub New(ByVal sScanMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sSeekMode As String, ByVal sSeekId As String, ByVal sGateWay As String)
        MyBase.New
        Me.sScanMode = sScanMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sSeekMode = sSeekMode
        Me.sSeekId = sSeekId
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetZVipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetZVipResponse
    
    ''' <summary>
    ''' The reply for GetZVip comes back as base64 bytes in the GetZVipResult element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetZVipResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor sets the only field of the response.
    ''' </summary>
    Public Sub New(ByVal GetZVipResult() As Byte)
        MyBase.New
        Me.GetZVipResult = GetZVipResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetQVip", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetQVipRequest
    
    ''' <summary>
    ''' GetQVipRequest is the fourth request with the shared lookup layout, distinguished only
    ''' by its GetQVip wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sScanMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSeekId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument order is the same as in the other three lookup constructors.
    ''' </summary>
    Public Sub New(ByVal sScanMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sSeekMode As String, ByVal sSeekId As String, ByVal sGateWay As String)
        MyBase.New
        Me.sScanMode = sScanMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sSeekMode = sSeekMode
        Me.sSeekId = sSeekId
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetQVipResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetQVipResponse
    
    ''' <summary>
    ''' GetQVipResult holds the decoded base64 reply. It is Nothing on a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetQVipResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the array reference unchanged.
    ''' </summary>
    Public Sub New(ByVal GetQVipResult() As Byte)
        MyBase.New
        Me.GetQVipResult = GetQVipResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckVer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class CheckVerRequest
    
    ''' <summary>
    ''' CheckVer needs only three strings: sNo1, sUpdateId and sGateway, at Order 0 to 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sUpdateId As String
    
    ''' <summary>
    ''' This field is spelled sGateway with a lower-case w, unlike sGateWay in the earlier
    ''' requests. XML element names are case-sensitive, so the spelling must be kept as it is
    ''' for this operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arguments run sNo1, sUpdateId, sGateway, matching Order 0, 1 and 2.
    ''' </summary>
    Public Sub New(ByVal sNo1 As String, ByVal sUpdateId As String, ByVal sGateway As String)
        MyBase.New
        Me.sNo1 = sNo1
        Me.sUpdateId = sUpdateId
        Me.sGateway = sGateway
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="CheckVerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class CheckVerResponse
    
    ''' <summary>
    ''' The CheckVer reply is binary, carried as base64 and decoded into this array. Its
    ''' structure is left to the caller.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public CheckVerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the caller's array without copying.
    ''' </summary>
    Public Sub New(ByVal CheckVerResult() As Byte)
        MyBase.New
        Me.CheckVerResult = CheckVerResult
    End Sub
End Class

''' <summary>
''' The wrapper name changeVipPassword starts with a lower-case c. The element name must keep
''' that exact casing to match the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="changeVipPassword", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class changeVipPasswordRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    ''' <summary>
    ''' sCardId and sNewPassword are ordinary nillable string elements. The contract writes
    ''' sNewPassword as given, with no transformation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sCardId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNewPassword As String
    
    ''' <summary>
    ''' This class also uses the lower-case-w spelling sGateway, here at Order 5 rather than
    ''' first or last.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    ''' <summary>
    ''' sDogId is a nillable string at Order 6. A Nothing value is sent as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sDogId As String
    
    ''' <summary>
    ''' XmlArrayAttribute wraps the whole array in one sInfo element. A Nothing array becomes a
    ''' nil sInfo element, and an empty array becomes an sInfo element with no children. Each
    ''' item is written as a child element in the serialization Arrays namespace, not in the
    ''' tempuri namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.microsoft.com/2003/10/Serialization/Arrays")>  _
    Public sInfo() As String
    
    ''' <summary>
    ''' This constructor leaves sInfo as Nothing, which is sent as a nil element rather than an
    ''' empty list.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The sInfo array is stored by reference. Items the caller changes before the call is sent
    ''' appear in the message. The other arguments follow Order 0 to 6.
    ''' </summary>
    Public Sub New(ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sCardId As String, ByVal sNewPassword As String, ByVal sGateway As String, ByVal sDogId As String, ByVal sInfo() As String)
        MyBase.New
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sCardId = sCardId
        Me.sNewPassword = sNewPassword
        Me.sGateway = sGateway
        Me.sDogId = sDogId
        Me.sInfo = sInfo
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="changeVipPasswordResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class changeVipPasswordResponse
    
    ''' <summary>
    ''' The password-change reply is a single string. It is Nothing when the service returns a
    ''' nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public changeVipPasswordResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the given string as the entire response content.
    ''' </summary>
    Public Sub New(ByVal changeVipPasswordResult As String)
        MyBase.New
        Me.changeVipPasswordResult = changeVipPasswordResult
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPdInstSpxx", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetPdInstSpxxRequest
    
    ''' <summary>
    ''' GetPdInstSpxx puts sGateway first, at Order 0, with the lower-case-w spelling used by
    ''' CheckVer and changeVipPassword.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    ''' <summary>
    ''' iWs is a Short, so it is always sent, defaults to 0 and is limited to the range -32768
    ''' to 32767. Under Option Strict, an Integer must be converted explicitly, and
    ''' CShort(40000) throws an OverflowException before any message is built.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public iWs As Short
    
    ''' <summary>
    ''' sIfBc, sValue, sNy and sBz fill Order 2 to 5 as nillable strings. None of their contents
    ''' are checked here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sIfBc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sValue As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    ''' <summary>
    ''' nPdsl is a Decimal at the final position, Order 9. Like iWs, it has no nil form and goes
    ''' out as 0 when unset.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
    Public nPdsl As Decimal
    
    ''' <summary>
    ''' With this constructor, every string starts as Nothing and both numeric fields start at
    ''' 0. All of these are sent unless changed.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The ten parameters mirror Order 0 to 9. Because iWs is a Short and nPdsl a Decimal,
    ''' mixing up those two positions with a string is caught by Option Strict, but swapping two
    ''' strings is not.
    ''' </summary>
    Public Sub New(ByVal sGateway As String, ByVal iWs As Short, ByVal sIfBc As String, ByVal sValue As String, ByVal sNy As String, ByVal sBz As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal nPdsl As Decimal)
        MyBase.New
        Me.sGateway = sGateway
        Me.iWs = iWs
        Me.sIfBc = sIfBc
        Me.sValue = sValue
        Me.sNy = sNy
        Me.sBz = sBz
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.nPdsl = nPdsl
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetPdInstSpxxResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Public Class GetPdInstSpxxResponse
    
    ''' <summary>
    ''' The GetPdInstSpxx answer is returned as base64 bytes in this field, or Nothing for a nil
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetPdInstSpxxResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor stores the array reference directly into GetPdInstSpxxResult.
    ''' </summary>
    Public Sub New(ByVal GetPdInstSpxxResult() As Byte)
        MyBase.New
        Me.GetPdInstSpxxResult = GetPdInstSpxxResult
    End Sub
End Class
