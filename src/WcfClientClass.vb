Option Strict On
Option Explicit On



''' <summary>
''' One named block of sales data, an item of SendXsRequest.oXsByte.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
Partial Public Class XsBytes
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sName As String
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
    Public dBytes() As Byte
End Class

''' <summary>
''' The service's answer for one XsBytes item, an item of SendXsResponse.SendXsResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
Partial Public Class SendXsReturn
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sName As String
    
    Public bOk As Boolean
End Class

''' <summary>
''' One client of the service, an item of ClientItemAdded.sData.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://schemas.datacontract.org/2004/07/WcfClientClass")>  _
Partial Public Class ClientInfoBase
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sId As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public sIp As String
End Class
