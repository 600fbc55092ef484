''' <summary>
''' Builds the SOAP body that WCF would send for a request object and checks the XML directly, with
''' no service involved. Body finds the IWcfService operation whose first parameter has the
''' request's type and takes that operation's Action. It serializes the request through a
''' TypedMessageConverter with the XmlSerializer format and SOAP 1.2 with WS-Addressing 1.0, then
''' returns the body element. The tests check several rules on that element: how Nothing and empty
''' arrays are written, the order of elements, the exact casing of names, and the namespaces of
''' array items.
''' </summary>
Public Class WireRulesTests
    ''' <summary>
    ''' Request wrappers and their child elements are expected in this namespace, so lookups below
    ''' combine it with each element name.
    ''' </summary>
    Private Shared ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    Private Shared ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"

    ' The body that WCF writes for a request, converted with the Action that IWcfService declares for it.
    Private Shared Function Body(request As Object) As XElement
        ' Single throws unless exactly one operation takes this request type, so every request
        ' type must be the first parameter of exactly one operation; every operation must also
        ' have at least one parameter, or the index fails.
        Dim operation = GetType(IWcfService).GetMethods().Single(Function(m) m.GetParameters()(0).ParameterType Is request.GetType())
        Dim contract = operation.GetCustomAttributes(GetType(OperationContractAttribute), False).Cast(Of OperationContractAttribute)().Single()
        ' The XmlSerializer format makes the converter use XmlSerializer, whose rules for nil,
        ' order and namespaces are what these tests check.
        Dim converter = TypedMessageConverter.Create(request.GetType(), contract.Action, New XmlSerializerFormatAttribute())
        Using message = converter.ToMessage(request, MessageVersion.Soap12WSAddressing10)
            ' XNode.ReadFrom copies the body into an XElement while the message is still open, so
            ' the returned element can still be used after Using disposes the message.
            Return CType(XNode.ReadFrom(message.GetReaderAtBodyContents()), XElement)
        End Using
    End Function

    <Fact>
    Public Sub NothingIsSentAsNilAndAnEmptyArrayAsAnEmptyElement()
        Dim getData = Body(New GetDataRequest("M", Nothing, "N", "1", "B", "2026-12-15", "10:00"))
        ' A Nothing string is written as an element with xsi:nil="true" rather than being left
        ' out.
        Assert.Equal("true", CStr(getData.Element(Tempuri + "sWcfId").Attribute(Xsi + "nil")))
        Assert.Equal("M", getData.Element(Tempuri + "sMode").Value)

        ' An empty byte array is written as an element with no content and no nil attribute, while
        ' Nothing below gets nil; the receiving end can tell the two apart.
        Dim empty = Body(New AcceptXsRequest(New Byte() {}, "I", "B", "S", "K", "G")).Element(Tempuri + "dZipSet")
        Assert.Equal("", empty.Value)
        Assert.Null(empty.Attribute(Xsi + "nil"))
        Dim missing = Body(New AcceptXsRequest(Nothing, "I", "B", "S", "K", "G")).Element(Tempuri + "dZipSet")
        Assert.Equal("true", CStr(missing.Attribute(Xsi + "nil")))

        Dim names = Body(New changeVipPasswordRequest("1", "K", "Y", "C", "P", "G", "D", Nothing))
        Assert.Equal("true", CStr(names.Element(Tempuri + "sInfo").Attribute(Xsi + "nil")))
    End Sub

    <Fact>
    Public Sub ElementsComeInOrder()
        Dim byWcf = Body(New GetDataByWcfRequest("W", "M", "I", "N", "1", "B", "D", "T"))
        ' The elements follow the constructor's argument order, so the first two values are W and
        ' M, not alphabetical order.
        Assert.Equal({"sWcfMode", "sMode", "sWcfId", "sWcfName", "sNo1", "sBz", "sLastDate", "sLastTime"}, byWcf.Elements().Select(Function(e) e.Name.LocalName))
        Assert.Equal({"W", "M"}, byWcf.Elements().Take(2).Select(Function(e) e.Value))

        Dim jz = Body(New VipJzSubRequest("G", "1", "K", "Y", "N", "L", "O", {CByte(1)}, {CByte(2)}))
        Assert.Equal("sGateWay", jz.Elements().First().Name.LocalName)
        ' Skip(7) reaches the two byte fields, which are written as base64: byte 1 becomes AQ==
        ' and byte 2 becomes Ag==.
        Assert.Equal({"AQ==", "Ag=="}, jz.Elements().Skip(7).Select(Function(e) e.Value))
    End Sub

    <Fact>
    Public Sub NamesKeepTheirOwnSpellings()
        ' The object initializer sets only sGateway; the wrapper element is still named after the
        ' operation.
        Dim access = Body(New GetDataAccessVerRequest With {.sGateway = "G"})
        Assert.Equal(Tempuri + "GetDataAccessVer", access.Name)
        Assert.Equal("G", access.Element(Tempuri + "sGateway").Value)

        Dim time = Body(New getServerDateTimeRequest("M", "1", "K", "I", "G"))
        Assert.Equal(Tempuri + "getServerDateTime", time.Name)
        ' XML names are case-sensitive, so sSKJ must not turn into sSkj, and this request spells
        ' sGateWay where the others spell sGateway.
        Assert.Equal("K", time.Element(Tempuri + "sSKJ").Value)
        Assert.Equal("G", time.Element(Tempuri + "sGateWay").Value)
        Assert.Null(time.Element(Tempuri + "sSkj"))

        Dim password = Body(New changeVipPasswordRequest("1", "K", "Y", "C", "P", "G", "D", {"a"}))
        Assert.Equal(Tempuri + "changeVipPassword", password.Name)
        Assert.Equal("G", password.Element(Tempuri + "sGateway").Value)
    End Sub

    <Fact>
    Public Sub ArrayItemsCarryTheirOwnNamespaces()
        Dim xs = Body(New SendXsRequest("W", 3, {New XsBytes With {.sName = "a", .dBytes = {CByte(1)}}}, "S", "B"))
        Dim item = xs.Element(Tempuri + "oXsByte").Elements().Single()
        ' Each array item is named for its type in the data-contract namespace, not in tempuri.
        Assert.Equal(XNamespace.Get("http://schemas.datacontract.org/2004/07/WcfClientClass") + "XsBytes", item.Name)
        ' The count is written as plain text, so 3 becomes "3".
        Assert.Equal("3", xs.Element(Tempuri + "nRetNum").Value)

        Dim tables = Body(New GetDataSetByBytesRequest("G", "Q", {"A", "B"})).Element(Tempuri + "sTablenames")
        ' Each string in the array is its own string element in the serialization Arrays
        ' namespace.
        Assert.Equal({"A", "B"}, tables.Elements(XNamespace.Get("http://schemas.microsoft.com/2003/10/Serialization/Arrays") + "string").Select(Function(e) e.Value))
    End Sub
End Class
