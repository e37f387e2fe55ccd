' Message contract classes for calls to a SOAP service through WCF. Request classes hold public
' fields that WCF writes into the outgoing message, and Response classes hold fields that WCF
' fills from the reply. Each class has a parameterless constructor, which leaves every field at
' its default so the object can be filled field by field. Each also has a constructor that takes
' one argument per field in declaration order. Wrapped contracts put their body fields inside one
' element named by WrapperName, in the sequence fixed by each Order value, while authenticated
' requests send their authentication object as a SOAP header. Instances share no state, and every
' wire name comes from the attributes and field names, so renaming a field or changing an Order
' changes what the service receives.
Namespace ws

    ''' <summary>
    ''' Request for the DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference operation.
    ''' IsWrapped true means the ten body fields become child elements of a single element named by
    ''' WrapperName. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced hides the type from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReference", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest

        ''' <summary>
        ''' Written as a SOAP message header rather than a body element, so it takes no part in the
        ''' Order sequence below. The service reads it from the header under the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' Order values run from 0 to 9 and fix the sequence of body elements inside the wrapper.
        ''' Changing a number or a field name alters the XML the service gets, even though the class
        ''' still compiles.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public blInitial As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iSaleID As Integer

        ''' <summary>
        ''' A DataSet serializes itself as XML with its schema and rows. Every table held in this
        ''' DataSet when the message is sent goes into the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsSaleLocal As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sFilter As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public iStockSiteID As Integer

        ''' <summary>
        ''' SiteID, iStockSiteID and iFulfillmentSiteID are three separate Integer elements. Passing
        ''' them to the constructor in the wrong positions compiles without complaint and sends the
        ''' wrong sites.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iFulfillmentSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public WorkStationID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ObjectTypeID As Integer

        ''' <summary>
        ''' strDealerCode is the last body element here (Order 9), while other requests in this
        ''' namespace place it first or in the middle. Each contract keeps its own order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String

        ''' <summary>
        ''' Leaves the header object, DataSet and strings as Nothing, blInitial as False and every
        ''' Integer as 0. Any field the caller does not set is sent with that default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameter order is the header followed by body Order 0 through 9. The authentication
        ''' object and DataSet are reference types, so only their references are stored, and changes
        ''' made to them before the message is sent show up in it.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal SiteID As Integer, ByVal iFulfillmentSiteID As Integer, ByVal WorkStationID As Integer, ByVal ObjectTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.blInitial = blInitial
            Me.iSaleID = iSaleID
            Me.dsSaleLocal = dsSaleLocal
            Me.sFilter = sFilter
            Me.iStockSiteID = iStockSiteID
            Me.SiteID = SiteID
            Me.iFulfillmentSiteID = iFulfillmentSiteID
            Me.WorkStationID = WorkStationID
            Me.ObjectTypeID = ObjectTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for the request above. Its WrapperName is the request's wrapper name with "Response"
    ''' appended, and it carries one body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResponse

        ''' <summary>
        ''' Declared as an array of Object, so elements reach the caller with no specific static
        ''' type and must be cast or inspected before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given array reference as is; the elements are not copied.
        ''' </summary>
        Public Sub New(ByVal DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult() As Object)
            MyBase.New
            Me.DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult = DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListAllDeliveryMethodWithLabelPrinterList: an authentication header plus
    ''' four body elements in Order 0 to 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllDeliveryMethodWithLabelPrinterListRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DeliveryMethodID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public WorkStationID As Integer

        ''' <summary>
        ''' In this contract WorkStationID precedes strDealerCode, the reverse of
        ''' SaleDespatchLookupListRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow the header and then body Order 0 to 3. CustomerID, DeliveryMethodID and
        ''' WorkStationID are all Integer, so swapping two of them is not caught at compile time.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DeliveryMethodID As Integer, ByVal WorkStationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.DeliveryMethodID = DeliveryMethodID
            Me.WorkStationID = WorkStationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply holding one untyped Object array, in the same shape as the despatch lookups reply
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllDeliveryMethodWithLabelPrinterListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllDeliveryMethodWithLabelPrinterListResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's array reference; no copy is made.
        ''' </summary>
        Public Sub New(ByVal CustomerListAllDeliveryMethodWithLabelPrinterListResult() As Object)
            MyBase.New
            Me.CustomerListAllDeliveryMethodWithLabelPrinterListResult = CustomerListAllDeliveryMethodWithLabelPrinterListResult
        End Sub
    End Class

    ''' <summary>
    ''' Authenticated request with only two body elements: dealer code at Order 0, then
    ''' WorkStationID at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupListRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public WorkStationID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Argument order matches the header, then Order 0 and Order 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
            Me.WorkStationID = WorkStationID
        End Sub
    End Class

    ''' <summary>
    ''' Reply whose single body member is raw bytes instead of objects.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupListResponse

        ''' <summary>
        ''' XmlElement with DataType base64Binary makes the byte array travel as base64 text in one
        ''' element. The decoded bytes are handed to the caller without further interpretation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SaleDespatchLookupListResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal SaleDespatchLookupListResult() As Byte)
            MyBase.New
            Me.SaleDespatchLookupListResult = SaleDespatchLookupListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for SaleDespatchLookupLoadDataNewLoadLookups. It shares blInitial, iSaleID,
    ''' dsSaleLocal, sFilter and iStockSiteID with the first request in this namespace, but puts
    ''' strDealerCode and WorkStationID first and ends with iDespatchID at Order 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookups", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupLoadDataNewLoadLookupsRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public WorkStationID As Integer

        ''' <summary>
        ''' Here blInitial sits at Order 2, whereas in
        ''' DespatchLoadLookupsInventoryListBySaleOrderIDGetNextReferenceRequest it is Order 0. The
        ''' two contracts are not interchangeable element by element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public blInitial As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iSaleID As Integer

        ''' <summary>
        ''' As in the first request, the whole DataSet, schema and rows, is serialized into the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dsSaleLocal As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sFilter As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public iStockSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public iDespatchID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters follow body Order. A positional call copied from the first request's
        ''' constructor would misplace values, because the shared fields sit at different positions.
        ''' For example, a Boolean passed second would land in strDealerCode's slot and fail to
        ''' compile, but swapped Integers would not.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal strDealerCode As String, ByVal WorkStationID As Integer, ByVal blInitial As Boolean, ByVal iSaleID As Integer, ByVal dsSaleLocal As System.Data.DataSet, ByVal sFilter As String, ByVal iStockSiteID As Integer, ByVal iDespatchID As Integer)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
            Me.WorkStationID = WorkStationID
            Me.blInitial = blInitial
            Me.iSaleID = iSaleID
            Me.dsSaleLocal = dsSaleLocal
            Me.sFilter = sFilter
            Me.iStockSiteID = iStockSiteID
            Me.iDespatchID = iDespatchID
        End Sub
    End Class

    ''' <summary>
    ''' Reply carrying the operation's result as a byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchLookupLoadDataNewLoadLookupsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchLookupLoadDataNewLoadLookupsResponse

        ''' <summary>
        ''' Base64 text on the wire, decoded into bytes on arrival.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the array reference without copying.
        ''' </summary>
        Public Sub New(ByVal SaleDespatchLookupLoadDataNewLoadLookupsResult() As Byte)
            MyBase.New
            Me.SaleDespatchLookupLoadDataNewLoadLookupsResult = SaleDespatchLookupLoadDataNewLoadLookupsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request with no header member, so no authentication object is sent. The body is the string
    ''' array at Order 0, then the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackItemsListRequest

        ''' <summary>
        ''' The entire array is a single body member; its entries are serialized in array order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public TrackableNumbers() As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The array reference is stored as given, so changing its entries before sending changes
        ''' the request.
        ''' </summary>
        Public Sub New(ByVal TrackableNumbers() As String, ByVal strDealerCode As String)
            MyBase.New
            Me.TrackableNumbers = TrackableNumbers
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply with a base64-encoded byte array as its only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackItemsListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class TrackItemsListResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public TrackItemsListResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the passed array reference.
        ''' </summary>
        Public Sub New(ByVal TrackItemsListResult() As Byte)
            MyBase.New
            Me.TrackItemsListResult = TrackItemsListResult
        End Sub
    End Class

    ''' <summary>
    ''' Unauthenticated request that sends a pair of Integers, ObjectTypeID and ObjectID, followed
    ''' by the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConcurrencyCheckGetLastUpdateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ObjectTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ObjectID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' ObjectTypeID and ObjectID are adjacent Integer parameters, so passing them swapped still
        ''' compiles.
        ''' </summary>
        Public Sub New(ByVal ObjectTypeID As Integer, ByVal ObjectID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.ObjectTypeID = ObjectTypeID
            Me.ObjectID = ObjectID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply returning the operation's result as bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConcurrencyCheckGetLastUpdateResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ConcurrencyCheckGetLastUpdateResponse

        ''' <summary>
        ''' Same base64Binary mapping as the other byte results in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public ConcurrencyCheckGetLastUpdateResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal ConcurrencyCheckGetLastUpdateResult() As Byte)
            MyBase.New
            Me.ConcurrencyCheckGetLastUpdateResult = ConcurrencyCheckGetLastUpdateResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for GRNSave. It has no EditorBrowsable attribute, so it appears in IntelliSense
    ''' lists, and no header member. The body holds three DataSets, then sTrackableError and the
    ''' dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveRequest

        ''' <summary>
        ''' Order 0 to 2 are DataSets. Each one is written out in full with its schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsReceivedGoods As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsPurchaseOrder As System.Data.DataSet

        ''' <summary>
        ''' sTrackableError is a body member here and again in GRNSaveResponse. The caller's value
        ''' travels out, and the service's value comes back in the reply, much like a by-reference
        ''' argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sTrackableError As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow body Order 0 to 4. The three DataSet parameters share a type, so
        ''' passing them in the wrong order is not flagged by the compiler.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal dsReceivedGoods As System.Data.DataSet, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.dsReceivedGoods = dsReceivedGoods
            Me.dsPurchaseOrder = dsPurchaseOrder
            Me.sTrackableError = sTrackableError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply with two body members: the DataSet result at Order 0 and the returned sTrackableError
    ''' at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GRNSaveResult As System.Data.DataSet

        ''' <summary>
        ''' The reply fills this field; the request object's sTrackableError is not updated, so
        ''' callers must read the value from here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sTrackableError As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GRNSaveResult As System.Data.DataSet, ByVal sTrackableError As String)
            MyBase.New
            Me.GRNSaveResult = GRNSaveResult
            Me.sTrackableError = sTrackableError
        End Sub
    End Class

    ''' <summary>
    ''' GRNSaveByte request. Where GRNSave sends dsChanges and dsReceivedGoods as two DataSets, this
    ''' request sends one byte array, and it keeps dsPurchaseOrder, sTrackableError and the dealer
    ''' code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveByteRequest

        ''' <summary>
        ''' Sent as base64 text inside one element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public byteMergedData() As Byte

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsPurchaseOrder As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sTrackableError As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Arguments follow body Order 0 to 3; the byte array reference is stored without copying.
        ''' </summary>
        Public Sub New(ByVal byteMergedData() As Byte, ByVal dsPurchaseOrder As System.Data.DataSet, ByVal sTrackableError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.byteMergedData = byteMergedData
            Me.dsPurchaseOrder = dsPurchaseOrder
            Me.sTrackableError = sTrackableError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply pairing a byte-array result with the returned sTrackableError, in the same pattern as
    ''' GRNSaveResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GRNSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GRNSaveByteResponse

        ''' <summary>
        ''' The attributes are listed in the opposite order from the other byte fields, but
        ''' attribute order has no effect; both mappings apply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GRNSaveByteResult() As Byte

        ''' <summary>
        ''' Holds the service's returned value for the error text sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sTrackableError As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GRNSaveByteResult() As Byte, ByVal sTrackableError As String)
            MyBase.New
            Me.GRNSaveByteResult = GRNSaveByteResult
            Me.sTrackableError = sTrackableError
        End Sub
    End Class

    ''' <summary>
    ''' Product search request with fourteen body elements and no header: eight Integers and six
    ''' Strings, interleaved in Order 0 to 13.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PurchaseOrderDetailProductSearchByteRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public PurchaseOrderID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public IssueSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public InvoiceSiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DeliverySiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public SupplierID As Integer

        ''' <summary>
        ''' Name, ProductCode and BarCode are consecutive String elements, and nothing in the types
        ''' separates one from another.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Name As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public BarCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public ProductCategoryID As Integer

        ''' <summary>
        ''' ChannelIDs is one String, not an array. Any list it holds must be packed into the text
        ''' by the caller in a form the service accepts.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public ChannelIDs As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public ProductDepartmentID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public SupplierProductCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public SearchType As Integer

        ''' <summary>
        ''' The dealer code is the final element here, at Order 13.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' With fourteen positional parameters, many of the same type, VB named arguments (for
        ''' example SupplierID:=...) are the surest way to keep values in the right fields. The body
        ''' order stays as declared regardless of how the call is written.
        ''' </summary>
        Public Sub New(ByVal PurchaseOrderID As Integer, ByVal IssueSiteID As Integer, ByVal InvoiceSiteID As Integer, ByVal DeliverySiteID As Integer, ByVal SupplierID As Integer, ByVal Name As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal ChannelIDs As String, ByVal ProductDepartmentID As Integer, ByVal SupplierProductCode As String, ByVal SearchType As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.PurchaseOrderID = PurchaseOrderID
            Me.IssueSiteID = IssueSiteID
            Me.InvoiceSiteID = InvoiceSiteID
            Me.DeliverySiteID = DeliverySiteID
            Me.SupplierID = SupplierID
            Me.Name = Name
            Me.ProductCode = ProductCode
            Me.BarCode = BarCode
            Me.ProductCategoryID = ProductCategoryID
            Me.ChannelIDs = ChannelIDs
            Me.ProductDepartmentID = ProductDepartmentID
            Me.SupplierProductCode = SupplierProductCode
            Me.SearchType = SearchType
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply whose search result arrives as a single base64-encoded byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PurchaseOrderDetailProductSearchByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class PurchaseOrderDetailProductSearchByteResponse

        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public PurchaseOrderDetailProductSearchByteResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the result array reference directly.
        ''' </summary>
        Public Sub New(ByVal PurchaseOrderDetailProductSearchByteResult() As Byte)
            MyBase.New
            Me.PurchaseOrderDetailProductSearchByteResult = PurchaseOrderDetailProductSearchByteResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for DespatchPendingReservedPOListByte with no header. It sends a PO reference
    ''' string, supplier, date range, status, site, employee and dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchPendingReservedPOListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchPendingReservedPOListByteRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public POReference As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SupplierID As Integer

        ''' <summary>
        ''' Date is a value type, so FromDate and ToDate can never be Nothing. If left unset, each
        ''' holds Date.MinValue and is sent as that value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public FromDate As Date

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ToDate As Date

        ''' <summary>
        ''' StatusID, SiteID and EmployeeID are consecutive Integers at Order 4 to 6.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public StatusID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public SiteID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' FromDate and ToDate are adjacent Date parameters, as are StatusID, SiteID and EmployeeID
        ''' among the Integers, so a swapped pair compiles and silently changes the filter.
        ''' </summary>
        Public Sub New(ByVal POReference As String, ByVal SupplierID As Integer, ByVal FromDate As Date, ByVal ToDate As Date, ByVal StatusID As Integer, ByVal SiteID As Integer, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.POReference = POReference
            Me.SupplierID = SupplierID
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.StatusID = StatusID
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

End Namespace
