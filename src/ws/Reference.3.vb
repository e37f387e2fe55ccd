' Defines the request and reply message shapes a client proxy exchanges with a remote SOAP service
' for sale order data, retail initialisation, database update checks, dealer returns and return
' searches. Each class is a WCF message contract wrapped in one element named by its WrapperName,
' and its public fields become body elements in the sequence given by Order, all under one shared
' namespace. A call pairs a request class with a reply class. The runtime serializes the request
' fields in order, then builds a fresh reply instance through its parameterless constructor and
' fills the fields from the returned message. Several replies carry byte arrays rather than
' DataSets, and a few values such as version numbers, flags and dealer details appear in both the
' request and the reply of the same operation. No class holds logic beyond storing fields.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel

Namespace ws
    
    ''' <summary>
    ''' Reply wrapper for the SaleOrderDataByteList operation. Because IsWrapped is true, the
    ''' serializer expects one SaleOrderDataByteListResponse element around the body, so the wrapper
    ''' name and namespace must match what the service sends or the reply cannot be read into this
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderDataByteListResponse
        
        ''' <summary>
        ''' Arrives as base64 text under XML serialization and is decoded into raw bytes. This class
        ''' does no further decoding, so any unpacking of the payload happens in the code that reads
        ''' this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderDataByteListResult As Byte()
        
        ''' <summary>
        ''' The serializer needs this parameterless constructor to create an empty instance before
        ''' it assigns fields from the incoming message. Removing it stops replies from being
        ''' deserialized.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying it, so later writes to that array
        ''' show through this field. Nothing is accepted without a check.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataByteListResult() As Byte)
            MyBase.New
            Me.SaleOrderDataByteListResult = SaleOrderDataByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the variant without trackables. It carries SaleOrderID, strDealerCode and
    ''' ChannelID as Order 0, 1 and 2 inside a SaleOrderDataByteListWithoutTrackables wrapper
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackables", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderDataByteListWithoutTrackables
        
        ''' <summary>
        ''' Order fixes where this element sits in the body. Renumbering or swapping Order values
        ''' changes the layout the service reads, even if the field names stay the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer
        
        ''' <summary>
        ''' Left as Nothing when only the parameterless constructor is used. It is sent exactly as
        ''' set, with no trimming or validation.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' An Integer defaults to 0 when unset, so a forgotten ChannelID goes to the service as 0
        ''' rather than failing on the client.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the three arguments straight into the fields in declaration order. No range or
        ''' null checks are made, so a zero ID or a Nothing dealer code is sent as given.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
            Me.ChannelID = ChannelID
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1, but the WrapperName is
    ''' SaleOrderDataByteListWithoutTrackablesResponse. The serializer matches on WrapperName, so
    ''' renaming the class is harmless to the wire format, while editing the WrapperName breaks
    ''' reading the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataByteListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderDataByteListWithoutTrackables1
        
        ''' <summary>
        ''' Same byte-array result pattern as the other byte replies. After base64 decoding it holds
        ''' the raw payload, and the bytes are not interpreted here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleOrderDataByteListWithoutTrackablesResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given array by reference. A Nothing argument leaves the field empty, the same
        ''' as the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataByteListWithoutTrackablesResult() As Byte)
            MyBase.New
            Me.SaleOrderDataByteListWithoutTrackablesResult = SaleOrderDataByteListWithoutTrackablesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Takes the same three fields in the same Order as the byte-list variant. The reply class for
    ''' this wrapper returns a DataSet instead of a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackables", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderDataListWithoutTrackables
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ChannelID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String, ByVal ChannelID As Integer)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
            Me.ChannelID = ChannelID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaleOrderDataListWithoutTrackables. As with the byte variant, the trailing 1 in
    ''' the class name is irrelevant on the wire, because only WrapperName is matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleOrderDataListWithoutTrackablesResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleOrderDataListWithoutTrackables1
        
        ''' <summary>
        ''' A DataSet is written and read through its own XML serialization. The tables and columns
        ''' it holds come from the message itself, not from any schema declared in this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the DataSet reference as given, so the reply object and the caller share one
        ''' DataSet instance.
        ''' </summary>
        Public Sub New(ByVal SaleOrderDataListWithoutTrackablesResult As System.Data.DataSet)
            MyBase.New
            Me.SaleOrderDataListWithoutTrackablesResult = SaleOrderDataListWithoutTrackablesResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name adds a Request suffix, but the wrapper element is
    ''' InitialisationRetailPrimaryByteList. The four body members EmployeeID, SiteID, ApplicationId
    ''' and strDealerCode go out in Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InitialisationRetailPrimaryByteListRequest
        
        ''' <summary>
        ''' An unset EmployeeID is sent as 0. This class cannot distinguish an unset value from an
        ''' intentional zero.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        ''' <summary>
        ''' Note the spelling ApplicationId with lower-case d. Field names drive the element names,
        ''' so correcting the casing here would change the element the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ApplicationId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor taking three Integers followed by a String. Swapping the three
        ''' Integer arguments still compiles, so named arguments at the call site help keep them
        ''' matched.
        ''' </summary>
        Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.EmployeeID = EmployeeID
            Me.SiteID = SiteID
            Me.ApplicationId = ApplicationId
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the primary initialisation call. Its single byte-array result uses the
    ''' same base64 handling as the other byte replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailPrimaryByteListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InitialisationRetailPrimaryByteListResponse
        
        ''' <summary>
        ''' Holds the decoded initialisation payload. Its structure is not described anywhere in
        ''' this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InitialisationRetailPrimaryByteListResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal InitialisationRetailPrimaryByteListResult() As Byte)
            MyBase.New
            Me.InitialisationRetailPrimaryByteListResult = InitialisationRetailPrimaryByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Secondary initialisation request. It has the same four fields, types and Order as the
    ''' primary request, and only the wrapper name differs, which is what lets the service tell the
    ''' two apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailSecondaryByteList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InitialisationRetailSecondaryByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public ApplicationId As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same argument order as the primary request constructor: EmployeeID, SiteID,
        ''' ApplicationId, strDealerCode.
        ''' </summary>
        Public Sub New(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.EmployeeID = EmployeeID
            Me.SiteID = SiteID
            Me.ApplicationId = ApplicationId
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the secondary initialisation call. It carries one base64-decoded byte
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InitialisationRetailSecondaryByteListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class InitialisationRetailSecondaryByteListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InitialisationRetailSecondaryByteListResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal InitialisationRetailSecondaryByteListResult() As Byte)
            MyBase.New
            Me.InitialisationRetailSecondaryByteListResult = InitialisationRetailSecondaryByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike most classes here, it carries no EditorBrowsable attribute, so it appears normally in
    ''' editor completion lists. intLatestVersion and strLatestVersionDescription are sent here and
    ''' also come back in DBReadNewUpdatesResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdates", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBReadNewUpdatesRequest
        
        ''' <summary>
        ''' The version the client reports it already has. It appears only in the request, not in
        ''' the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public intCurrentVersion As Integer
        
        ''' <summary>
        ''' Sent to the service, and a value under the same name returns in the reply. Callers
        ''' should read the reply's copy after the call, because this request field is not updated.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public intLatestVersion As Integer
        
        ''' <summary>
        ''' Sent alongside intLatestVersion and returned the same way. It is Nothing if it is never
        ''' assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public strLatestVersionDescription As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order matches the Order of the body members: current version, latest version,
        ''' then description.
        ''' </summary>
        Public Sub New(ByVal intCurrentVersion As Integer, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
            MyBase.New
            Me.intCurrentVersion = intCurrentVersion
            Me.intLatestVersion = intLatestVersion
            Me.strLatestVersionDescription = strLatestVersionDescription
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for DBReadNewUpdates. It has no EditorBrowsable attribute, matching its
    ''' request class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBReadNewUpdatesResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBReadNewUpdatesResponse
        
        ''' <summary>
        ''' A String array result, read element by element from the body. Its length and contents
        ''' are whatever the service returns, and it can be Nothing if the element is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public DBReadNewUpdatesResult() As String
        
        ''' <summary>
        ''' The latest version as returned by the service, placed after the result array at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public intLatestVersion As Integer
        
        ''' <summary>
        ''' The description that comes back with the reply, at Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public strLatestVersionDescription As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string array by reference and copies the two values, in the same order as the
        ''' body members.
        ''' </summary>
        Public Sub New(ByVal DBReadNewUpdatesResult() As String, ByVal intLatestVersion As Integer, ByVal strLatestVersionDescription As String)
            MyBase.New
            Me.DBReadNewUpdatesResult = DBReadNewUpdatesResult
            Me.intLatestVersion = intLatestVersion
            Me.strLatestVersionDescription = strLatestVersionDescription
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DBUpdateAvailable. The Boolean bIsMandatory travels first, followed by the
    ''' dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailable", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBUpdateAvailableRequest
        
        ''' <summary>
        ''' A Boolean defaults to False when unset, so a request built with the parameterless
        ''' constructor sends False here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public bIsMandatory As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal bIsMandatory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.bIsMandatory = bIsMandatory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for DBUpdateAvailable. It returns both the call's Boolean result and a bIsMandatory
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBUpdateAvailableResponse
        
        ''' <summary>
        ''' The operation's own result, kept separate from bIsMandatory. The two Booleans are
        ''' independent fields and can differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public DBUpdateAvailableResult As Boolean
        
        ''' <summary>
        ''' The bIsMandatory value as returned. Callers should read it from here rather than from
        ''' the request copy.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public bIsMandatory As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is result first, then bIsMandatory. Both are Boolean, so swapping them
        ''' still compiles silently.
        ''' </summary>
        Public Sub New(ByVal DBUpdateAvailableResult As Boolean, ByVal bIsMandatory As Boolean)
            MyBase.New
            Me.DBUpdateAvailableResult = DBUpdateAvailableResult
            Me.bIsMandatory = bIsMandatory
        End Sub
    End Class
    
    ''' <summary>
    ''' Same idea as DBUpdateAvailableRequest with a DataSet inserted at Order 1. The dealer code
    ''' moves to Order 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetails", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBUpdateAvailableWithDetailsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public bIsMandatory As Boolean
        
        ''' <summary>
        ''' Sent as a serialized DataSet in the request, and also returned in the reply. The request
        ''' copy keeps whatever reference was assigned here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public dsDealerDetails As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the DataSet by reference, so changes the caller makes to that DataSet before the
        ''' message is serialized are included in what is sent.
        ''' </summary>
        Public Sub New(ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet, ByVal strDealerCode As String)
            MyBase.New
            Me.bIsMandatory = bIsMandatory
            Me.dsDealerDetails = dsDealerDetails
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for DBUpdateAvailableWithDetails. It mirrors the request's bIsMandatory and
    ''' dsDealerDetails, and adds a Boolean result at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DBUpdateAvailableWithDetailsResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DBUpdateAvailableWithDetailsResponse
        
        ''' <summary>
        ''' The operation's Boolean result, which comes first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public DBUpdateAvailableWithDetailsResult As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public bIsMandatory As Boolean
        
        ''' <summary>
        ''' The dealer details DataSet as read back from the reply. It is a new instance built from
        ''' the message, separate from the one passed in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public dsDealerDetails As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the result, the flag, then the DataSet, in the same order as the body members.
        ''' </summary>
        Public Sub New(ByVal DBUpdateAvailableWithDetailsResult As Boolean, ByVal bIsMandatory As Boolean, ByVal dsDealerDetails As System.Data.DataSet)
            MyBase.New
            Me.DBUpdateAvailableWithDetailsResult = DBUpdateAvailableWithDetailsResult
            Me.bIsMandatory = bIsMandatory
            Me.dsDealerDetails = dsDealerDetails
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for DealerReturnReceiveOpenSelected. It carries only a sale order ID and a dealer
    ''' code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelected", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerReturnReceiveOpenSelectedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying a DataSet. The Compressed request variant below receives a byte array
    ''' instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerReturnReceiveOpenSelectedResponse
        
        ''' <summary>
        ''' Holds the DataSet rebuilt from the reply's XML. It is Nothing if the element is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public DealerReturnReceiveOpenSelectedResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given.
        ''' </summary>
        Public Sub New(ByVal DealerReturnReceiveOpenSelectedResult As System.Data.DataSet)
            MyBase.New
            Me.DealerReturnReceiveOpenSelectedResult = DealerReturnReceiveOpenSelectedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Extended request for the byte-array variant. Alongside the IDs it carries three Boolean
    ''' fields, and this class only transports them, so their effect is decided by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressed", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerReturnReceiveOpenSelectedCompressedRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SaleOrderID As Integer
        
        ''' <summary>
        ''' Defaults to False when unset, so all three Boolean fields go out as False unless they
        ''' are assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public GetCustomerInfo As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public GetInvoiceData As Boolean
        
        ''' <summary>
        ''' InvoiceID sits at Order 3, between two Boolean fields. Position on the wire follows the
        ''' Order values, not how the fields are grouped in meaning.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public InvoiceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public GetSaleData As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six positional arguments mixing Integers and Booleans. Two Integers and three Booleans
        ''' can be swapped without a compile error, so named arguments make the call safer to read.
        ''' </summary>
        Public Sub New(ByVal SaleOrderID As Integer, ByVal GetCustomerInfo As Boolean, ByVal GetInvoiceData As Boolean, ByVal InvoiceID As Integer, ByVal GetSaleData As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.SaleOrderID = SaleOrderID
            Me.GetCustomerInfo = GetCustomerInfo
            Me.GetInvoiceData = GetInvoiceData
            Me.InvoiceID = InvoiceID
            Me.GetSaleData = GetSaleData
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for the Compressed variant. It returns one base64-decoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerReturnReceiveOpenSelectedCompressedResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class DealerReturnReceiveOpenSelectedCompressedResponse
        
        ''' <summary>
        ''' Stores the decoded bytes only. Turning them into usable data is left to the code that
        ''' reads this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DealerReturnReceiveOpenSelectedCompressedResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array by reference and performs no length or null check.
        ''' </summary>
        Public Sub New(ByVal DealerReturnReceiveOpenSelectedCompressedResult() As Byte)
            MyBase.New
            Me.DealerReturnReceiveOpenSelectedCompressedResult = DealerReturnReceiveOpenSelectedCompressedResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Search request with eight body members in Order 0 to 7, ending with the dealer code as in
    ''' most requests here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManager", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class IncompleteReturnOrderSearchforManagerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public iSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public iChannelID As Integer
        
        ''' <summary>
        ''' A separate Integer from the site and channel IDs. It is sent as 0 if it is left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public RestrictedEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public sCustomerName As String
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. If it is not assigned, the default Date
        ''' value is serialized and sent, rather than the element being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public dtStartDate As Date
        
        ''' <summary>
        ''' Same value-type rule as dtStartDate. This class does not check that the end date falls
        ''' after the start date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Eight positional arguments, including two Strings and two Dates that sit next to each
        ''' other. Swapped dates or names compile silently, so named arguments at the call site
        ''' help.
        ''' </summary>
        Public Sub New(ByVal iSiteID As Integer, ByVal iChannelID As Integer, ByVal RestrictedEmployeeID As Integer, ByVal sSaleOrderRef As String, ByVal sCustomerName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strDealerCode As String)
            MyBase.New
            Me.iSiteID = iSiteID
            Me.iChannelID = iChannelID
            Me.RestrictedEmployeeID = RestrictedEmployeeID
            Me.sSaleOrderRef = sSaleOrderRef
            Me.sCustomerName = sCustomerName
            Me.dtStartDate = dtStartDate
            Me.dtEndDate = dtEndDate
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the manager search. The results come back as a base64-decoded byte array rather
    ''' than a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="IncompleteReturnOrderSearchforManagerResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class IncompleteReturnOrderSearchforManagerResponse
        
        ''' <summary>
        ''' The raw search payload. Nothing here defines its row format.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public IncompleteReturnOrderSearchforManagerResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal IncompleteReturnOrderSearchforManagerResult() As Byte)
            MyBase.New
            Me.IncompleteReturnOrderSearchforManagerResult = IncompleteReturnOrderSearchforManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request in the file, with thirteen body members in Order 0 to 12. Any added or
    ''' removed field must keep the Order sequence matching what the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleReturnSearchByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sSaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sInvoiceRef As String
        
        ''' <summary>
        ''' Integer site filter, sent as 0 when unset, as with every Integer field in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public iSiteID As Integer
        
        ''' <summary>
        ''' An Integer status value, passed through without range checks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public iOrderStatusID As Integer
        
        ''' <summary>
        ''' Like the other Date fields, it always has a value, so it is always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public dtStartDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public dtEndDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public sProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public sPostCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public sCustomerName As String
        
        ''' <summary>
        ''' iEmployeeID and RestrictedEmployeeID at Order 11 are distinct Integer fields. Both are
        ''' sent, and this class does not relate them.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public iEmployeeID As Integer
        
        ''' <summary>
        ''' The only field in the file without a type-style prefix on its name. The name is used as
        ''' the element name, so it must not be changed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public Mobile As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public RestrictedEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=12)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Thirteen positional parameters copied one-to-one in Order sequence. With seven Strings,
        ''' four Integers and two Dates, a misplaced argument of the same type compiles silently, so
        ''' named arguments are advisable.
        ''' </summary>
        Public Sub New(ByVal sSaleOrderRef As String, ByVal sInvoiceRef As String, ByVal iSiteID As Integer, ByVal iOrderStatusID As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal sProductCode As String, ByVal sPostCode As String, ByVal sCustomerName As String, ByVal iEmployeeID As Integer, ByVal Mobile As String, ByVal RestrictedEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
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
            Me.RestrictedEmployeeID = RestrictedEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SaleReturnSearchByte. It carries one byte-array result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleReturnSearchByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaleReturnSearchByteResponse
        
        ''' <summary>
        ''' Decoded from base64 into raw bytes. Any interpretation of the content happens in the
        ''' caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaleReturnSearchByteResult As Byte()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference unchanged, like every byte-array constructor in this
        ''' file.
        ''' </summary>
        Public Sub New(ByVal SaleReturnSearchByteResult() As Byte)
            MyBase.New
            Me.SaleReturnSearchByteResult = SaleReturnSearchByteResult
        End Sub
    End Class
    
End Namespace
