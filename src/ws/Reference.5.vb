' Defines the SOAP messages for nine search and list operations as request/response class pairs
' that WCF turns into and out of XML. Each request sends an authentication object as a SOAP header
' and its filter values as ordered body elements. Those elements sit inside a wrapper named after
' the operation. Each response wraps one DataSet under the operation name plus "Response", in a
' field named after the operation plus "Result". A caller fills a request through the
' parameterless constructor and field assignments, or through the all-field constructor, sends it,
' and reads the DataSet from the matching response. Wrapper names, field names, namespaces and
' Order values together form the wire format.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request for the employee-filtered dealer connection search. IsWrapped:=true puts all
    ''' seventeen body members (Orders 0 to 16) inside one element named by WrapperName. Changing
    ''' WrapperName or WrapperNamespace therefore produces a differently shaped message.
    ''' DebuggerStepThrough makes the debugger step over these constructors. EditorBrowsable
    ''' Advanced hides the class from IntelliSense when the editor hides advanced members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployee", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DealerConnectionSearchWithEmployeeRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute sends the authentication object in the SOAP header rather than
        ''' the body. That is why it has no Order value and is not counted in the body sequence.
        ''' Each of the nine request classes declares its own copy of this field rather than
        ''' inheriting it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Order fixes the position of each element in the body, starting at 0. When no Name is
        ''' given, the field name becomes the element name. Renaming ServiceProviderID, or
        ''' renumbering it, therefore changes the XML the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public DealerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public SalePersonDealerManagerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public bShowAll As Boolean
        
        ''' <summary>
        ''' The parameterless constructor lets WCF create the object when reading a message. It also
        ''' lets callers assign only the fields they need; every other field keeps its type default
        ''' and is still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the header and then the body Order sequence. Each is copied into the
        ''' field of the same name through Me. If Me. were dropped on any line, the parameter would
        ''' be assigned to itself and the field would stay at its default with no compile error.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal EmployeeID As Integer, ByVal SalePersonDealerManagerIDs As String, ByVal strDealerCode As String, ByVal bShowAll As Boolean)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ServiceProviderID = ServiceProviderID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.ConnectionReference = ConnectionReference
            Me.PhoneNumber = PhoneNumber
            Me.IMEI = IMEI
            Me.DealerID = DealerID
            Me.SiteID = SiteID
            Me.strDealerName = strDealerName
            Me.sTarrifName = sTarrifName
            Me.sNote = sNote
            Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
            Me.dtDisconnectedDateTo = dtDisconnectedDateTo
            Me.EmployeeID = EmployeeID
            Me.SalePersonDealerManagerIDs = SalePersonDealerManagerIDs
            Me.strDealerCode = strDealerCode
            Me.bShowAll = bShowAll
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the employee-filtered search. IsWrapped:=true means the single result element
    ''' is read from inside a wrapper named after the operation plus "Response". No header member is
    ''' declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchWithEmployeeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DealerConnectionSearchWithEmployeeResponse
        
        ''' <summary>
        ''' The whole result, all tables and rows, arrives as one DataSet carried as XML in the
        ''' body. Callers take it from this field once the reply has been read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerConnectionSearchWithEmployeeResult As System.Data.DataSet
        
        ''' <summary>
        ''' WCF uses this constructor before filling the result field from the reply. Until then the
        ''' field is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member. The parameterless constructor leaves it Nothing.
        ''' </summary>
        Public Sub New(ByVal DealerConnectionSearchWithEmployeeResult As System.Data.DataSet)
            MyBase.New
            Me.DealerConnectionSearchWithEmployeeResult = DealerConnectionSearchWithEmployeeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the dealer connection search without the employee filter. Its body has fifteen
    ''' members, Orders 0 to 14, wrapped in the element named by WrapperName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DealerConnectionSearchRequest
        
        ''' <summary>
        ''' This is the same header field as in every other request here. It is declared separately
        ''' in each class, so a change to how authentication is sent has to be repeated in all nine
        ''' request classes.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Orders 0 to 12 mirror DealerConnectionSearchWithEmployeeRequest name for name and type
        ''' for type. Code that fills those thirteen fields for one request can fill them the same
        ''' way for the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        ''' <summary>
        ''' As in the employee search, an unset DealerID is sent as 0. The service receives it as a
        ''' value like any other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public DealerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        ''' <summary>
        ''' Orders 11 and 12 repeat the second date pair of the employee search. Both are always
        ''' written, even if only one is meaningful to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public bOnlyDespatchedConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its type default until assigned, for WCF or for callers that set
        ''' fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the Order numbering. Under Option Strict On, passing a String
        ''' where the Boolean bOnlyDespatchedConnection is expected fails to compile. Adjacent
        ''' parameters of the same type, such as DateFrom and DateTo, can be swapped without any
        ''' error, and each value would then go out in the other element.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal DealerID As Integer, ByVal SiteID As Integer, ByVal strDealerName As String, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal bOnlyDespatchedConnection As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ServiceProviderID = ServiceProviderID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.ConnectionReference = ConnectionReference
            Me.PhoneNumber = PhoneNumber
            Me.IMEI = IMEI
            Me.DealerID = DealerID
            Me.SiteID = SiteID
            Me.strDealerName = strDealerName
            Me.sTarrifName = sTarrifName
            Me.sNote = sNote
            Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
            Me.dtDisconnectedDateTo = dtDisconnectedDateTo
            Me.bOnlyDespatchedConnection = bOnlyDespatchedConnection
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DealerConnectionSearch. It has the same shape as the employee-search response,
    ''' with only the wrapper and field names changed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerConnectionSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DealerConnectionSearchResponse
        
        ''' <summary>
        ''' The DataSet is the entire reply body. It is read from the element named
        ''' DealerConnectionSearchResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerConnectionSearchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the supplied DataSet as the sole body member.
        ''' </summary>
        Public Sub New(ByVal DealerConnectionSearchResult As System.Data.DataSet)
            MyBase.New
            Me.DealerConnectionSearchResult = DealerConnectionSearchResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for one connection's detail. It has the smallest body shape here: one Integer key at
    ''' Order 0 and the dealer code at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ListConnectionDetailRequest
        
        ''' <summary>
        ''' Authentication header, sent outside the two-element body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' This key is named ConnectionID, while ConnectionListByConnectionIDRequest,
        ''' ConnectionComponentListRequest and ConnectionViewListRequest use iConnectionID. The
        ''' element names therefore differ, and unifying the field names would change this message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionID As Integer
        
        ''' <summary>
        ''' Dealer code, the last body element, as in every request in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the header and the two body values in Order sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ConnectionID = ConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ListConnectionDetail. Its single body member is the DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListConnectionDetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ListConnectionDetailResponse
        
        ''' <summary>
        ''' The result DataSet, read from the element named ListConnectionDetailResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ListConnectionDetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal ListConnectionDetailResult As System.Data.DataSet)
            MyBase.New
            Me.ListConnectionDetailResult = ListConnectionDetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the connection list keyed by a sale order ID. The body is two elements, the
    ''' Integer key then the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListRequest
        
        ''' <summary>
        ''' Authentication header for this operation.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Element name iSaleOrderID, with the i prefix. ConnectionListForCustomerRequest sends a
        ''' similar value as SaleOrderID, so the two cannot share one element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An unset iSaleOrderID would be sent as 0. This constructor makes both body values
        ''' explicit.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iSaleOrderID = iSaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionList. It carries one DataSet inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListResponse
        
        ''' <summary>
        ''' The full list comes back as this one DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result field used when reading the reply.
        ''' </summary>
        Public Sub New(ByVal ConnectionListResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionListResult = ConnectionListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a customer's connection list. The body is CustomerID, SaleOrderID,
    ''' ExcludeSaleOrder and the dealer code, in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomer", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListForCustomerRequest
        
        ''' <summary>
        ''' Authentication header, not part of the four-element body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' SaleOrderID is sent together with ExcludeSaleOrder. This class does not check the two
        ''' against each other; ExcludeSaleOrder True with SaleOrderID 0 is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SaleOrderID As Integer
        
        ''' <summary>
        ''' A Boolean defaulting to False when unset. Its meaning for SaleOrderID is applied by the
        ''' service and not here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ExcludeSaleOrder As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Two adjacent Integer parameters, CustomerID and SaleOrderID, can be swapped without a
        ''' compile error. Each value would then be sent in the other element.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal SaleOrderID As Integer, ByVal ExcludeSaleOrder As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.SaleOrderID = SaleOrderID
            Me.ExcludeSaleOrder = ExcludeSaleOrder
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionListForCustomer, holding a single DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListForCustomerResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListForCustomerResponse
        
        ''' <summary>
        ''' The customer's connection list as one DataSet, read from
        ''' ConnectionListForCustomerResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionListForCustomerResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal ConnectionListForCustomerResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionListForCustomerResult = ConnectionListForCustomerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request that narrows a sale order's connection list to one connection. It sends both keys,
    ''' iSaleOrderID at Order 0 and iConnectionID at Order 1, before the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListByConnectionIDRequest
        
        ''' <summary>
        ''' Authentication header for this operation.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSaleOrderID As Integer
        
        ''' <summary>
        ''' iConnectionID comes after iSaleOrderID in the body. Reordering the fields changes
        ''' nothing unless the Order values change with them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' iSaleOrderID and iConnectionID are adjacent Integer parameters. Swapping them compiles
        ''' cleanly under Option Strict On and sends the sale order ID as the connection ID. For
        ''' example, passing (auth, 42, 7, code) sends iSaleOrderID 42 and iConnectionID 7.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal iSaleOrderID As Integer, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iSaleOrderID = iSaleOrderID
            Me.iConnectionID = iConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionListByConnectionID, with one DataSet body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionListByConnectionIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionListByConnectionIDResponse
        
        ''' <summary>
        ''' The narrowed connection list as a DataSet.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionListByConnectionIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result field.
        ''' </summary>
        Public Sub New(ByVal ConnectionListByConnectionIDResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionListByConnectionIDResult = ConnectionListByConnectionIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the components of one connection. The body is iConnectionID then the dealer
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionComponentListRequest
        
        ''' <summary>
        ''' Authentication header sent with the component list request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Same element name, iConnectionID, as in ConnectionListByConnectionIDRequest and
        ''' ConnectionViewListRequest.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the header and the two body values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iConnectionID = iConnectionID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionComponentList, holding the component rows as one DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionComponentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionComponentListResponse
        
        ''' <summary>
        ''' Read from the element named ConnectionComponentListResult inside the response wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionComponentListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member.
        ''' </summary>
        Public Sub New(ByVal ConnectionComponentListResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionComponentListResult = ConnectionComponentListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the connection view list. It adds a Boolean option between the connection key
    ''' and the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionViewListRequest
        
        ''' <summary>
        ''' Authentication header for this operation.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iConnectionID As Integer
        
        ''' <summary>
        ''' This flag only travels to the service. No price or cost value is computed in this class,
        ''' and it is sent as False when never assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bUseDealerPriceAsCost As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the body values in Order sequence: connection ID, flag,
        ''' dealer code.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal iConnectionID As Integer, ByVal bUseDealerPriceAsCost As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iConnectionID = iConnectionID
            Me.bUseDealerPriceAsCost = bUseDealerPriceAsCost
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionViewList, holding a single DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionViewListResponse
        
        ''' <summary>
        ''' The view list rows, read from ConnectionViewListResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionViewListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result field.
        ''' </summary>
        Public Sub New(ByVal ConnectionViewListResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionViewListResult = ConnectionViewListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the connection view search, with seventeen body members (Orders 0 to 16). Orders
    ''' 0 to 5 match the dealer searches. From Order 6 on it uses its own set of filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionViewSearchRequest
        
        ''' <summary>
        ''' Authentication header; each request declares its own copy of it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ServiceProviderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionReference As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public PhoneNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public IMEI As String
        
        ''' <summary>
        ''' ConnectionStatusID takes Order 6, where both dealer searches put DealerID. Code that
        ''' fills the searches by position would put a dealer ID into the status element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public ConnectionStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' A Boolean at Order 8, the slot that holds strDealerName in the dealer searches. It is
        ''' sent as False when unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public AllConnection As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sTarrifName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public sNote As String
        
        ''' <summary>
        ''' The same second date pair as the dealer searches, at the same Orders 11 and 12.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public dtDisconnecteDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public dtDisconnectedDateTo As Date
        
        ''' <summary>
        ''' This field is named sDealerName, not strDealerName, so its element name differs from the
        ''' dealer searches even though both hold a String.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public sDealerName As String
        
        ''' <summary>
        ''' Customer name and postcode (Orders 14 and 15) appear only in this request among the
        ''' nine.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public sPostCode As String
        
        ''' <summary>
        ''' This is the only request whose dealer code element is named DealerCode instead of
        ''' strDealerCode. Any mapping keyed on the name strDealerCode would miss it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves all seventeen body fields and the header at their defaults; value-type fields are
        ''' still sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eighteen parameters: the header, then the body values in Order sequence. sDealerName,
        ''' sCustomerName, sPostCode and DealerCode are adjacent Strings, so any two can be swapped
        ''' without a compile error and would go out in each other's elements.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal ServiceProviderID As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal ConnectionReference As String, ByVal PhoneNumber As String, ByVal IMEI As String, ByVal ConnectionStatusID As Integer, ByVal SiteID As Integer, ByVal AllConnection As Boolean, ByVal sTarrifName As String, ByVal sNote As String, ByVal dtDisconnecteDateFrom As Date, ByVal dtDisconnectedDateTo As Date, ByVal sDealerName As String, ByVal sCustomerName As String, ByVal sPostCode As String, ByVal DealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.ServiceProviderID = ServiceProviderID
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.ConnectionReference = ConnectionReference
            Me.PhoneNumber = PhoneNumber
            Me.IMEI = IMEI
            Me.ConnectionStatusID = ConnectionStatusID
            Me.SiteID = SiteID
            Me.AllConnection = AllConnection
            Me.sTarrifName = sTarrifName
            Me.sNote = sNote
            Me.dtDisconnecteDateFrom = dtDisconnecteDateFrom
            Me.dtDisconnectedDateTo = dtDisconnectedDateTo
            Me.sDealerName = sDealerName
            Me.sCustomerName = sCustomerName
            Me.sPostCode = sPostCode
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ConnectionViewSearch, with one DataSet body member inside the wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ConnectionViewSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ConnectionViewSearchResponse
        
        ''' <summary>
        ''' The search result as a DataSet, read from ConnectionViewSearchResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ConnectionViewSearchResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body member; the parameterless form leaves it Nothing until it is filled.
        ''' </summary>
        Public Sub New(ByVal ConnectionViewSearchResult As System.Data.DataSet)
            MyBase.New
            Me.ConnectionViewSearchResult = ConnectionViewSearchResult
        End Sub
    End Class
    
End Namespace
