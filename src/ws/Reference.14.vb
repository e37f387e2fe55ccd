' Declares the wrapped SOAP message contracts used to exchange calls with the remote service. Each
' operation has a request class, whose fields become the call's header and body elements, and a
' response class, whose fields are read back from the reply. A caller fills a request through its
' full constructor, or through the empty one plus field assignments. The channel then writes it
' under the element named by WrapperName, and the reply is read into the paired response class.
' Seven requests carry a cCalritroAuthentication value as a message header and the others send
' body elements only; results come back as a DataSet, an Integer, a Boolean or a base64 byte
' array.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace ws
    
    ''' <summary>
    ''' Request for the EmployeeRole operation. Because IsWrapped is true, the body members are
    ''' written inside one element named EmployeeRole in the service namespace, so the wire name
    ''' comes from WrapperName, not from the class name. Renaming the class leaves the message
    ''' unchanged, but editing WrapperName changes the element the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRole", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeRoleRequest
        
        ''' <summary>
        ''' Sent as a SOAP header beside the body rather than inside the EmployeeRole wrapper; the
        ''' header element takes the field's name because no Name is set. It stays Nothing unless
        ''' the full constructor or the caller assigns it.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Order 0 puts EmployeeID first in the wrapper, ahead of strDealerCode at Order 1. Body
        ''' element order follows these Order values, not the order in which the fields are
        ''' declared, so renumbering members changes what the service sees.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' Every request class in this file ends with strDealerCode as its last body member; here
        ''' that is Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its default: the header and the dealer code are Nothing and
        ''' EmployeeID is 0. A message built this way sends 0 unless the caller assigns the fields
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name, giving a request ready to send in
        ''' one call. The values are stored as given, with no range or null checks.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            ' The parameters share the fields' names and hide them, so the Me. qualifier is what
            ' reaches the field. Without it, the statement would assign the parameter to itself
            ' and the field would keep its default.
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for EmployeeRole, read from an element named EmployeeRoleResponse. It declares no
    ''' header, so the authentication value appears only on the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeRoleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeRoleResponse
        
        ''' <summary>
        ''' Holds whatever DataSet the reply carried; nothing here checks it, so callers deal with
        ''' Nothing or an empty set of tables themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeRoleResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the DataSet reference as given; DataSet is a class, so no copy of its tables is
        ''' made.
        ''' </summary>
        Public Sub New(ByVal EmployeeRoleResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeRoleResult = EmployeeRoleResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as EmployeePwdSavewithNextloginFlage. Unlike the role and menu requests, it
    ''' declares no authentication header, so the message is just its four body members at Order 0
    ''' to 3: EmployeeID, Password, bnextLogingFlage and strDealerCode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlage", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeePwdSavewithNextloginFlage
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' Carried as a plain string body element at Order 1; this class does not transform the
        ''' value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public Password As String
        
        ''' <summary>
        ''' Boolean at Order 2; the empty constructor leaves it False, so a request built that way
        ''' sends False unless the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public bnextLogingFlage As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the body Order values 0 to 3, so the call reads in wire order.
        ''' </summary>
        Public Sub New(ByVal EmployeeID As Integer, ByVal Password As String, ByVal bnextLogingFlage As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.EmployeeID = EmployeeID
            Me.Password = Password
            Me.bnextLogingFlage = bnextLogingFlage
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for EmployeePwdSavewithNextloginFlage, mapped through WrapperName to the element
    ''' EmployeePwdSavewithNextloginFlageResponse. The 1 suffix keeps the class name distinct from
    ''' the request class, since one namespace cannot hold two classes with the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeePwdSavewithNextloginFlageResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeePwdSavewithNextloginFlage1
        
        ''' <summary>
        ''' An Integer, so it can never be Nothing; the empty constructor starts it at 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeePwdSavewithNextloginFlageResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeePwdSavewithNextloginFlageResult As Integer)
            MyBase.New
            Me.EmployeePwdSavewithNextloginFlageResult = EmployeePwdSavewithNextloginFlageResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as EmployeeMenuDataset, with the authentication header followed by
    ''' EmployeeID, ApplicationID and strDealerCode at Order 0, 1 and 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDataset", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeMenuDatasetRequest
        
        ''' <summary>
        ''' Travels as a SOAP header named after this field, in the service namespace, separate from
        ''' the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' An Integer body element, so an unassigned request sends 0 here rather than leaving the
        ''' value out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header comes first, then the body values in their Order sequence, so each argument
        ''' sits at its wire position: header, EmployeeID, ApplicationID, strDealerCode.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.ApplicationID = ApplicationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from EmployeeMenuDatasetResponse; its only member is one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeMenuDatasetResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeMenuDatasetResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeMenuDatasetResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeMenuDatasetResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeMenuDatasetResult = EmployeeMenuDatasetResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as EmployeeFunctionList. It matches EmployeeMenuDatasetRequest field for
    ''' field, so on the wire the two differ only by wrapper name, and passing one where the other
    ''' was meant would not be caught by member names.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeFunctionListRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal EmployeeID As Integer, ByVal ApplicationID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.EmployeeID = EmployeeID
            Me.ApplicationID = ApplicationID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from EmployeeFunctionListResponse, with one DataSet at Order 0 and nothing else.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeFunctionListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeFunctionListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeFunctionListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeFunctionListResult As System.Data.DataSet)
            MyBase.New
            Me.EmployeeFunctionListResult = EmployeeFunctionListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as EmployeeLogin. It has no EditorBrowsable attribute, so unlike most
    ''' classes here it appears in the editor's member lists. It declares no header, so all ten
    ''' values go in the body at Order 0 through 9.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLogin", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeLoginRequest
        
        ''' <summary>
        ''' Element names come straight from the field names. Lower-case username, password and
        ''' employeeID must keep their case, because XML names are case-sensitive and EmployeeID
        ''' would be a different element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public username As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public password As String
        
        ''' <summary>
        ''' Sent at Order 2. EmployeeLoginResponse also has an employeeID member at Order 1, so the
        ''' caller can read an employeeID from the reply as well as send one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public employeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ApplicationID As Integer
        
        ''' <summary>
        ''' MACAddress, PublicIP and InternalIP are plain strings with no format checks here;
        ''' whatever text the caller supplies is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public MACAddress As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public PublicIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public InternalIP As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' Sent to the service only; the response class holds just EmployeeLoginResult and
        ''' employeeID, so this flag is not read back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public IsAccountLocked As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten positional arguments in body order. PublicIP and InternalIP are adjacent strings, so
        ''' swapping them at a call site compiles without complaint and sends each address under the
        ''' other's element.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.username = username
            Me.password = password
            Me.employeeID = employeeID
            Me.ApplicationID = ApplicationID
            Me.MACAddress = MACAddress
            Me.PublicIP = PublicIP
            Me.InternalIP = InternalIP
            Me.SiteID = SiteID
            Me.IsAccountLocked = IsAccountLocked
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapped as EmployeeLoginResponse, with two body members: the Boolean result at Order 0
    ''' and employeeID at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeLoginResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeLoginResponse
        
        ''' <summary>
        ''' Only a Boolean; the message carries no reason for a False value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeLoginResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public employeeID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow Order 0 then 1, so the result comes before the employeeID.
        ''' </summary>
        Public Sub New(ByVal EmployeeLoginResult As Boolean, ByVal employeeID As Integer)
            MyBase.New
            Me.EmployeeLoginResult = EmployeeLoginResult
            Me.employeeID = employeeID
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as AccessPermitedOverride. The class name has no Request suffix, so its
    ''' reply class is named AccessPermitedOverride1. No header is declared, so FunctionID,
    ''' ApplicationID, EmployeeID, bIsOverride and strDealerCode at Order 0 to 4 make up the whole
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AccessPermitedOverride", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class AccessPermitedOverride
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public FunctionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' Boolean sent at Order 3. AccessPermitedOverride1 also has a bIsOverride member, so the
        ''' caller reads a value of the same name back next to the result.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bIsOverride As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' FunctionID, ApplicationID and EmployeeID are three Integers in a row; their positions
        ''' must match Order 0, 1 and 2, because a mix-up compiles silently.
        ''' </summary>
        Public Sub New(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal bIsOverride As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.FunctionID = FunctionID
            Me.ApplicationID = ApplicationID
            Me.EmployeeID = EmployeeID
            Me.bIsOverride = bIsOverride
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply mapped to AccessPermitedOverrideResponse through WrapperName; the 1 suffix keeps its
    ''' class name apart from the request's.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="AccessPermitedOverrideResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class AccessPermitedOverride1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public AccessPermitedOverrideResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public bIsOverride As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are Booleans, given in Order sequence: the result first, then
        ''' bIsOverride. Reversing them still compiles.
        ''' </summary>
        Public Sub New(ByVal AccessPermitedOverrideResult As Boolean, ByVal bIsOverride As Boolean)
            MyBase.New
            Me.AccessPermitedOverrideResult = AccessPermitedOverrideResult
            Me.bIsOverride = bIsOverride
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as DataForLoadSaleByteList, with eight body members and no header; its reply
    ''' carries a byte array rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DataForLoadSaleByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public FunctionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ApplicationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public channelID As Integer
        
        ''' <summary>
        ''' Boolean at Order 4, between channelID and TPointSupplierID; the empty constructor leaves
        ''' it False.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public bVirtual As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public TPointSupplierID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The slot order equals the Order values 0 to 7. Six of the arguments are Integers, so
        ''' FunctionID, ApplicationID, EmployeeID, channelID, TPointSupplierID and SiteID can land
        ''' in the wrong slot without a compile error.
        ''' </summary>
        Public Sub New(ByVal FunctionID As Integer, ByVal ApplicationID As Integer, ByVal EmployeeID As Integer, ByVal channelID As Integer, ByVal bVirtual As Boolean, ByVal TPointSupplierID As Integer, ByVal SiteID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.FunctionID = FunctionID
            Me.ApplicationID = ApplicationID
            Me.EmployeeID = EmployeeID
            Me.channelID = channelID
            Me.bVirtual = bVirtual
            Me.TPointSupplierID = TPointSupplierID
            Me.SiteID = SiteID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from DataForLoadSaleByteListResponse, holding one byte array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DataForLoadSaleByteListResponse
        
        ''' <summary>
        ''' DataType base64Binary makes the XML serializer write the bytes as base64 text inside one
        ''' element, and the caller receives the decoded bytes. Each group of three bytes becomes
        ''' four characters, so three bytes travel as four characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DataForLoadSaleByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, with no copy, so later changes to the caller's array
        ''' show through this field.
        ''' </summary>
        Public Sub New(ByVal DataForLoadSaleByteListResult() As Byte)
            MyBase.New
            Me.DataForLoadSaleByteListResult = DataForLoadSaleByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as DataForLoadSaleCommonByteList. Its only body member is strDealerCode, so
    ''' no employee or function identifier is sent.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DataForLoadSaleCommonByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Same byte-array shape as DataForLoadSaleByteListResponse; only the wrapper and member names
    ''' differ.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DataForLoadSaleCommonByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class DataForLoadSaleCommonByteListResponse
        
        ''' <summary>
        ''' Encoded as base64 like the other byte results. A 10-byte array travels as 16 characters,
        ''' because each started group of three bytes becomes four characters, with padding on the
        ''' last group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DataForLoadSaleCommonByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DataForLoadSaleCommonByteListResult() As Byte)
            MyBase.New
            Me.DataForLoadSaleCommonByteListResult = DataForLoadSaleCommonByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as EmployeeImageList. Like the common sale-data request, its body is the
    ''' dealer code alone, with no header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeImageListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from EmployeeImageListResponse, with one byte array and no other member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="EmployeeImageListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class EmployeeImageListResponse
        
        ''' <summary>
        ''' Carried as base64 text and handed back as raw bytes; this class does not interpret the
        ''' content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary"),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public EmployeeImageListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal EmployeeImageListResult() As Byte)
            MyBase.New
            Me.EmployeeImageListResult = EmployeeImageListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as SecurityGroupList_Secure. Each _Secure request in this file puts
    ''' cCalritroAuthentication in a header and then sends one identifier or DataSet followed by the
    ''' dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Integer at Order 0; an unassigned request sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from SecurityGroupList_SecureResponse, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupList_SecureResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityGroupList_SecureResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityGroupList_SecureResult As System.Data.DataSet)
            MyBase.New
            Me.SecurityGroupList_SecureResult = SecurityGroupList_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as SecurityGroupSave_Secure. It sends a whole DataSet to the service,
    ''' whereas the other _Secure requests here send a single Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupSave_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The DataSet is serialized with whatever tables and rows it holds when the request is
        ''' sent. The field keeps a reference, so edits made to the set after construction but
        ''' before the call are included.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from SecurityGroupSave_SecureResponse, with a single Boolean result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupSave_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupSave_SecureResponse
        
        ''' <summary>
        ''' Only a Boolean reaches the caller; no row-level detail comes back in this message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityGroupSave_SecureResult As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityGroupSave_SecureResult As Boolean)
            MyBase.New
            Me.SecurityGroupSave_SecureResult = SecurityGroupSave_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as SecurityGroupRightsList_Secure: the authentication header, then iGroupID
    ''' at Order 0 and strDealerCode at Order 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupRightsList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iGroupID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iGroupID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iGroupID = iGroupID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply read from SecurityGroupRightsList_SecureResponse, holding one DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityGroupRightsList_SecureResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityGroupRightsList_SecureResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SecurityGroupRightsList_SecureResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SecurityGroupRightsList_SecureResult As System.Data.DataSet)
            MyBase.New
            Me.SecurityGroupRightsList_SecureResult = SecurityGroupRightsList_SecureResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapped as SecurityFunctionCategoryList_Secure. It sends the authentication header,
    ''' then iFunctionCategoryID at Order 0 and strDealerCode at Order 1, in the same shape as the
    ''' other list requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SecurityFunctionCategoryList_Secure", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SecurityFunctionCategoryList_SecureRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public iFunctionCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is the header followed by the two body members in Order sequence; each
        ''' value is stored as given.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal iFunctionCategoryID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.iFunctionCategoryID = iFunctionCategoryID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
End Namespace
