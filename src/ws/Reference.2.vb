' Defines the request and response message shapes that a client uses to call operations of a SOAP
' service. Each class is one wrapped message, and its public fields become child elements of a
' wrapper element, in the order given by each field's Order value. A request and its response pair
' up by wrapper name, where the response wrapper is the operation name plus "Response". For that
' reason the class name alone does not show which side a type is. Results come back as base64 byte
' arrays, DataSets or simple values, and three operations send a value out and read a same-named
' value back. No logic runs here beyond constructors that copy arguments into fields, and no input
' is validated.
Option Strict On
Option Explicit On


Namespace ws
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class ImportedLeadDetailSearchRequest
        
        ''' <summary>
        ''' With IsWrapped true, these four fields are written inside one wrapper element named
        ''' after the operation, ordered by Order 0 to 3. Changing an Order value changes the
        ''' element order on the wire, so the receiving side may bind values to the wrong parameters
        ''' or fail to read them. Name has no explicit element name, so it travels as an element
        ''' called Name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public intLeadImportID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public PostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its default: Nothing for the strings and 0 for intLeadImportID.
        ''' This lets a message be created empty and then filled in field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order values, so a positional call lines up with the wire
        ''' order.
        ''' </summary>
        Public Sub New(ByVal Name As String, ByVal intLeadImportID As Integer, ByVal PostCode As String, ByVal strDealerCode As String)
            MyBase.New
            ' Me. is required because each parameter shadows the field of the same name. Without
            ' it, the line would assign the parameter to itself and the field would stay Nothing.
            Me.Name = Name
            ' intLeadImportID is a value type with no Nothing state, so a caller who has no ID
            ' still sends a number, 0 by default.
            Me.intLeadImportID = intLeadImportID
            Me.PostCode = PostCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="ImportedLeadDetailSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class ImportedLeadDetailSearchResponse
        
        ''' <summary>
        ''' DataType base64Binary tells the XmlSerializer to write and read this array as base64
        ''' text inside one element. The text grows by about a third: 300 bytes become 400
        ''' characters. The bytes are not interpreted here, so the caller must know how to decode
        ''' them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public ImportedLeadDetailSearchResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given. The caller and the message share one array, so
        ''' changing its elements afterwards changes what the message carries.
        ''' </summary>
        Public Sub New(ByVal ImportedLeadDetailSearchResult() As Byte)
            MyBase.New
            Me.ImportedLeadDetailSearchResult = ImportedLeadDetailSearchResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronze", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SearchMasterDataForSynchronzeRequest
        
        ''' <summary>
        ''' Five body fields, Order 0 to 4. seachDeaerCode and strDealerCode are separate elements,
        ''' each sent under its own field name, and one never fills in the other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public seachDeaerCode As String
        
        ''' <summary>
        ''' Date is a value type. If no date is set it stays Date.MinValue, and that value is what
        ''' gets serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public EffetiveDate As Date
        
        ''' <summary>
        ''' Defaults to False when the parameterless constructor is used, so leaving it unset sends
        ''' False rather than leaving it out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public Latest As Boolean
        
        ''' <summary>
        ''' A DataSet is written through its own XML serialization, which can carry its schema along
        ''' with its rows, so a large DataSet makes a correspondingly large request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public dsProducts As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches Order 0 to 4, so a positional call puts each value in its
        ''' matching element.
        ''' </summary>
        Public Sub New(ByVal seachDeaerCode As String, ByVal EffetiveDate As Date, ByVal Latest As Boolean, ByVal dsProducts As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.seachDeaerCode = seachDeaerCode
            Me.EffetiveDate = EffetiveDate
            Me.Latest = Latest
            ' Assigns the DataSet reference. Rows the caller changes before the call is sent are
            ' part of what goes out.
            Me.dsProducts = dsProducts
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SearchMasterDataForSynchronzeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SearchMasterDataForSynchronzeResponse
        
        ''' <summary>
        ''' Uses the same base64 handling as the other byte-array results, so the caller receives
        ''' the decoded bytes and still has to interpret their content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SearchMasterDataForSynchronzeResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SearchMasterDataForSynchronzeResult() As Byte)
            MyBase.New
            Me.SearchMasterDataForSynchronzeResult = SearchMasterDataForSynchronzeResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SupplierCreditNotePendingListByteRequest
        
        ''' <summary>
        ''' iLoggedinSite comes first (Order 0) and strDealerCode second. Swapping the Order values
        ''' would change the element order the receiving side sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public iLoggedinSite As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the wire order: site first, then dealer code.
        ''' </summary>
        Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iLoggedinSite = iLoggedinSite
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SupplierCreditNotePendingListByteResponse
        
        ''' <summary>
        ''' The result arrives as base64 text and is decoded into this array. An empty array and
        ''' Nothing are different values for a caller to check.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SupplierCreditNotePendingListByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierCreditNotePendingListByteResult() As Byte)
            MyBase.New
            Me.SupplierCreditNotePendingListByteResult = SupplierCreditNotePendingListByteResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SupplierCreditNotePendingListForManagerByteRequest
        
        ''' <summary>
        ''' Six body fields, Order 0 to 5, mixing string and integer filters. The Integer filters
        ''' iSupplierID and iStatusID cannot be Nothing. A caller who wants no filter must pass
        ''' whatever number the service treats that way, and that value is not defined here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public iLoggedinSite As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public sSupplierReturnRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public sDespatchRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public iSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public iStatusID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six values are taken in wire order. The two String references sit next to each
        ''' other, and the two Integer IDs do too, so swapping either pair compiles under Option
        ''' Strict but sends values in the wrong elements. Named arguments such as iStatusID:= avoid
        ''' this.
        ''' </summary>
        Public Sub New(ByVal iLoggedinSite As Integer, ByVal strDealerCode As String, ByVal sSupplierReturnRef As String, ByVal sDespatchRef As String, ByVal iSupplierID As Integer, ByVal iStatusID As Integer)
            MyBase.New
            Me.iLoggedinSite = iLoggedinSite
            Me.strDealerCode = strDealerCode
            Me.sSupplierReturnRef = sSupplierReturnRef
            Me.sDespatchRef = sDespatchRef
            Me.iSupplierID = iSupplierID
            Me.iStatusID = iStatusID
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierCreditNotePendingListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SupplierCreditNotePendingListForManagerByteResponse
        
        ''' <summary>
        ''' The result arrives as a base64 byte array, just like the non-manager pending list, so
        ''' both operations are read back the same way.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SupplierCreditNotePendingListForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SupplierCreditNotePendingListForManagerByteResult() As Byte)
            MyBase.New
            Me.SupplierCreditNotePendingListForManagerByteResult = SupplierCreditNotePendingListForManagerByteResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class MessageComposeSelect_SecureRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute places this object in the SOAP header, outside the wrapper
        ''' element, so it has no Order and is not one of the body elements. The body carries only
        ''' MessageID and strDealerCode. No other message in this namespace declares a header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")> _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public MessageID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header object is the first parameter even though it is not part of the body. In the
        ''' body, MessageID is Order 0 and strDealerCode is Order 1.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.MessageID = MessageID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="MessageComposeSelect_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class MessageComposeSelect_SecureResponse
        
        ''' <summary>
        ''' This result is a DataSet rather than bytes, so it has no base64 attribute and travels as
        ''' the DataSet's XML.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public MessageComposeSelect_SecureResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal MessageComposeSelect_SecureResult As System.Data.DataSet)
            MyBase.New
            Me.MessageComposeSelect_SecureResult = MessageComposeSelect_SecureResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class DealerReturnListForManagerByteRequest
        
        ''' <summary>
        ''' Eight body fields, Order 0 to 7: four string filters, then a date range, a category ID
        ''' and the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public sDealer As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public sRANumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public sProduct As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public sTrackableNumber As String
        
        ''' <summary>
        ''' Nothing here checks that FromDate is no later than ToDate. An unset date is sent as
        ''' Date.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public ToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public iProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The eight parameters follow wire order. The four String parameters in a row and the two
        ''' Date parameters can be swapped without a compile error, which sends a filter in the
        ''' wrong element. Named arguments such as sRANumber:= keep each value in place.
        ''' </summary>
        Public Sub New(ByVal sDealer As String, ByVal sRANumber As String, ByVal sProduct As String, ByVal sTrackableNumber As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal iProductCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.sDealer = sDealer
            Me.sRANumber = sRANumber
            Me.sProduct = sProduct
            Me.sTrackableNumber = sTrackableNumber
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.iProductCategoryID = iProductCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnListForManagerByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class DealerReturnListForManagerByteResponse
        
        ''' <summary>
        ''' The result arrives as a base64 byte array, so callers decode the content themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public DealerReturnListForManagerByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DealerReturnListForManagerByteResult() As Byte)
            MyBase.New
            Me.DealerReturnListForManagerByteResult = DealerReturnListForManagerByteResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnComplete", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class DealerReturnCompleteRequest
        
        ''' <summary>
        ''' This class has no EditorBrowsable attribute, so it is listed normally in IntelliSense.
        ''' DealerReturnIDs lets one request name several returns at once, and all of them share the
        ''' single status and employee values that follow.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public DealerReturnIDs() As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public DealerReturnStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' sError appears here at Order 3 and again in the response at Order 1. A value goes out
        ''' with the request and a same-named value comes back, so the reply must be read from the
        ''' response object, not from this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public sError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters are taken in wire order. The array is stored by reference, so changing its
        ''' elements before sending changes the IDs sent.
        ''' </summary>
        Public Sub New(ByVal DealerReturnIDs() As Integer, ByVal DealerReturnStatusID As Integer, ByVal EmployeeID As Integer, ByVal sError As String, ByVal strDealerCode As String)
            MyBase.New
            Me.DealerReturnIDs = DealerReturnIDs
            Me.DealerReturnStatusID = DealerReturnStatusID
            Me.EmployeeID = EmployeeID
            Me.sError = sError
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnCompleteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class DealerReturnCompleteResponse
        
        ''' <summary>
        ''' A Boolean defaults to False. If this element is absent when the response is read, the
        ''' field stays False, which looks the same as a False reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public DealerReturnCompleteResult As Boolean
        
        ''' <summary>
        ''' Carries the returned value of sError (the field also sent in the request), at Order 1
        ''' after the Boolean result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public sError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both response fields in wire order: the result first, then sError.
        ''' </summary>
        Public Sub New(ByVal DealerReturnCompleteResult As Boolean, ByVal sError As String)
            MyBase.New
            Me.DealerReturnCompleteResult = DealerReturnCompleteResult
            Me.sError = sError
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatus", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class PrepayConnectionFileInsertWithStatus
        
        ''' <summary>
        ''' The request class has no Request suffix, and its response class is
        ''' PrepayConnectionFileInsertWithStatus1. Only the WrapperName, with or without Response,
        ''' tells the two apart on the wire. The DataSet is Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public ds As System.Data.DataSet
        
        ''' <summary>
        ''' bRunbyService and bRunImmediately are adjacent Booleans at Order 1 and 2. Both default
        ''' to False, and swapping them in a call compiles without warning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public bRunbyService As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public bRunImmediately As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments run in wire order: the DataSet, the two flags, then the dealer code.
        ''' </summary>
        Public Sub New(ByVal ds As System.Data.DataSet, ByVal bRunbyService As Boolean, ByVal bRunImmediately As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.ds = ds
            Me.bRunbyService = bRunbyService
            Me.bRunImmediately = bRunImmediately
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="PrepayConnectionFileInsertWithStatusResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class PrepayConnectionFileInsertWithStatus1
        
        ''' <summary>
        ''' This is the response side, as the WrapperName ending in Response shows. It returns a
        ''' DataSet rather than bytes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PrepayConnectionFileInsertWithStatusResult As System.Data.DataSet)
            MyBase.New
            Me.PrepayConnectionFileInsertWithStatusResult = PrepayConnectionFileInsertWithStatusResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaign", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SaveCampaignRequest
        
        ''' <summary>
        ''' The changes go in as a DataSet at Order 0, written as XML rather than base64.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' iErrorCount is sent here and returned again in SaveCampaignResponse at Order 1. The
        ''' count after the call must be read from the response, because this field is not updated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.iErrorCount = iErrorCount
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SaveCampaignResponse
        
        ''' <summary>
        ''' Returns both a DataSet and the count. The count is an Integer, so an absent element
        ''' reads as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public SaveCampaignResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the DataSet and then the count, in wire order.
        ''' </summary>
        Public Sub New(ByVal SaveCampaignResult As System.Data.DataSet, ByVal iErrorCount As Integer)
            MyBase.New
            Me.SaveCampaignResult = SaveCampaignResult
            Me.iErrorCount = iErrorCount
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SaveCampaignCompressedRequest
        
        ''' <summary>
        ''' This has the same shape as SaveCampaignRequest, except the payload is a base64 byte
        ''' array instead of a DataSet. How the bytes are produced and read is left to the caller
        ''' and the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public arrData() As Byte
        
        ''' <summary>
        ''' As with SaveCampaign, the count travels both ways. The returned value is in
        ''' SaveCampaignCompressedResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference unchanged, so the caller must not reuse or alter the buffer
        ''' before the message is sent.
        ''' </summary>
        Public Sub New(ByVal arrData() As Byte, ByVal iErrorCount As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.arrData = arrData
            Me.iErrorCount = iErrorCount
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SaveCampaignCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class SaveCampaignCompressedResponse
        
        ''' <summary>
        ''' The result bytes are base64 on the wire, at Order 0, followed by the returned count at
        ''' Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> _
        Public SaveCampaignCompressedResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public iErrorCount As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the two response values in wire order: the bytes first, then the count.
        ''' </summary>
        Public Sub New(ByVal SaveCampaignCompressedResult() As Byte, ByVal iErrorCount As Integer)
            MyBase.New
            Me.SaveCampaignCompressedResult = SaveCampaignCompressedResult
            Me.iErrorCount = iErrorCount
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class VolumeBonusDealerlistwithcriteria
        
        ''' <summary>
        ''' The WrapperName contains spaces, so the class name, which has none, differs from the
        ''' wrapper element name. The wire uses the WrapperName. There are seven body fields, Order
        ''' 0 to 6. Year and month are plain Integers that are not checked, so a month of 13 is sent
        ''' unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public Year As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public month As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' DealerIDs and NetworkIDs are single strings, not arrays. Several IDs therefore have to
        ''' be packed into one string in whatever format the service reads, and nothing here builds
        ''' or checks that format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public DealerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public AccountManagerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public NetworkIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter types run Integer, Integer, String, Integer, String, Integer, String.
        ''' Swapping Year and month, or DealerCategoryID and AccountManagerID, compiles without
        ''' error and puts each value in the other's element.
        ''' </summary>
        Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            MyBase.New
            Me.Year = Year
            Me.month = month
            Me.strDealerCode = strDealerCode
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.AccountManagerID = AccountManagerID
            Me.NetworkIDs = NetworkIDs
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer list with criteriaResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class VolumeBonusDealerlistwithcriteria1
        
        ''' <summary>
        ''' The XmlElementAttribute gives the result element an explicit name that follows the
        ''' spaced wrapper name rather than the field name. Renaming the field leaves the wire name
        ''' unchanged, but editing this string changes it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0), _
         System.Xml.Serialization.XmlElementAttribute("Volume Bonus Dealer list with criteriaResult")> _
        Public VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as received. No copy is made, so the caller works on the
        ''' same object.
        ''' </summary>
        Public Sub New(ByVal VolumeBonusDealerlistwithcriteriaResult As System.Data.DataSet)
            MyBase.New
            Me.VolumeBonusDealerlistwithcriteriaResult = VolumeBonusDealerlistwithcriteriaResult
        End Sub
    End Class
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Volume Bonus Dealer Details list with criteria", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)> _
    Partial Public Class VolumeBonusDealerDetailslistwithcriteria
        
        ''' <summary>
        ''' The fields, types and Order values are the same as in the list request, but the
        ''' WrapperName is different. The two classes therefore produce different wrapper elements
        ''' and cannot stand in for each other.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)> _
        Public Year As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)> _
        Public month As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)> _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)> _
        Public DealerCategoryID As Integer
        
        ''' <summary>
        ''' A single string like DealerIDs in the list request, with no format checked here.
        ''' NetworkIDs below follows the same pattern.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)> _
        Public DealerIDs As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)> _
        Public AccountManagerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)> _
        Public NetworkIDs As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same parameter order and types as the list request's constructor, so the same same-type
        ''' swaps compile without warning.
        ''' </summary>
        Public Sub New(ByVal Year As Integer, ByVal month As Integer, ByVal strDealerCode As String, ByVal DealerCategoryID As Integer, ByVal DealerIDs As String, ByVal AccountManagerID As Integer, ByVal NetworkIDs As String)
            MyBase.New
            Me.Year = Year
            Me.month = month
            Me.strDealerCode = strDealerCode
            Me.DealerCategoryID = DealerCategoryID
            Me.DealerIDs = DealerIDs
            Me.AccountManagerID = AccountManagerID
            Me.NetworkIDs = NetworkIDs
        End Sub
    End Class
    
End Namespace
