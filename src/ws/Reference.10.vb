' Defines the request and reply messages for twelve operations of one SOAP service, each as a pair
' of System.ServiceModel message contract classes. The request carries the call's arguments and
' the reply carries a single result. A caller fills a request through its full constructor or by
' setting its public fields. The service channel then writes it as a wrapped XML body whose
' element names and sequence come from the attributes, and reads the answer back into the matching
' reply class. Seven requests also put a cCalritroAuthentication object in the SOAP header, while
' five send a body only. Results come back as a System.Data.DataSet or as a Byte array sent as
' base64 text.
Namespace ws

    ''' <summary>
    ''' Request for DealerAllLookupDataDataLoad. Because IsWrapped is true, the body members are
    ''' written inside one element whose name comes from WrapperName and whose XML namespace comes
    ''' from WrapperNamespace, not from the class name. Renaming the class leaves the message
    ''' unchanged, while editing either string alters the XML that is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllLookupDataDataLoadRequest

        ''' <summary>
        ''' MessageHeader places the authentication object in the SOAP header, outside the wrapper
        ''' element, so it takes no Order value and is not counted among the body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' strDealerCode is the only body member here, at Order 0, and it stays Nothing until
        ''' assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String

        ''' <summary>
        ''' The parameterless constructor leaves both cCalritroAuthentication and strDealerCode as
        ''' Nothing, so a caller who uses it must set the fields itself before the request goes out.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes the header object first and then the body value. It only stores the references it
        ''' is given and checks none of them, so Nothing passes straight through.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for DealerAllLookupDataDataLoad, with its wrapper element named from WrapperName.
    ''' DebuggerStepThrough makes the debugger step over these members, and EditorBrowsable Advanced
    ''' lets editors hide the types from ordinary completion lists; neither attribute changes the
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllLookupDataDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllLookupDataDataLoadResponse

        ''' <summary>
        ''' Holds the DataSet read from the reply. It is a reference, so any code that keeps it and
        ''' edits its tables changes the one object that everyone holding this reply sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerAllLookupDataDataLoadResult As System.Data.DataSet

        ''' <summary>
        ''' A reply built this way reports Nothing in its result until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal DealerAllLookupDataDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.DealerAllLookupDataDataLoadResult = DealerAllLookupDataDataLoadResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for DealerAllDataLoad. It carries the same authentication header as the lookup
    ''' request but has two body members, an Integer and a String. Their written sequence is fixed
    ''' by Order 0 and 1, not by the order the fields are declared in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoad", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllDataLoadRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' miDealerID is a value type, so an instance made with the empty constructor holds 0 here
        ''' rather than Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public miDealerID As Integer

        ''' <summary>
        ''' strDealerCode follows miDealerID because its Order is 1. Swapping the two Order values
        ''' would swap the elements in the XML even though the fields stay where they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Parameters run header first, then body members by Order. For example, New(auth, 42,
        ''' code) puts 42 in miDealerID (Order 0) and code in strDealerCode (Order 1).
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal miDealerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.miDealerID = miDealerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for DealerAllDataLoad, returning a DataSet, while the Byte variant of the call further
    ''' down returns a Byte array instead.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllDataLoadResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerAllDataLoadResult As System.Data.DataSet

        ''' <summary>
        ''' The empty constructor leaves DealerAllDataLoadResult as Nothing, so reading code should
        ''' test for Nothing before touching its tables.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's DataSet reference as it is, without copying or checking it.
        ''' </summary>
        Public Sub New(ByVal DealerAllDataLoadResult As System.Data.DataSet)
            MyBase.New
            Me.DealerAllDataLoadResult = DealerAllDataLoadResult
        End Sub
    End Class

    ''' <summary>
    ''' Unlike DealerAllDataLoadRequest, this request declares no cCalritroAuthentication header.
    ''' Its constructor therefore takes only the two body values, in Order 0 then 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllDataLoadByteRequest

        ''' <summary>
        ''' The field names and Order values match DealerAllDataLoadRequest's body, so on the wire
        ''' the two requests differ only in wrapper name and in the header.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public miDealerID As Integer

        ''' <summary>
        ''' Order 1 places strDealerCode after miDealerID inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' A Nothing strDealerCode is stored as it is, since no argument is validated.
        ''' </summary>
        Public Sub New(ByVal miDealerID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.miDealerID = miDealerID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for DealerAllDataLoadByte. Unlike the DataSet replies, its one body member is a raw
    ''' Byte array, and any decoding of those bytes is left to the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerAllDataLoadByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DealerAllDataLoadByteResponse

        ''' <summary>
        ''' XmlElementAttribute with DataType base64Binary has the array carried as base64 text when
        ''' the XmlSerializer formats it. Four bytes, for example, become eight base64 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerAllDataLoadByteResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the array reference itself, so later changes to the caller's array show through
        ''' this field.
        ''' </summary>
        Public Sub New(ByVal DealerAllDataLoadByteResult() As Byte)
            MyBase.New
            Me.DealerAllDataLoadByteResult = DealerAllDataLoadByteResult
        End Sub
    End Class

    ''' <summary>
    ''' This request class has no Request suffix, and it declares no cCalritroAuthentication header
    ''' member, so its message carries a body only. The constructor's parameter order follows the
    ''' Order values 0 through 4.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnection", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetCustomerLatestContractEndDateWithConnection

        ''' <summary>
        ''' intCustomerID leads the body at Order 0. With the empty constructor, the three Integer
        ''' members here default to 0 and the two String members to Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public intCustomerID As Integer

        ''' <summary>
        ''' PhoneNumber and dealerCode are both Strings, at Order 1 and 2. Passing them to the
        ''' constructor in the wrong sequence compiles without complaint and sends each value under
        ''' the other's element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public PhoneNumber As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dealerCode As String

        ''' <summary>
        ''' ConnectionID and NetworkID are both Integers, at Order 3 and 4. For New(7, p, d, 3, 9),
        ''' 3 becomes ConnectionID and 9 becomes NetworkID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public NetworkID As Integer

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal intCustomerID As Integer, ByVal PhoneNumber As String, ByVal dealerCode As String, ByVal ConnectionID As Integer, ByVal NetworkID As Integer)
            MyBase.New
            Me.intCustomerID = intCustomerID
            Me.PhoneNumber = PhoneNumber
            Me.dealerCode = dealerCode
            Me.ConnectionID = ConnectionID
            Me.NetworkID = NetworkID
        End Sub
    End Class

    ''' <summary>
    ''' Reply for GetCustomerLatestContractEndDateWithConnection. The request class above already
    ''' holds the plain operation name in this namespace, and two classes cannot share a name there.
    ''' The wrapper element is still named by WrapperName with the Response suffix, so the trailing
    ''' 1 never appears in the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetCustomerLatestContractEndDateWithConnectionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class GetCustomerLatestContractEndDateWithConnection1

        ''' <summary>
        ''' The DataSet returned by the operation, which is Nothing until the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal GetCustomerLatestContractEndDateWithConnectionResult As System.Data.DataSet)
            MyBase.New
            Me.GetCustomerLatestContractEndDateWithConnectionResult = GetCustomerLatestContractEndDateWithConnectionResult
        End Sub
    End Class

    ''' <summary>
    ''' No cCalritroAuthentication header is declared here. The three body values go in the order
    ''' iCustomerID, iEmployeeID, strDealerCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerInitialByteListRequest

        ''' <summary>
        ''' iCustomerID and iEmployeeID are both Integers at Order 0 and 1, so the compiler cannot
        ''' catch them passed in swapped positions. New(5, 12, code) sends 5 as iCustomerID and 12
        ''' as iEmployeeID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iCustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public iEmployeeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iCustomerID As Integer, ByVal iEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iCustomerID = iCustomerID
            Me.iEmployeeID = iEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerInitialByteList, returning its result as a Byte array rather than a
    ''' DataSet, the same shape as DealerAllDataLoadByteResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerInitialByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerInitialByteListResponse

        ''' <summary>
        ''' As with the other byte results, base64Binary makes the array travel as text. A Nothing
        ''' array and a zero-length array are different values to code reading this field, so
        ''' callers should test for both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerInitialByteListResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the given array reference, so the reply and the caller share one array.
        ''' </summary>
        Public Sub New(ByVal CustomerInitialByteListResult() As Byte)
            MyBase.New
            Me.CustomerInitialByteListResult = CustomerInitialByteListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerList. It has the same three members, types and Order values as
    ''' CustomerListHeaderOnlyRequest below, so only the wrapper names tell the two operations apart
    ''' in the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListRequest

        ''' <summary>
        ''' Header member, written outside the wrapper like the header of every other request here
        ''' that declares one.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' iID is written first, at Order 0, and strDealerCode second.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Header first, then iID and strDealerCode. For New(auth, 0, Nothing), the request still
        ''' carries an iID of 0, and the Integer type gives no way to tell that apart from an unset
        ''' value.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerList, with the returned DataSet in its only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerListResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListResult = CustomerListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListWithCreditTerms, named without a Request suffix, with its reply in
    ''' CustomerListWithCreditTerms1. Compared with CustomerListRequest, it adds a Boolean between
    ''' iID and strDealerCode and shifts strDealerCode to Order 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListWithCreditTerms

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        ''' <summary>
        ''' bCheckCreditTerms sits at Order 1, between iID and strDealerCode. As a Boolean it holds
        ''' False when unset, so a request built with the empty constructor carries False unless the
        ''' field is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bCheckCreditTerms As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(auth, 3, True, code) yields iID 3, bCheckCreditTerms True and strDealerCode code,
        ''' matching Order 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerListWithCreditTerms. The 1 suffix keeps it apart from the request class of
    ''' the plain name, while WrapperName still gives the element
    ''' CustomerListWithCreditTermsResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListWithCreditTerms1

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListWithCreditTermsResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerListWithCreditTermsResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListWithCreditTermsResult = CustomerListWithCreditTermsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListHeaderOnly, shaped like CustomerListRequest: the header, iID at
    ''' Order 0 and strDealerCode at Order 1. Only the authentication member goes in the SOAP
    ''' header; iID and strDealerCode stay in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnly", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListHeaderOnlyRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the three values as given; none is checked.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerListHeaderOnly, carrying one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListHeaderOnlyResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerListHeaderOnlyResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerListHeaderOnlyResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerListHeaderOnlyResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerListHeaderOnlyResult = CustomerListHeaderOnlyResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for RetailCustomerSaveOnce, the widest message here. It sends seven DataSet members,
    ''' one Integer and one String in a single call, alongside the authentication header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnce", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailCustomerSaveOnceRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' dsCustomer opens the body at Order 0. Each DataSet member is written out with its
        ''' contents, so message size grows with the rows placed in all seven.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsCustomer As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dsContact As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dsAddress As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dsCustomerType As System.Data.DataSet

        ''' <summary>
        ''' ContactCommunication lacks the ds prefix of its neighbours but is a DataSet like them,
        ''' at Order 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public ContactCommunication As System.Data.DataSet

        ''' <summary>
        ''' iCustomerID sits at Order 5, in the middle of the DataSets, and as an Integer it is 0
        ''' when not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public iCustomerID As Integer

        ''' <summary>
        ''' dsbank keeps its lower-case spelling. With no Name given in the attribute, the XML
        ''' element name comes from the field name, so renaming the field would change the element
        ''' sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public dsbank As System.Data.DataSet

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public dsCustomerExternalConnection As System.Data.DataSet

        ''' <summary>
        ''' strDealerCode is last, at Order 8, the highest body Order in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Ten parameters: the header, then the nine body members by Order. The seventh argument is
        ''' iCustomerID (Order 5) and the eighth is dsbank (Order 6). The compiler checks only the
        ''' Integer and String positions, so any two DataSet arguments passed in swapped positions
        ''' still compile.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal dsCustomer As System.Data.DataSet, ByVal dsContact As System.Data.DataSet, ByVal dsAddress As System.Data.DataSet, ByVal dsCustomerType As System.Data.DataSet, ByVal ContactCommunication As System.Data.DataSet, ByVal iCustomerID As Integer, ByVal dsbank As System.Data.DataSet, ByVal dsCustomerExternalConnection As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            ' Each assignment stores the caller's object rather than a copy, so the request and
            ' the caller share the same DataSet tables.
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsCustomer = dsCustomer
            Me.dsContact = dsContact
            Me.dsAddress = dsAddress
            Me.dsCustomerType = dsCustomerType
            Me.ContactCommunication = ContactCommunication
            Me.iCustomerID = iCustomerID
            Me.dsbank = dsbank
            Me.dsCustomerExternalConnection = dsCustomerExternalConnection
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for RetailCustomerSaveOnce. The save call also returns a DataSet, read into
    ''' RetailCustomerSaveOnceResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailCustomerSaveOnceResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailCustomerSaveOnceResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public RetailCustomerSaveOnceResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal RetailCustomerSaveOnceResult As System.Data.DataSet)
            MyBase.New
            Me.RetailCustomerSaveOnceResult = RetailCustomerSaveOnceResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearch: fourteen body members plus the authentication header. Every
    ''' member is a plain String, Integer or Boolean, so this class has no way to mark a value as
    ''' unused beyond leaving it at Nothing, 0 or False.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearch", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchRequest

        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public sFirstName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public sLastName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public sOrganisationName As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sReference As String

        ''' <summary>
        ''' Active, and isApproved at Order 8, are Booleans, so they always hold True or False; an
        ''' unset one is False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public Active As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public sCustomerType As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public isApproved As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public sAlternativeRef As String

        ''' <summary>
        ''' iCustomerCategoryID, and iAccountManagerID at Order 12, are Integers and default to 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public iCustomerCategoryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=11)>  _
        Public sPhone As String

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=12)>  _
        Public iAccountManagerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=13)>  _
        Public sNetworkDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Fifteen parameters, header first. strDealerCode is the ninth argument but has Order 7,
        ''' because the header comes first and body Orders start at 0. sFirstName and sLastName are
        ''' adjacent Strings, as are several other pairs, so a swapped pair compiles and is sent
        ''' under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sFirstName As String, ByVal sLastName As String, ByVal sOrganisationName As String, ByVal sReference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal sCustomerType As String, ByVal strDealerCode As String, ByVal isApproved As Boolean, ByVal sAlternativeRef As String, ByVal iCustomerCategoryID As Integer, ByVal sPhone As String, ByVal iAccountManagerID As Integer, ByVal sNetworkDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.sFirstName = sFirstName
            Me.sLastName = sLastName
            Me.sOrganisationName = sOrganisationName
            Me.sReference = sReference
            Me.Active = Active
            Me.PostCode = PostCode
            Me.sCustomerType = sCustomerType
            Me.strDealerCode = strDealerCode
            Me.isApproved = isApproved
            Me.sAlternativeRef = sAlternativeRef
            Me.iCustomerCategoryID = iCustomerCategoryID
            Me.sPhone = sPhone
            Me.iAccountManagerID = iAccountManagerID
            Me.sNetworkDealerCode = sNetworkDealerCode
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerSearchResponse

        ''' <summary>
        ''' The search result arrives as a single DataSet in this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CustomerSearchResult As System.Data.DataSet

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the DataSet passed in; Nothing is accepted and stored.
        ''' </summary>
        Public Sub New(ByVal CustomerSearchResult As System.Data.DataSet)
            MyBase.New
            Me.CustomerSearchResult = CustomerSearchResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerAddressListCompressed. It has no header member, so only iID (Order 0)
    ''' and strDealerCode (Order 1) are sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressListCompressedRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply for CustomerAddressListCompressed, returning a Byte array. This class only holds the
    ''' bytes, and nothing here decodes them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressListCompressedResponse

        ''' <summary>
        ''' Carried as base64 text, where every three bytes become four characters, so a 300-byte
        ''' result arrives as 400 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressListCompressedResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal CustomerAddressListCompressedResult() As Byte)
            MyBase.New
            Me.CustomerAddressListCompressedResult = CustomerAddressListCompressedResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerAddressListCompressedWithActiveFlag, named without a Request suffix. It
    ''' repeats CustomerAddressListCompressedRequest's iID and strDealerCode at the same Order
    ''' values and appends bStatus at Order 2, again with no header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlag", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressListCompressedWithActiveFlag

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String

        ''' <summary>
        ''' bStatus is a Boolean, so a request made with the empty constructor carries False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bStatus As Boolean

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' New(10, code, True) stores 10, code and True in iID, strDealerCode and bStatus, matching
        ''' Order 0, 1 and 2.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String, ByVal bStatus As Boolean)
            MyBase.New
            Me.iID = iID
            Me.strDealerCode = strDealerCode
            Me.bStatus = bStatus
        End Sub
    End Class

    ''' <summary>
    ''' Reply for the ActiveFlag operation. The 1 suffix keeps it off the request class's name, and
    ''' WrapperName supplies the Response element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressListCompressedWithActiveFlagResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CustomerAddressListCompressedWithActiveFlag1

        ''' <summary>
        ''' Uses the same base64Binary handling as the other byte results; a zero-length array
        ''' encodes to an empty string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public CustomerAddressListCompressedWithActiveFlagResult() As Byte

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressListCompressedWithActiveFlagResult() As Byte)
            MyBase.New
            Me.CustomerAddressListCompressedWithActiveFlagResult = CustomerAddressListCompressedWithActiveFlagResult
        End Sub
    End Class
End Namespace
