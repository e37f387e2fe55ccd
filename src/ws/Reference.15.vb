' Defines the typed SOAP messages for a WCF service. Each request class holds one operation's
' input values, and each response class holds that operation's single result: a DataSet in most
' cases and a Boolean in one. A caller fills a request through its full constructor or field by
' field. WCF then writes the body members, in their Order values, inside an element named by the
' class's WrapperName in the service namespace, and reads the reply into the matching response
' class. Two requests also carry an authentication object as a SOAP header. The classes share no
' state; each instance is an independent holder of public fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ws
    
    ''' <summary>
    ''' Wire contract for one reply: with IsWrapped true, the result element sits inside an element
    ''' named by WrapperName. The wire name comes from WrapperName, not the class name, so renaming
    ''' the class leaves the message unchanged, but editing WrapperName or the namespace stops
    ''' replies from matching. DebuggerStepThrough makes the debugger step over these constructors,
    ''' and EditorBrowsable Advanced hides the type from IntelliSense when advanced members are
    ''' filtered out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityFunctionCategoryList_SecureResponse
        
        ''' <summary>
        ''' The only body member, at Order 0. With no Name given, its element name on the wire is
        ''' the field name, so renaming the field changes the expected reply element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityFunctionCategoryList_SecureResult As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves the result at Nothing so an empty instance can be created and filled afterwards,
        ''' for example while a reply is being read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference to the caller's DataSet rather than a copy, so later edits to that
        ''' DataSet are visible through the field.
        ''' </summary>
        Public Sub New(ByVal SecurityFunctionCategoryList_SecureResult As System.Data.DataSet)
            MyBase.New
            ' Me. is needed because the parameter has the same name as the field; without it the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.SecurityFunctionCategoryList_SecureResult = SecurityFunctionCategoryList_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for a rights save: one header plus two body members. Its wrapper name has no
    ''' "Request" suffix because the wrapper carries the operation name, while the class name adds
    ''' the suffix to stay distinct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupRightsSave_SecureRequest
        
        ''' <summary>
        ''' Marked as a message header, so it travels in the SOAP header block rather than inside
        ''' the wrapper element, and the body Order sequence does not count it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' First element inside the wrapper (Order 0). A DataSet serializes with its schema and
        ''' rows, so the caller decides what is sent by what this DataSet holds when the request is
        ''' serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' Order 1, written after dsChanges. Swapping the two Order values would reverse the
        ''' element sequence that the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the header and both body fields at Nothing; each must be set before sending for
        ''' it to carry a value.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the header first and then the body values in Order sequence. Each assignment is
        ''' independent, so their order inside the constructor does not matter.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the rights save. Unlike the other responses here, its result is a Boolean rather
    ''' than a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupRightsSave_SecureResponse
        
        ''' <summary>
        ''' A value type, so a default-constructed instance reads False rather than Nothing; False
        ''' here cannot be told apart from an unset value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityGroupRightsSave_SecureResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Boolean by value, so the field does not change with the caller's variable
        ''' afterwards.
        ''' </summary>
        Public Sub New(ByVal SecurityGroupRightsSave_SecureResult As Boolean)
            MyBase.New
            Me.SecurityGroupRightsSave_SecureResult = SecurityGroupRightsSave_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request whose class name equals its wrapper name, which is why the matching response class
    ''' below takes a trailing "1" instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductClassList02
        
        ''' <summary>
        ''' Order 0. Example: New(5, True, 2, 3, code) writes the elements in the order
        ''' iProductClassID 5, bIsConnectableOnly true, iProductTypeID 2, iConnectionTypeID 3, then
        ''' strDealerCode.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductClassID As Integer
        
        ''' <summary>
        ''' Order 1. XmlSerializer writes Booleans as lowercase true or false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsConnectableOnly As Boolean
        
        ''' <summary>
        ''' Order 2; an integer element is always written, so a field left unset is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductTypeID As Integer
        
        ''' <summary>
        ''' Order 3, directly before the dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iConnectionTypeID As Integer
        
        ''' <summary>
        ''' Order 4, the last element of this wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every integer at 0, the Boolean at False and the string at Nothing. A 0 sent this
        ''' way looks the same to the service as a deliberately passed 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the body Order values 0 to 4, so positional arguments line up
        ''' with the wire sequence.
        ''' </summary>
        Public Sub New(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductClassID = iProductClassID
            Me.bIsConnectableOnly = bIsConnectableOnly
            Me.iProductTypeID = iProductTypeID
            Me.iConnectionTypeID = iConnectionTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ProductClassList02. The trailing "1" keeps the class name distinct from the
    ''' request class, while WrapperName still gives the expected "Response" element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductClassList021
        
        ''' <summary>
        ''' Holds the DataSet read from the reply wrapper, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductClassList02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference as the result.
        ''' </summary>
        Public Sub New(ByVal ProductClassList02Result As System.Data.DataSet)
            MyBase.New
            Me.ProductClassList02Result = ProductClassList02Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Same first four members as ProductClassList02, plus OrderingField at Order 4. That pushes
    ''' strDealerCode to Order 5, so the two request classes are not interchangeable on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductClassList03
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iProductClassID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsConnectableOnly As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public iProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public iConnectionTypeID As Integer
        
        ''' <summary>
        ''' Order 4, inserted before the dealer code; an unset value is sent as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public OrderingField As Integer
        
        ''' <summary>
        ''' Order 5, one position later than in ProductClassList02.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' All six fields keep their defaults (0, False, Nothing) until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 to 5; OrderingField comes fifth, before the dealer code.
        ''' </summary>
        Public Sub New(ByVal iProductClassID As Integer, ByVal bIsConnectableOnly As Boolean, ByVal iProductTypeID As Integer, ByVal iConnectionTypeID As Integer, ByVal OrderingField As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iProductClassID = iProductClassID
            Me.bIsConnectableOnly = bIsConnectableOnly
            Me.iProductTypeID = iProductTypeID
            Me.iConnectionTypeID = iConnectionTypeID
            Me.OrderingField = OrderingField
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for ProductClassList03; same "1" suffix pattern as ProductClassList021.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ProductClassList03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class ProductClassList031
        
        ''' <summary>
        ''' DataSet result at Order 0, named after the operation with "Result" appended.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductClassList03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal ProductClassList03Result As System.Data.DataSet)
            MyBase.New
            Me.ProductClassList03Result = ProductClassList03Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Currency-rate request. Its dealer code field is named DealerCode with no str prefix, and
    ''' because the element name is the field name, that spelling is what goes on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist01
        
        ''' <summary>
        ''' Order 0; sent as 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public currencyID As Integer
        
        ''' <summary>
        ''' Order 1. The element name is the field name exactly as spelled, so renaming it changes
        ''' the message. A default-constructed instance sends Date's default value,
        ''' DateTime.MinValue.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EffictiveDate As Date
        
        ''' <summary>
        ''' Order 2, the last element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves currencyID at 0, EffictiveDate at DateTime.MinValue and DealerCode at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the Order sequence: currency, date, then dealer code.
        ''' </summary>
        Public Sub New(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DealerCode As String)
            MyBase.New
            Me.currencyID = currencyID
            Me.EffictiveDate = EffictiveDate
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CurrencyRatelist01; the trailing "1" separates it from the request class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist011
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist01Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist01Result = CurrencyRatelist01Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Smallest request in the file: a single body member and no header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist02
        
        ''' <summary>
        ''' Order 0, and the only element inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the one field; every other part of the message is fixed by the attributes.
        ''' </summary>
        Public Sub New(ByVal DealerCode As String)
            MyBase.New
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CurrencyRatelist02.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist021
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist02Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist02Result = CurrencyRatelist02Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends the CurrencyRatelist01 fields with a DateFrom and DateTo pair at Orders 2 and 3,
    ''' which moves DealerCode to Order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist03
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public currencyID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public EffictiveDate As Date
        
        ''' <summary>
        ''' Order 2. Nothing here checks that DateFrom is not after DateTo; both values are sent as
        ''' given.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public DateFrom As Date
        
        ''' <summary>
        ''' Order 3; left unset, it is sent as DateTime.MinValue like the other Date members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public DateTo As Date
        
        ''' <summary>
        ''' Order 4, after both range dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public DealerCode As String
        
        ''' <summary>
        ''' Leaves all three dates at DateTime.MinValue, the integer at 0 and the string at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Five parameters in Order sequence: currency, effective date, range start, range end,
        ''' dealer code.
        ''' </summary>
        Public Sub New(ByVal currencyID As Integer, ByVal EffictiveDate As Date, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal DealerCode As String)
            MyBase.New
            Me.currencyID = currencyID
            Me.EffictiveDate = EffictiveDate
            Me.DateFrom = DateFrom
            Me.DateTo = DateTo
            Me.DealerCode = DealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for CurrencyRatelist03.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CurrencyRatelist03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CurrencyRatelist031
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CurrencyRatelist03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given.
        ''' </summary>
        Public Sub New(ByVal CurrencyRatelist03Result As System.Data.DataSet)
            MyBase.New
            Me.CurrencyRatelist03Result = CurrencyRatelist03Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Here the class takes the "Request" suffix while the wrapper keeps the bare operation name,
    ''' so the response class can keep the plain "Response" name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DepartmentListRequest
        
        ''' <summary>
        ''' Order 0 and the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single dealer-code field.
        ''' </summary>
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DepartmentList; its class name matches its wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DepartmentListResponse
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference without copying it.
        ''' </summary>
        Public Sub New(ByVal DepartmentListResult As System.Data.DataSet)
            MyBase.New
            Me.DepartmentListResult = DepartmentListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Department request with a Boolean filter in front of the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangible", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DepartmentListTangible
        
        ''' <summary>
        ''' Order 0; a default-constructed instance sends false.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public bIntangible As Boolean
        
        ''' <summary>
        ''' Order 1, after the Boolean.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Boolean first, then dealer code, matching the Order values.
        ''' </summary>
        Public Sub New(ByVal bIntangible As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bIntangible = bIntangible
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for DepartmentListTangible, using the "1" suffix because the request class took the
    ''' bare name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DepartmentListTangibleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DepartmentListTangible1
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentListTangibleResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given.
        ''' </summary>
        Public Sub New(ByVal DepartmentListTangibleResult As System.Data.DataSet)
            MyBase.New
            Me.DepartmentListTangibleResult = DepartmentListTangibleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Network request with one integer ahead of the dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect01
        
        ''' <summary>
        ''' Order 0; sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' Order 1, the final element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values 0 and 1.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for NetworkSelect01.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect01Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect011
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect01Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given DataSet reference.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect01Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect01Result = NetworkSelect01Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Same as NetworkSelect01 with a Boolean added at Order 1, which moves strDealerCode to Order
    ''' 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect02
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' Order 1; sent as false when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public IsActive As Boolean
        
        ''' <summary>
        ''' Order 2, the last element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Network, flag, then dealer code, following the Order values.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal IsActive As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.IsActive = IsActive
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for NetworkSelect02.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect02Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect021
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect02Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying it.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect02Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect02Result = NetworkSelect02Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as NetworkSelect02, except that the Order 1 member is an integer rather than a
    ''' Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect03
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' Order 1; sent as 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public supplierID As Integer
        
        ''' <summary>
        ''' Order 2, the last element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values 0 to 2.
        ''' </summary>
        Public Sub New(ByVal NetworkID As Integer, ByVal supplierID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.NetworkID = NetworkID
            Me.supplierID = supplierID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for NetworkSelect03.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect03Response", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect031
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect03Result As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given reference.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect03Result As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect03Result = NetworkSelect03Result
        End Sub
    End Class
    
    ''' <summary>
    ''' Network request that also carries the authentication header; its body members match
    ''' NetworkSelect01.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_Au", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect_AuRequest
        
        ''' <summary>
        ''' SOAP header, outside the wrapper element and outside the body Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order 0, the first body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkID As Integer
        
        ''' <summary>
        ''' Order 1, the last body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves the header at Nothing, NetworkID at 0 and the dealer code at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Header first, then the body values in Order sequence, the same layout as the rights-save
        ''' request.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal NetworkID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for NetworkSelect_Au; unlike the request, its body carries no header member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="NetworkSelect_AuResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class NetworkSelect_AuResponse
        
        ''' <summary>
        ''' DataSet result at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public NetworkSelect_AuResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as the result without copying it.
        ''' </summary>
        Public Sub New(ByVal NetworkSelect_AuResult As System.Data.DataSet)
            MyBase.New
            Me.NetworkSelect_AuResult = NetworkSelect_AuResult
        End Sub
    End Class
    
End Namespace
