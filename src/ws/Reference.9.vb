' Defines the SOAP message shapes a WCF client exchanges for a set of sale-order searches, lead
' and customer loads, and B2B customer loads. Each operation has a request class, whose public
' fields become the elements inside one wrapper element, and a response class with a single result
' field that the reply is read into. Results come back either as a DataSet or, for the operations
' whose wrapper name contains Byte, as a base64-encoded byte array. Five requests also carry an
' authentication object as a SOAP header, and every request ends its body with strDealerCode. The
' classes hold only fields and constructors, so all wire behaviour comes from the attributes the
' serializer reads.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Data
Imports System.ServiceModel

Namespace ws
   
    ''' <summary>
    ''' IsWrapped means the seventeen body fields travel inside one element named by WrapperName,
    ''' and that name, not the class name, is what the service matches the call on.
    ''' DebuggerStepThrough makes the debugger step over these constructors. EditorBrowsable
    ''' Advanced can hide the type from IntelliSense lists. This request declares no header, so
    ''' nothing but the body is sent.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ReturnSaleOrderSearchByteRetailRequest
        
        ''' <summary>
        ''' The Order values, 0 through 16 in this class, fix the element sequence on the wire:
        ''' sSaleOrderRef goes out first and strDealerCode last. Renaming a field or changing an
        ''' Order changes the XML the service receives, so both must stay in step with the service's
        ''' contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' Date is a value type, so a date never set on this instance still goes out, as Date's
        ''' default of 1/1/0001 00:00:00, rather than being left out. Nothing here checks that
        ''' dtStartDate falls before dtEndDate.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        ''' <summary>
        ''' The field name becomes the element name exactly as spelled, so this element is "Mobile"
        ''' with no prefix, unlike its neighbours; renaming the field renames the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public iChannelID As Integer
        
        ''' <summary>
        ''' The three Boolean flags that start here are always sent, as False when unset, and
        ''' nothing on the client side stops conflicting combinations from being sent together.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public bOnlyReturnable As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public bReturnsOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=14)>  _
        Public bAllTypes As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=15)>  _
        Public sProductBarCode As String
        
        ''' <summary>
        ''' strDealerCode is the last body member here, as it is in every request class in this
        ''' file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=16)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its language default: Nothing for the strings, 0 for the Integers,
        ''' False for the Booleans and 1/1/0001 for both dates. Callers that use this form must set
        ''' each field they need before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters run in the same order as the Order values 0 to 16. Because neighbouring
        ''' parameters often share a type, for example iSiteID and iOrderStatusID, swapped arguments
        ''' still compile under Option Strict and are sent unnoticed; named arguments keep them
        ''' straight.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal iChannelID As Integer, ByVal bOnlyReturnable As Boolean, ByVal bReturnsOnly As Boolean, ByVal bAllTypes As Boolean, ByVal sProductBarCode As String, ByVal strDealerCode As String)
            MyBase.New
            ' Me is required on each assignment because every parameter shadows the field of the
            ' same name; without it the parameter would be assigned to itself and the field would
            ' stay at its default.
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sInvoiceRef = sInvoiceRef
            Me.iSiteID = iSiteID
            Me.iOrderStatusID = iOrderStatusID
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.sProductCode = sProductCode
            Me.sPostCode = sPostCode
            Me.sCustomerName = sCustomerName
            Me.iEmployeeID = iEmployeeID
            Me.Mobile = Mobile
            Me.iChannelID = iChannelID
            Me.bOnlyReturnable = bOnlyReturnable
            Me.bReturnsOnly = bReturnsOnly
            Me.bAllTypes = bAllTypes
            Me.sProductBarCode = sProductBarCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the search above. Its single body member holds the result as raw bytes
    ''' instead of a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ReturnSaleOrderSearchByteRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ReturnSaleOrderSearchByteRetailResponse
        
        ''' <summary>
        ''' The XmlElement attribute marks the array as base64Binary for the XML serializer, so each
        ''' 3 bytes travel as 4 characters: a 3-byte result is 4 characters, a 10-byte one 16 with
        ''' padding. Nothing here decodes the bytes, so their layout is whatever the service packed
        ''' into them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ReturnSaleOrderSearchByteRetailResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given; the bytes are not copied, so later changes to the
        ''' caller's array show through this field.
        ''' </summary>
        Public Sub New(ByVal ReturnSaleOrderSearchByteRetailResult() As Byte)
            MyBase.New
            Me.ReturnSaleOrderSearchByteRetailResult = ReturnSaleOrderSearchByteRetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' This request class carries no Request suffix, so its class name equals its WrapperName; the
    ''' reply class therefore takes the name SaleOrderSearchForCustomerRetail1 while its wrapper
    ''' stays ...Response. Ten body members, no header.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetail", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchForCustomerRetail
        
        ''' <summary>
        ''' Searches by CustomerID, an Integer that goes out as 0 when unset; unlike the return
        ''' search above there are no free-text reference, postcode or name fields.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer
        
        ''' <summary>
        ''' StartDate and EndDate behave like the other dates in this file: unset values go out as
        ''' 1/1/0001, and no ordering between them is enforced here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer
        
        ''' <summary>
        ''' bAllTypes sits at Order 8 here, the same position it holds in the WithNote request
        ''' below.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public bAllTypes As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the Order values 0 to 9. CustomerID, SiteID, OrderStatusID,
        ''' EmployeeID and ChannelID are all Integers, so transposed arguments compile silently.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal strDealerCode As String)
            MyBase.New
            ' Me distinguishes each field from the parameter that shadows it.
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.bAllTypes = bAllTypes
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaleOrderSearchForCustomerRetail. The trailing 1 keeps the class name apart from
    ''' the request class, while WrapperName supplies the element name the reply actually arrives
    ''' in.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchForCustomerRetail1
        
        ''' <summary>
        ''' The DataSet travels with its own schema, so the tables and columns it holds are decided
        ''' by the service, not by this class. It is Nothing on an instance built with the empty
        ''' constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerRetailResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the DataSet reference, not a copy; changes made through either reference are seen
        ''' by both.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForCustomerRetailResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerRetailResult = SaleOrderSearchForCustomerRetailResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares its first nine members, at the same Order positions 0 to 8, with
    ''' SaleOrderSearchForCustomerRetail, then adds Note and LoginUser. strDealerCode therefore
    ''' moves from Order 9 to Order 11, so Order values cannot be copied from one class to the
    ''' other.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNote", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchForCustomerRetailWithNote
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public OrderStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public StartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public EndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public ChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public bAllTypes As Boolean
        
        ''' <summary>
        ''' Note is a free-text String at Order 9; it is Nothing unless the caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public Note As String
        
        ''' <summary>
        ''' LoginUser is an Integer, so an unset value goes out as 0 rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public LoginUser As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 11. Note and strDealerCode are both Strings and lie two
        ''' positions apart, with LoginUser between them, so a shifted argument list still compiles.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal SiteID As Integer, ByVal OrderStatusID As Integer, ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductCode As String, ByVal EmployeeID As Integer, ByVal ChannelID As Integer, ByVal bAllTypes As Boolean, ByVal Note As String, ByVal LoginUser As Integer, ByVal strDealerCode As String)
            MyBase.New
            ' Each assignment needs Me because the parameter names repeat the field names.
            Me.CustomerID = CustomerID
            Me.SiteID = SiteID
            Me.OrderStatusID = OrderStatusID
            Me.StartDate = StartDate
            Me.EndDate = EndDate
            Me.ProductCode = ProductCode
            Me.EmployeeID = EmployeeID
            Me.ChannelID = ChannelID
            Me.bAllTypes = bAllTypes
            Me.Note = Note
            Me.LoginUser = LoginUser
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the WithNote search; the 1 suffix avoids a name clash with the request class, and
    ''' the wire name comes from WrapperName.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderSearchForCustomerRetailWithNoteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderSearchForCustomerRetailWithNote1
        
        ''' <summary>
        ''' Filled from the reply's single body element; it holds Nothing when the instance is built
        ''' without arguments.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference unchanged.
        ''' </summary>
        Public Sub New(ByVal SaleOrderSearchForCustomerRetailWithNoteResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderSearchForCustomerRetailWithNoteResult = SaleOrderSearchForCustomerRetailWithNoteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for LeadAllDataLoad. Besides the body, it carries a cCalritroAuthentication SOAP
    ''' header.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadAllDataLoadRequest
        
        ''' <summary>
        ''' MessageHeader puts this object in the SOAP header block rather than the body, so it
        ''' takes no Order and does not sit inside the LeadAllDataLoad wrapper element. Its contents
        ''' are whatever its own type declares.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The header is outside the body, so iLeadID is the first body element, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the header object as Nothing along with the body fields, so it has to be assigned
        ''' before use if the header is needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header object comes first in the parameter list even though it is not a body member;
        ''' the remaining parameters follow the body Order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for LeadAllDataLoad, returned as a DataSet rather than bytes.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadAllDataLoadResponse
        
        ''' <summary>
        ''' Holds the reply's DataSet; its tables come from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LeadAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LeadAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.LeadAllDataLoadResult = LeadAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Has exactly the same header and body layout as LeadAllDataLoadRequest; only the WrapperName
    ''' tells the two operations apart, so that string must not be changed to match the other class.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadDetailLoadRequest
        
        ''' <summary>
        ''' Sent as a SOAP header, outside the LeadDetailLoad body element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' iLeadID opens the body at Order 0, ahead of strDealerCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is header first, then the body members by Order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for LeadDetailLoad; its single DataSet member is read from the wrapped response.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadDetailLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadDetailLoadResponse
        
        ''' <summary>
        ''' Nothing until a reply fills it or a caller passes one to the constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public LeadDetailLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal LeadDetailLoadResult As System.Data.DataSet)
            MyBase.New
            Me.LeadDetailLoadResult = LeadDetailLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as the lead requests, header plus two body members, with iCustomerID in place of
    ''' iLeadID.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAllDataLoadRequest
        
        ''' <summary>
        ''' Carried in the SOAP header, not in the CustomerAllDataLoad body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' iCustomerID is an Integer, so an unset value goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header object first, then the body members in Order sequence.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomerAllDataLoad holding a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAllDataLoadResponse
        
        ''' <summary>
        ''' The DataSet reaches the caller as it came from the service; this class does not check
        ''' which tables it holds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerAllDataLoadResult = CustomerAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte-array counterpart of CustomerAllDataLoad. This request declares no
    ''' cCalritroAuthentication header, so it sends only iCustomerID and strDealerCode.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAllDataLoadByteRequest
        
        ''' <summary>
        ''' With no header declared, iCustomerID and strDealerCode are the whole message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes only the two body values, in Order sequence, because there is no header to set.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomerAllDataLoadByte; the result is a byte array, not a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerAllDataLoadByteResponse
        
        ''' <summary>
        ''' Marked base64Binary for the XML serializer, so the payload grows by about a third on the
        ''' wire: 300 bytes become 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference passed in, without copying the bytes.
        ''' </summary>
        Public Sub New(ByVal CustomerAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.CustomerAllDataLoadByteResult = CustomerAllDataLoadByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Like the other Byte requests in this file, it declares no header; only iLeadID and
    ''' strDealerCode are sent, whereas LeadAllDataLoadRequest also sends the authentication header.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadAllDataLoadByteRequest
        
        ''' <summary>
        ''' iLeadID is the first body element and goes out as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iLeadID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the two body values are taken, since there is no header member to fill.
        ''' </summary>
        Public Sub New(ByVal iLeadID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iLeadID = iLeadID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for LeadAllDataLoadByte, carrying its result as raw bytes.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="LeadAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class LeadAllDataLoadByteResponse
        
        ''' <summary>
        ''' The XML serializer reads the element as base64Binary text and turns it back into bytes;
        ''' what those bytes encode is not interpreted here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public LeadAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference given; the bytes are shared, not copied.
        ''' </summary>
        Public Sub New(ByVal LeadAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.LeadAllDataLoadByteResult = LeadAllDataLoadByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request here whose body holds a single member, strDealerCode at Order 0, beside the
    ''' authentication header. The WrapperName must keep its exact spelling for the service to match
    ''' it.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllLookupDataDataLoadRequest
        
        ''' <summary>
        ''' Goes in the SOAP header; with strDealerCode the only body element, this object is the
        ''' rest of the request.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' With no other body member, strDealerCode takes Order 0 here rather than the last of
        ''' several positions.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header object comes first, then the single body value.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the lookup load above, returned as a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllLookupDataDataLoadResponse
        
        ''' <summary>
        ''' The DataSet and its tables come from the service; this class does not inspect them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerB2BAllLookupDataDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerB2BAllLookupDataDataLoadResult = CustomerB2BAllLookupDataDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as CustomerAllDataLoadRequest (header, iCustomerID, strDealerCode), separated
    ''' from it only by the WrapperName.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllDataLoadRequest
        
        ''' <summary>
        ''' Sent in the SOAP header, outside the CustomerB2BAllDataLoad body element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' iCustomerID is the first body element, at Order 0, and is 0 if unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is header first, then the body members by Order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomerB2BAllDataLoad holding a DataSet.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllDataLoadResponse
        
        ''' <summary>
        ''' Holds Nothing until a reply or a constructor argument sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerB2BAllDataLoadResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerB2BAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerB2BAllDataLoadResult = CustomerB2BAllDataLoadResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte-array form of the B2B customer load; like the other Byte requests it has no header, so
    ''' only the two body fields are sent.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllDataLoadByteRequest
        
        ''' <summary>
        ''' iCustomerID opens the body at Order 0, with strDealerCode following at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the two body values in Order sequence; there is no header member to fill.
        ''' </summary>
        Public Sub New(ByVal iCustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomerB2BAllDataLoadByte, the last of the byte-array results here.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerB2BAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CustomerB2BAllDataLoadByteResponse
        
        ''' <summary>
        ''' Decoded from base64 text by the XML serializer; 6 bytes travel as 8 characters. How the
        ''' bytes are laid out is up to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerB2BAllDataLoadByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference; the bytes are not copied.
        ''' </summary>
        Public Sub New(ByVal CustomerB2BAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.CustomerB2BAllDataLoadByteResult = CustomerB2BAllDataLoadByteResult
        End Sub
    End Class
End Namespace
