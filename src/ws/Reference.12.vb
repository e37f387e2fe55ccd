' Defines the request and reply message shapes for a set of customer, site, despatch and product
' operations on a SOAP service reached through WCF. Each request class fixes the exact order of
' its body elements inside one wrapper element named by its MessageContract attribute. Seven of
' the thirteen requests also carry an authentication object as a SOAP header. Each reply class
' holds the single value the operation returns, usually a DataSet, or nothing at all for the
' despatch update. The classes share no state and do nothing beyond assigning fields, so the whole
' wire contract lives in the attributes and the field names.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Request for the advanced customer search. Because IsWrapped is True, the thirteen body
    ''' fields become child elements of one wrapper element named by WrapperName, in the service
    ''' namespace. The name on the wire therefore comes from the attribute, not from the class name.
    ''' Renaming the class does not change the message, but editing WrapperName or the namespace
    ''' does. DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable
    ''' Advanced keeps the type out of default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvance", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleAdvance
        
        ''' <summary>
        ''' MessageHeader sends the authentication object in the SOAP header, outside the wrapper
        ''' element. For that reason it has no Order: header placement is not part of the body
        ''' sequence that the Order values define.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' Order fixes each element's position inside the wrapper, from Name at 0 to strDealerCode
        ''' at 12. No Name is given in the attribute, so the element takes the field's own name.
        ''' Renaming a field or renumbering its Order changes the XML the service must parse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Postcode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public CustomerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public Company As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public Phone As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public Street As String
        
        ''' <summary>
        ''' Birthday is a Date value type, so it cannot be absent. A request built without setting
        ''' it holds Date.MinValue, and that value is serialised like any real date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public Birthday As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public City As String
        
        ''' <summary>
        ''' CountryID and CustomerTypeID are Integers. A caller that never sets them sends 0 rather
        ''' than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public CountryID As Integer
        
        ''' <summary>
        ''' Active defaults to False, so a request built with the parameterless constructor always
        ''' sends False here unless the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public Active As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public CustomerTypeID As Integer
        
        ''' <summary>
        ''' strDealerCode appears in every request class in this namespace, but its Order differs by
        ''' class. Here it is last, at 12.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves reference fields as Nothing and value fields at their defaults: 0, False and
        ''' Date.MinValue. Callers or serialization can then create an empty instance and fill the
        ''' fields one at a time.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the same-named field. The header comes first, then the body
        ''' fields in the same sequence as their Order values, so the argument list mirrors the wire
        ''' layout. Parameters shadow the fields, which is why every assignment needs Me.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal Name As String, ByVal Postcode As String, ByVal Mobile As String, ByVal CustomerCode As String, ByVal Company As String, ByVal Phone As String, ByVal Street As String, ByVal Birthday As Date, ByVal City As String, ByVal CountryID As Integer, ByVal Active As Boolean, ByVal CustomerTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.Name = Name
            Me.Postcode = Postcode
            Me.Mobile = Mobile
            Me.CustomerCode = CustomerCode
            Me.Company = Company
            Me.Phone = Phone
            Me.Street = Street
            Me.Birthday = Birthday
            Me.City = City
            Me.CountryID = CountryID
            Me.Active = Active
            Me.CustomerTypeID = CustomerTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the advanced search. The link to the request is the WrapperName ending in Response.
    ''' The trailing 1 in the class name only keeps it distinct from the request class. The reply
    ''' declares no header, only the result element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleAdvanceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleAdvance1
        
        ''' <summary>
        ''' The result arrives as a DataSet. This class imposes no schema on it, so its tables and
        ''' columns are whatever the service put into the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleAdvanceResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as is; no copy is made here.
        ''' </summary>
        Public Sub New(ByVal CustomerSearchSaleAdvanceResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleAdvanceResult = CustomerSearchSaleAdvanceResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a customer lookup by numeric id. Its wrapper is named CustomerSearchSaleForID
    ''' without the Request suffix, so that suffix exists only in the class name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForID", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleForIDRequest
        
        ''' <summary>
        ''' Same header pattern as the advanced search: the authentication object goes in the SOAP
        ''' header, not in the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        ''' <summary>
        ''' CustomerID sits at Order 0 and strDealerCode at Order 1. An id left unset goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the header and both body fields in wire order. Passing Nothing for the
        ''' authentication argument simply leaves the header field empty.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the by-id lookup. It is tied to the request through the
    ''' CustomerSearchSaleForIDResponse wrapper name and holds one DataSet element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleForIDResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleForIDResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's DataSet reference unchanged.
        ''' </summary>
        Public Sub New(ByVal CustomerSearchSaleForIDResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleForIDResult = CustomerSearchSaleForIDResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same lookup by id as CustomerSearchSaleForIDRequest, with a Boolean flag added between the
    ''' id and the dealer code. Because bCheckCreditTerms takes Order 1, strDealerCode moves to
    ''' Order 2 here, so the body sequence differs from the plain by-id request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleForIDWithCreditTerms
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' Defaults to False. An instance built with the parameterless constructor sends False
        ''' unless the flag is set to True before the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the arguments in wire order: header, id, flag, dealer code. A Boolean and a String
        ''' sit next to each other, so passing them swapped fails to compile under most settings.
        ''' With Option Strict Off, however, implicit conversion can let a mismatch through.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the credit-terms lookup. WrapperName ends in Response, and the result element
    ''' holds a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleForIDWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchSaleForIDWithCreditTerms1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerSearchSaleForIDWithCreditTermsResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchSaleForIDWithCreditTermsResult = CustomerSearchSaleForIDWithCreditTermsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the customer type list. It declares no header field, so only the two body
    ''' elements are sent and no authentication object travels with it. The id field is spelled
    ''' CurtomerID, and since the element takes the field name, the wire element is spelled that way
    ''' too. Changing the spelling would change the element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRide", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerTypeListOverRide
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurtomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the id and dealer code in Order sequence.
        ''' </summary>
        Public Sub New(ByVal CurtomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.CurtomerID = CurtomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the customer type list: one DataSet element inside the
    ''' CustomerTypeListOverRideResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerTypeListOverRideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerTypeListOverRide1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerTypeListOverRideResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerTypeListOverRideResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerTypeListOverRideResult = CustomerTypeListOverRideResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the emailing customer list. It carries the authentication header and three body
    ''' elements: customer id, email type id and dealer code, in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailing", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForEmailingRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        ''' <summary>
        ''' EmailTypeID is at Order 1 and, like the id, defaults to 0 when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EmailTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the header and the three body fields. The two Integer parameters are adjacent and
        ''' share a type, so swapping them compiles without complaint; named arguments avoid that.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal EmailTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.EmailTypeID = EmailTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the emailing list request, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForEmailingResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListForEmailingResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListForEmailingResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListForEmailingResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListForEmailingResult = CustomerListForEmailingResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Body layout matches CustomerSearchSaleForIDRequest field for field, but the wrapper name is
    ''' CustomerListAll. The two classes are not interchangeable on the wire even though their
    ''' fields line up.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAll", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the header, id and dealer code in the order they appear in the body.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to CustomerListAll, returning a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllResult = CustomerListAllResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three body fields and header as CustomerSearchSaleForIDWithCreditTerms, in the same
    ''' Order. Only the WrapperName tells the service which operation is meant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheck", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllWithCreditCheck
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the header, id, credit flag and dealer code in wire order.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for CustomerListAllWithCreditCheck. The 1 suffix separates the class name from the
    ''' request, and the wrapper name carries the Response ending.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithCreditCheckResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllWithCreditCheck1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllWithCreditCheckResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllWithCreditCheckResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllWithCreditCheckResult = CustomerListAllWithCreditCheckResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same header and two-field body as CustomerListAllRequest, sent under the
    ''' CustomerListAllWithoutAddresses wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddresses", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllWithoutAddressesRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the header and both body fields.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As Global.EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the address-free customer list, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListAllWithoutAddressesResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListAllWithoutAddressesResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListAllWithoutAddressesResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CustomerListAllWithoutAddressesResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListAllWithoutAddressesResult = CustomerListAllWithoutAddressesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the site and channel list. It has no header, so no authentication object is
    ''' sent. Unlike most requests here, strDealerCode is not last: it sits at Order 2, between the
    ''' channel id and iAllChannel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class AllSiteChannelList
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iChannelID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' iAllChannel is an Integer, not a Boolean, and comes after the dealer code at Order 3. An
        ''' unset value goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iAllChannel As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence: site, channel, dealer code, then iAllChannel. Three
        ''' of the four are Integers, so a swap between them compiles silently.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal strDealerCode As String, ByVal iAllChannel As Integer)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iChannelID = iChannelID
            Me.strDealerCode = strDealerCode
            Me.iAllChannel = iAllChannel
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for AllSiteChannelList, carrying one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AllSiteChannelListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class AllSiteChannelList1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AllSiteChannelListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal AllSiteChannelListResult As System.Data.DataSet)
            MyBase.New
            Me.AllSiteChannelListResult = AllSiteChannelListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a filtered site location list. It has no header and sends a site id, four
    ''' Boolean filters and the dealer code. All four flags default to False, so a request built
    ''' empty sends every filter as False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOption", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SiteLocationListByOption
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bActiveOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bDefaultOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bDefaultReturnOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bSaleOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The four Boolean parameters are positional and share a type, so exchanging two of them
        ''' compiles without error and silently changes the filter sent. Named arguments at the call
        ''' site prevent that.
        ''' </summary>
        Public Sub New(ByVal SiteID As Integer, ByVal bActiveOnly As Boolean, ByVal bDefaultOnly As Boolean, ByVal bDefaultReturnOnly As Boolean, ByVal bSaleOnly As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.bActiveOnly = bActiveOnly
            Me.bDefaultOnly = bDefaultOnly
            Me.bDefaultReturnOnly = bDefaultReturnOnly
            Me.bSaleOnly = bSaleOnly
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SiteLocationListByOption, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SiteLocationListByOptionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SiteLocationListByOption1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteLocationListByOptionResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SiteLocationListByOptionResult As System.Data.DataSet)
            MyBase.New
            Me.SiteLocationListByOptionResult = SiteLocationListByOptionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Update request that sends a DataSet of changes up to the service together with a despatch
    ''' status id and the dealer code. No authentication header is declared.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceived", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchStatusUpdateCustomerReceived
        
        ''' <summary>
        ''' The whole DataSet is serialised into the body. The request keeps the caller's reference
        ''' rather than a copy, so the DataSet's state when the message is written is what gets
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iDespatchStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference, status id and dealer code in Order sequence.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iDespatchStatusID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.iDespatchStatusID = iDespatchStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the despatch update. It has no body members, so the reply is only an empty wrapper
    ''' element and a returned instance has nothing to read. That is also why only a parameterless
    ''' constructor exists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DespatchStatusUpdateCustomerReceivedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DespatchStatusUpdateCustomerReceived1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for product data by type. It has no header and sends only the product type id and
    ''' the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductByTypeByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both body fields in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal iProductTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductTypeID = iProductTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply whose result is a byte array rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductByTypeByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductByTypeByteListResponse
        
        ''' <summary>
        ''' DataType base64Binary tells XmlSerializer to write the array as base64 text in a single
        ''' element and to turn it back into bytes on reading. This class does not interpret the
        ''' bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ProductByTypeByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal ProductByTypeByteListResult() As Byte)
            MyBase.New
            Me.ProductByTypeByteListResult = ProductByTypeByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the product download schedule at a given moment. It has no header and sends the
    ''' date-time followed by the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductDownLoadScheduleListForDate", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductDownLoadScheduleListForDate
        
        ''' <summary>
        ''' ScheduleDateTime is a Date value type: left unset, it sends Date.MinValue. Its Kind
        ''' (local, UTC or unspecified) can change how the time is written in the XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ScheduleDateTime As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the schedule moment and the dealer code in Order sequence.
        ''' </summary>
        Public Sub New(ByVal ScheduleDateTime As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.ScheduleDateTime = ScheduleDateTime
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
End Namespace
