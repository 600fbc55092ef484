Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetData", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    ''' <summary>
    ''' IsNullable true means a Nothing value is still written, as an empty element marked
    ''' xsi:nil, rather than left out of the message. Every string member in these request
    ''' classes follows that rule.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    ''' <summary>
    ''' sLastDate and sLastTime are plain strings, so no date or time formatting happens here.
    ''' Whatever text the caller assigns is sent unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastTime As String
    
    ''' <summary>
    ''' The parameterless constructor leaves all seven strings Nothing. A request sent without
    ''' assigning any field therefore carries seven nil elements, not an empty wrapper.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow the same order as the Order values, so positional arguments line
    ''' up with the XML sequence. Each parameter shares its field's name, which is why the body
    ''' qualifies every field with Me.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sWcfId As String, ByVal sWcfName As String, ByVal sNo1 As String, ByVal sBz As String, ByVal sLastDate As String, ByVal sLastTime As String)
        MyBase.New
        ' Without the Me. prefix this line would assign the parameter to itself and leave the
        ' field Nothing, because the parameter hides the field inside the constructor.
        Me.sMode = sMode
        Me.sWcfId = sWcfId
        Me.sWcfName = sWcfName
        Me.sNo1 = sNo1
        Me.sBz = sBz
        Me.sLastDate = sLastDate
        Me.sLastTime = sLastTime
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataResponse
    
    ''' <summary>
    ''' DataType base64Binary makes the serializer write the bytes as base64 text, four
    ''' characters for every started group of three bytes. The bytes 1, 2, 3 become AQID, and a
    ''' 1,000-byte payload grows to 1,336 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataResult() As Byte
    
    ''' <summary>
    ''' After this constructor GetDataResult is Nothing. A reply whose element is marked nil
    ''' also leaves it Nothing, so callers must test for Nothing before reading bytes.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Arrays are reference types, so this stores the caller's array rather than a copy. Later
    ''' writes to that array show through GetDataResult.
    ''' </summary>
    Public Sub New(ByVal GetDataResult() As Byte)
        MyBase.New
        Me.GetDataResult = GetDataResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataAccessVer", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataAccessVerRequest
    
    ''' <summary>
    ''' Eleven body members, numbered Order 0 to 10, make up the GetDataAccessVer wrapper.
    ''' Element names come from the field names exactly as spelled, so sGetMode here and sMode
    ''' at Order 5 are two separate elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGetMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfInfo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastNy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastTime As String
    
    ''' <summary>
    ''' sParaVer and sStructureVer are carried only as text. Nothing in these classes parses or
    ''' compares them, so their format is whatever the caller supplies.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sParaVer As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sStructureVer As String
    
    ''' <summary>
    ''' This field is spelled sGateway, while getServerDateTimeRequest and the later requests
    ''' use sGateWay. XML names are case sensitive, so each field must keep its own spelling to
    ''' match its operation's element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    ''' <summary>
    ''' With every field left Nothing, the request goes out as eleven nil elements inside the
    ''' GetDataAccessVer wrapper.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' All eleven parameters are String, so swapping two arguments still compiles but sends
    ''' each value under the other's element name. Named arguments at call sites guard against
    ''' this.
    ''' </summary>
    Public Sub New(ByVal sGetMode As String, ByVal sWcfInfo As String, ByVal sBz As String, ByVal sSc As String, ByVal sSkj As String, ByVal sMode As String, ByVal sLastNy As String, ByVal sLastTime As String, ByVal sParaVer As String, ByVal sStructureVer As String, ByVal sGateway As String)
        MyBase.New
        Me.sGetMode = sGetMode
        Me.sWcfInfo = sWcfInfo
        Me.sBz = sBz
        Me.sSc = sSc
        Me.sSkj = sSkj
        Me.sMode = sMode
        Me.sLastNy = sLastNy
        Me.sLastTime = sLastTime
        Me.sParaVer = sParaVer
        Me.sStructureVer = sStructureVer
        Me.sGateway = sGateway
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataAccessVerResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataAccessVerResponse
    
    ''' <summary>
    ''' The version check's reply has the same shape as the GetData reply: one nullable base64
    ''' byte array at Order 0, which is Nothing when the service sends a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataAccessVerResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The result array is kept by reference, exactly as passed.
    ''' </summary>
    Public Sub New(ByVal GetDataAccessVerResult() As Byte)
        MyBase.New
        Me.GetDataAccessVerResult = GetDataAccessVerResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AcceptXs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class AcceptXsRequest
    
    ''' <summary>
    ''' dZipSet leads the AcceptXs body at Order 0 and travels as base64, so a 30,000-byte
    ''' archive becomes 40,000 characters of element text. This class does not inspect or
    ''' validate the bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public dZipSet() As Byte
    
    ''' <summary>
    ''' The five strings from sWcfInfo to sGateway follow the byte payload at Order 1 to 5, in
    ''' the same relative order as the matching fields of GetDataAccessVerRequest, minus the
    ''' mode and version members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfInfo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSc As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateway As String
    
    ''' <summary>
    ''' Left unassigned, dZipSet is sent as a nil element. That is distinct from a zero-length
    ''' array, which is written as an empty element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches the Order values: bytes first, then the five strings.
    ''' </summary>
    Public Sub New(ByVal dZipSet() As Byte, ByVal sWcfInfo As String, ByVal sBz As String, ByVal sSc As String, ByVal sSkj As String, ByVal sGateway As String)
        MyBase.New
        ' Only the reference to the caller's byte array is kept. The buffer must not be reused
        ' or cleared before the request has been serialized.
        Me.dZipSet = dZipSet
        Me.sWcfInfo = sWcfInfo
        Me.sBz = sBz
        Me.sSc = sSc
        Me.sSkj = sSkj
        Me.sGateway = sGateway
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="AcceptXsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class AcceptXsResponse
    
    ''' <summary>
    ''' AcceptXsResult comes back as a nullable base64 byte array at Order 0. A nil reply leaves
    ''' it Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public AcceptXsResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The result array is stored as given, not copied.
    ''' </summary>
    Public Sub New(ByVal AcceptXsResult() As Byte)
        MyBase.New
        Me.AcceptXsResult = AcceptXsResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByWcf", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataByWcfRequest
    
    ''' <summary>
    ''' sWcfMode takes Order 0, which pushes the other seven members one place later than in
    ''' GetDataRequest, even though they carry the same names. The two contracts are not
    ''' interchangeable on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastTime As String
    
    ''' <summary>
    ''' Used unassigned, the request sends eight nil elements inside the GetDataByWcf wrapper.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The eight string parameters run in the same sequence as Order 0 to 7. sWcfMode comes
    ''' first, so an argument list copied from a GetDataRequest call would shift every value one
    ''' element along.
    ''' </summary>
    Public Sub New(ByVal sWcfMode As String, ByVal sMode As String, ByVal sWcfId As String, ByVal sWcfName As String, ByVal sNo1 As String, ByVal sBz As String, ByVal sLastDate As String, ByVal sLastTime As String)
        MyBase.New
        Me.sWcfMode = sWcfMode
        Me.sMode = sMode
        Me.sWcfId = sWcfId
        Me.sWcfName = sWcfName
        Me.sNo1 = sNo1
        Me.sBz = sBz
        Me.sLastDate = sLastDate
        Me.sLastTime = sLastTime
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByWcfResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataByWcfResponse
    
    ''' <summary>
    ''' The reply member is a nullable base64 byte array at Order 0, named after the operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataByWcfResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor stores the caller's array reference directly.
    ''' </summary>
    Public Sub New(ByVal GetDataByWcfResult() As Byte)
        MyBase.New
        Me.GetDataByWcfResult = GetDataByWcfResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByDset", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataByDsetRequest
    
    ''' <summary>
    ''' The fields and Order values match GetDataRequest one for one. Only the wrapper name
    ''' GetDataByDset differs, and that name decides which operation the service dispatches to.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sWcfName As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sBz As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastDate As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sLastTime As String
    
    ''' <summary>
    ''' With no field assigned, all seven strings go out as nil elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order mirrors Order 0 to 6, the same sequence used by the GetDataRequest
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sWcfId As String, ByVal sWcfName As String, ByVal sNo1 As String, ByVal sBz As String, ByVal sLastDate As String, ByVal sLastTime As String)
        MyBase.New
        Me.sMode = sMode
        Me.sWcfId = sWcfId
        Me.sWcfName = sWcfName
        Me.sNo1 = sNo1
        Me.sBz = sBz
        Me.sLastDate = sLastDate
        Me.sLastTime = sLastTime
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDataByDsetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDataByDsetResponse
    
    ''' <summary>
    ''' GetDataByDsetResult is a nullable base64 byte array at Order 0. Despite the operation
    ''' name, the reply here is raw bytes, not a DataSet object.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDataByDsetResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array is kept by reference.
    ''' </summary>
    Public Sub New(ByVal GetDataByDsetResult() As Byte)
        MyBase.New
        Me.GetDataByDsetResult = GetDataByDsetResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDsetBytes", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDsetBytesRequest
    
    ''' <summary>
    ''' The class has no body members, so the message body is only the empty GetDsetBytes
    ''' wrapper element. There is nothing to set before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDsetBytesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDsetBytesResponse
    
    ''' <summary>
    ''' The reply carries a single nullable base64 byte array. Compare GetDsetResponse, whose
    ''' reply is a DataSet rather than bytes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public GetDsetBytesResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The given array is stored without copying.
    ''' </summary>
    Public Sub New(ByVal GetDsetBytesResult() As Byte)
        MyBase.New
        Me.GetDsetBytesResult = GetDsetBytesResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDset", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDsetRequest
    
    ''' <summary>
    ''' Like GetDsetBytesRequest, this request carries no members; only the wrapper name GetDset
    ''' tells the two calls apart.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="GetDsetResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class GetDsetResponse
    
    ''' <summary>
    ''' DataSet implements IXmlSerializable, so it is written and read through its own XML logic
    ''' and carries its schema along with its rows. A nil element leaves the field Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public GetDsetResult As System.Data.DataSet
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The DataSet is stored by reference. Changes the caller makes to it afterwards are
    ''' visible through GetDsetResult.
    ''' </summary>
    Public Sub New(ByVal GetDsetResult As System.Data.DataSet)
        MyBase.New
        Me.GetDsetResult = GetDsetResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendXs", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SendXsRequest
    
    ''' <summary>
    ''' This field has no s prefix, so the element is named WcfMode, not sWcfMode as in
    ''' GetDataByWcfRequest. The spelling must stay as it is to match the service.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public WcfMode As String
    
    ''' <summary>
    ''' nRetNum is a Short with no XmlElement attribute, so it is always written and can never
    ''' be nil. It holds -32,768 to 32,767 and is 0 when the parameterless constructor is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
    Public nRetNum As Short
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
    Public oXsByte() As XsBytes
    
    ''' <summary>
    ''' sXsSharedPath and sXsBackPath are sent as plain strings. No path checking or
    ''' normalisation happens in this class.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sXsSharedPath As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sXsBackPath As String
    
    ''' <summary>
    ''' Without arguments, WcfMode, oXsByte and both paths go out as nil elements, while nRetNum
    ''' is written as 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters follow Order 0 to 4, and the Short sits second. Passing an Integer there
    ''' fails under Option Strict, so call sites must narrow explicitly.
    ''' </summary>
    Public Sub New(ByVal WcfMode As String, ByVal nRetNum As Short, ByVal oXsByte() As XsBytes, ByVal sXsSharedPath As String, ByVal sXsBackPath As String)
        MyBase.New
        Me.WcfMode = WcfMode
        Me.nRetNum = nRetNum
        ' Only the array reference is stored. The XsBytes items inside it are the caller's own
        ' objects, and any change to them before sending affects what is serialized.
        Me.oXsByte = oXsByte
        Me.sXsSharedPath = sXsSharedPath
        Me.sXsBackPath = sXsBackPath
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="SendXsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class SendXsResponse
    
    ''' <summary>
    ''' The reply is an array of SendXsReturn items, read from the WcfClientClass namespace. A
    ''' nil wrapper yields Nothing, and a wrapper with no children yields a zero-length array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
    Public SendXsResult() As SendXsReturn
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor keeps the passed array as is.
    ''' </summary>
    Public Sub New(ByVal SendXsResult() As SendXsReturn)
        MyBase.New
        Me.SendXsResult = SendXsResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getServerDateTime", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class getServerDateTimeRequest
    
    ''' <summary>
    ''' The wrapper name getServerDateTime starts with a lower-case letter, unlike the other
    ''' operations. XML names are case sensitive, so the wrapper must keep that spelling
    ''' exactly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    ''' <summary>
    ''' This member is spelled sSKJ, in capitals, while the other requests use sSkj. The element
    ''' name differs in case, so the two spellings must not be unified.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSKJ As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sInfo As String
    
    ''' <summary>
    ''' sGateWay comes last at Order 4. Its capital W matches the VIP and UpdateOk requests, not
    ''' the sGateway members of GetDataAccessVerRequest and AcceptXsRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' Unassigned, the five strings are sent as nil elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The arguments are taken in Order 0 to 4 sequence and assigned one for one.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sNo1 As String, ByVal sSKJ As String, ByVal sInfo As String, ByVal sGateWay As String)
        MyBase.New
        Me.sMode = sMode
        Me.sNo1 = sNo1
        Me.sSKJ = sSKJ
        Me.sInfo = sInfo
        Me.sGateWay = sGateWay
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="getServerDateTimeResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class getServerDateTimeResponse
    
    ''' <summary>
    ''' The server time arrives as a string, not a DateTime. This class does no parsing, so the
    ''' caller must handle whatever format the service returns, as well as Nothing for a nil
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public getServerDateTimeResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The constructor stores the string unchanged.
    ''' </summary>
    Public Sub New(ByVal getServerDateTimeResult As String)
        MyBase.New
        Me.getServerDateTimeResult = getServerDateTimeResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipSubJfDh", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class VipSubJfDhRequest
    
    ''' <summary>
    ''' Unlike the other requests, sGateWay is the first member here at Order 0, so its position
    ''' cannot be copied from them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNy As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sOnlyid As String
    
    ''' <summary>
    ''' oPara and oSub are two separate nullable base64 byte arrays at Order 6 and 7, after the
    ''' six strings. Each grows by a third when encoded, so 600 bytes becomes 800 characters.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public oPara() As Byte
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public oSub() As Byte
    
    ''' <summary>
    ''' With nothing assigned, both byte arrays and all six strings are sent as nil elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter order matches Order 0 to 7. The two byte-array parameters come last and
    ''' are stored by reference.
    ''' </summary>
    Public Sub New(ByVal sGateWay As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sNy As String, ByVal sOnlyid As String, ByVal oPara() As Byte, ByVal oSub() As Byte)
        MyBase.New
        Me.sGateWay = sGateWay
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sNy = sNy
        Me.sOnlyid = sOnlyid
        Me.oPara = oPara
        Me.oSub = oSub
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipSubJfDhResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class VipSubJfDhResponse
    
    ''' <summary>
    ''' The point redemption submission returns a plain string rather than bytes. A nil element
    ''' leaves it Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public VipSubJfDhResult As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal VipSubJfDhResult As String)
        MyBase.New
        Me.VipSubJfDhResult = VipSubJfDhResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipJfDh", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class VipJfDhRequest
    
    ''' <summary>
    ''' VipJfDh carries nine members at Order 0 to 8. The only non-string member is nJe at Order
    ''' 6.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sPassword As String
    
    ''' <summary>
    ''' nJe is a Decimal with no XmlElement attribute, so it is always written and never nil,
    ''' and it defaults to 0. XmlSerializer formats it with invariant culture, so 12.5 is sent
    ''' as 12.5 whatever the machine's regional settings.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
    Public nJe As DECIMAL
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sInfo As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' The parameterless constructor sends eight nil strings plus nJe as 0.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameters line up with Order 0 to 8, with the Decimal in seventh place. Under
    ''' Option Strict, a Double argument needs an explicit conversion.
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

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="VipJfDhResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class VipJfDhResponse
    
    ''' <summary>
    ''' The redemption reply is a nullable base64 byte array, unlike VipSubJfDhResponse, whose
    ''' result is a string.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public VipJfDhResult() As Byte
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The array is kept by reference.
    ''' </summary>
    Public Sub New(ByVal VipJfDhResult() As Byte)
        MyBase.New
        Me.VipJfDhResult = VipJfDhResult
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(WrapperName:="UpdateOk", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
Partial Public Class UpdateOkRequest
    
    ''' <summary>
    ''' UpdateOk carries six strings at Order 0 to 5. sMode, sNo1, sSkj and sSky keep the same
    ''' spelling and order as in VipJfDhRequest.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMode As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sNo1 As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSkj As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sSky As String
    
    ''' <summary>
    ''' sMessage is free text, sent unchanged. The serializer escapes characters such as an
    ''' ampersand or a less-than sign on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sMessage As String
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5), System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sGateWay As String
    
    ''' <summary>
    ''' Left unassigned, all six members are written as nil elements inside the UpdateOk
    ''' wrapper.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Six String parameters in Order sequence: as with the other constructors, transposing two
    ''' arguments compiles silently and mislabels both values.
    ''' </summary>
    Public Sub New(ByVal sMode As String, ByVal sNo1 As String, ByVal sSkj As String, ByVal sSky As String, ByVal sMessage As String, ByVal sGateWay As String)
        MyBase.New
        Me.sMode = sMode
        Me.sNo1 = sNo1
        Me.sSkj = sSkj
        Me.sSky = sSky
        Me.sMessage = sMessage
        Me.sGateWay = sGateWay
    End Sub
End Class
