' Defines the message shapes that WCF uses to call several operations of a SOAP web service and to
' read their replies. Each operation has a request class and a response class. In the request,
' public fields become members of a wrapped body, and some requests also carry an authentication
' object as a header. The response holds one result field. A caller fills a request either field
' by field after the parameterless constructor or through the constructor that takes every field,
' and WCF writes the body members in the order set by each Order value. Results come back as byte
' arrays or DataSet objects, and no class here transforms them. Option Strict Off allows implicit
' narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On

Imports System.Data

Namespace ws

    ''' <summary>
    ''' Request for the CustomerAddressByteList operation. IsWrapped=True makes WCF put iID and
    ''' strDealerCode inside one element named by WrapperName in the given namespace. The class name
    ''' never reaches the wire, but WrapperName and the namespace do and must match what the service
    ''' expects. DebuggerStepThrough makes the debugger skip these members, and EditorBrowsable
    ''' Advanced can hide the class from IntelliSense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class CustomerAddressByteListRequest

        ''' <summary>
        ''' Order places iID first and strDealerCode second inside the wrapper element, and the body
        ''' is written in this sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public strDealerCode As String

        ''' <summary>
        ''' Leaves iID at 0 and strDealerCode at Nothing. Callers that use this form must assign
        ''' both fields, or those defaults are what the request carries.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Copies both arguments into the fields. The parameters have the same names as the fields
        ''' and shadow them, so the Me. qualifier is what sends each value to the field rather than
        ''' back to the parameter.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CustomerAddressByteList. Its single body member is read from inside the wrapper
    ''' element named CustomerAddressByteListResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>
    Public Class CustomerAddressByteListResponse

        ''' <summary>
        ''' The result is a raw byte array. When the XML serializer formats the message, the
        ''' DataType setting writes it as base64 text. The bytes are handed to the caller unchanged,
        ''' with no decoding or unpacking done here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public CustomerAddressByteListResult() As Byte

        ''' <summary>
        ''' Leaves the result field at Nothing until WCF or a caller fills it.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the array reference passed in; no copy of the bytes is made here.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressByteListResult() As Byte)
            MyBase.New()
            Me.CustomerAddressByteListResult = CustomerAddressByteListResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerAddressByteListForSale. It has the same iID and strDealerCode as the
    ''' plain address request, with two more Integer fields in between. The body therefore has four
    ''' members, and strDealerCode moves from Order 1 to Order 3.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class CustomerAddressByteListForSaleRequest

        ''' <summary>
        ''' Worked example: New(5, 2, 17, code) produces a wrapper holding iID 5, then iChannelID 2,
        ''' then iSaleOrderID 17, then the dealer code, in Order 0 to 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public iChannelID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public iSaleOrderID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The three Integer parameters sit next to each other. Passing them in the wrong position
        ''' still compiles and silently sends the wrong identifiers, so the argument order must
        ''' follow iID, iChannelID, iSaleOrderID.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal iChannelID As Integer, ByVal iSaleOrderID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.iID = iID
            Me.iChannelID = iChannelID
            Me.iSaleOrderID = iSaleOrderID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerAddressByteListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Public Class CustomerAddressByteListForSaleResponse

        ''' <summary>
        ''' Byte array result of the ForSale address call, written as base64 under the XML
        ''' serializer and passed through untouched. The class is declared Partial, which lets other
        ''' declarations of the same class add members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public CustomerAddressByteListForSaleResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Keeps a reference to the given array as the result.
        ''' </summary>
        Public Sub New(ByVal CustomerAddressByteListForSaleResult() As Byte)
            MyBase.New()
            Me.CustomerAddressByteListForSaleResult = CustomerAddressByteListForSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerContactListCompressed. Its body has the same shape as the address
    ''' request: iID at Order 0 and strDealerCode at Order 1, with no header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressed", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerContactListCompressedRequest

        ''' <summary>
        ''' The first body member. Changing its Order value would change where it appears in the
        ''' wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public iID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns both fields through Me., because the parameters shadow the fields of the same
        ''' name.
        ''' </summary>
        Public Sub New(ByVal iID As Integer, ByVal strDealerCode As String)
            MyBase.New()
            Me.iID = iID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CustomerContactListCompressed. Only the wrapper name and the field name set it
    ''' apart from the other byte-array responses.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerContactListCompressedResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerContactListCompressedResponse

        ''' <summary>
        ''' Bytes arrive as base64 text under the XML serializer and reach the caller as-is. Nothing
        ''' in this class interprets their content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0),
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>
        Public CustomerContactListCompressedResult() As Byte

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CustomerContactListCompressedResult() As Byte)
            MyBase.New()
            Me.CustomerContactListCompressedResult = CustomerContactListCompressedResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearchSale. It is the first request in this file that also sends an
    ''' authentication object as a message header next to its three wrapped body fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerSearchSaleRequest

        ''' <summary>
        ''' MessageHeader places this object in the SOAP header, outside the wrapper element. For
        ''' that reason it has no Order value, and the body Orders still begin at 0 with sLastName.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' The body runs sLastName, then sPostCode, then strDealerCode (Order 0 to 2).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public sLastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public sPostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public strDealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Sets the header object and the three body fields. sLastName, sPostCode and strDealerCode
        ''' are all Strings, so swapped arguments compile without warning and search on the wrong
        ''' values.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal sLastName As String, ByVal sPostCode As String, ByVal strDealerCode As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.sLastName = sLastName
            Me.sPostCode = sPostCode
            Me.strDealerCode = strDealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CustomerSearchSale. The result is a DataSet rebuilt from the response body rather
    ''' than a byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>
    Public Class CustomerSearchSaleResponse

        ''' <summary>
        ''' The DataSet the caller reads rows from; this class adds no tables or checks.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerSearchSaleResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CustomerSearchSaleResult As System.Data.DataSet)
            MyBase.New()
            Me.CustomerSearchSaleResult = CustomerSearchSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for DealerListForSaleWithCreditTerms, even though its class name has no Request
    ''' suffix. WrapperName, not the class name, sets the wire element. Unlike
    ''' CustomerListForSaleWithCheckCreditTerms, which has the same three body fields, it sends no
    ''' authentication header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>
    Public Class DealerListForSaleWithCreditTerms

        ''' <summary>
        ''' Body order is CustomerID (0), bCheckCreditTerms (1), DealerCode (2).
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerID As Integer

        ''' <summary>
        ''' A Boolean always has a value. The parameterless constructor leaves it False, so a
        ''' request built that way asks with this flag off.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public bCheckCreditTerms As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public DealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills all three body fields from the arguments in the same order as their Order values.
        ''' </summary>
        Public Sub New(ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            MyBase.New()
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Response for DealerListForSaleWithCreditTerms. The class name ends in 1 while WrapperName
    ''' ends in Response, and only WrapperName matters for reading the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="DealerListForSaleWithCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class DealerListForSaleWithCreditTerms1

        ''' <summary>
        ''' DataSet result of the dealer list call, passed to the caller without change.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public DealerListForSaleWithCreditTermsResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal DealerListForSaleWithCreditTermsResult As System.Data.DataSet)
            MyBase.New()
            Me.DealerListForSaleWithCreditTermsResult = DealerListForSaleWithCreditTermsResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearchForDisplay. It carries the authentication header plus 22 body
    ''' fields with Orders 0 to 21, every one written in the wrapper whether or not the caller set
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplay", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerSearchForDisplayRequest

        ''' <summary>
        ''' Header member, so it sits outside the wrapper and its presence does not shift the body
        ''' Orders.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        ''' <summary>
        ''' FirstName opens the body at Order 0. Every later member follows in ascending Order up to
        ''' bShowAll at 21.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public FirstName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public LastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public Name As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>
        Public OrganisationName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>
        Public CustomerCode As String

        ''' <summary>
        ''' DateTime is a value type, so Birthday is always present in the body. With the
        ''' parameterless constructor it keeps the default DateTime value unless the caller assigns
        ''' one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>
        Public Birthday As System.DateTime

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>
        Public Reference As String

        ''' <summary>
        ''' Active defaults to False like the other Booleans here (bDeleted, bShowAll), so an unset
        ''' request sends False for each.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>
        Public Active As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>
        Public PostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>
        Public Street As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>
        Public City As String

        ''' <summary>
        ''' CountryID, CustomerTypeID, LoggingEmpID, AccountManagerID and SourceID are Integers that
        ''' default to 0. A request built with the parameterless constructor sends 0 for each unless
        ''' it is assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>
        Public CountryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>
        Public Phone As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>
        Public CustomerTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>
        Public LoggingEmpID As Integer

        ''' <summary>
        ''' DealerCode sits at Order 16 here, deep in the body. Any field added in the middle would
        ''' need the later Orders renumbered to keep the sequence unique.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>
        Public DealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>
        Public NetworkReference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>
        Public bDeleted As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>
        Public AccountManagerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>
        Public SourceID As Integer

        ''' <summary>
        ''' Last body member at Order 21. A new field appended after it takes Order 22, as the
        ''' phone-number variant below does.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>
        Public bShowAll As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Takes the header object plus all 22 body fields in Order sequence, 23 arguments in all.
        ''' FirstName, LastName, Name, OrganisationName and CustomerCode are five Strings in a row,
        ''' so positional mistakes compile; named arguments keep each value on its intended field.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As System.DateTime, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.FirstName = FirstName
            Me.LastName = LastName
            Me.Name = Name
            Me.OrganisationName = OrganisationName
            Me.CustomerCode = CustomerCode
            Me.Birthday = Birthday
            Me.Reference = Reference
            Me.Active = Active
            Me.PostCode = PostCode
            Me.Street = Street
            Me.City = City
            Me.CountryID = CountryID
            Me.Mobile = Mobile
            Me.Phone = Phone
            Me.CustomerTypeID = CustomerTypeID
            Me.LoggingEmpID = LoggingEmpID
            Me.DealerCode = DealerCode
            Me.NetworkReference = NetworkReference
            Me.bDeleted = bDeleted
            Me.AccountManagerID = AccountManagerID
            Me.SourceID = SourceID
            Me.bShowAll = bShowAll
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CustomerSearchForDisplay, holding one DataSet read from the
    ''' CustomerSearchForDisplayResponse wrapper.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerSearchForDisplayResponse

        ''' <summary>
        ''' DataSet returned to the caller; no filtering or validation happens here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerSearchForDisplayResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CustomerSearchForDisplayResult As System.Data.DataSet)
            MyBase.New()
            Me.CustomerSearchForDisplayResult = CustomerSearchForDisplayResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerSearchForDisplayWithOpprtunityPhoneNo. It repeats the
    ''' CustomerSearchForDisplay fields with the same names and Orders 0 to 21 and appends
    ''' OpprPhoneNumber, so both requests can be filled the same way apart from that last field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNo", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True)>
    Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo

        ''' <summary>
        ''' Authentication object sent in the SOAP header, separate from the 23 body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public FirstName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public LastName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public Name As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=3)>
        Public OrganisationName As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=4)>
        Public CustomerCode As String

        ''' <summary>
        ''' Birthday is a non-nullable DateTime here as well, so it is always written. An unassigned
        ''' request sends the default DateTime value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=5)>
        Public Birthday As System.DateTime

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=6)>
        Public Reference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=7)>
        Public Active As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=8)>
        Public PostCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=9)>
        Public Street As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=10)>
        Public City As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=11)>
        Public CountryID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=12)>
        Public Mobile As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=13)>
        Public Phone As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=14)>
        Public CustomerTypeID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=15)>
        Public LoggingEmpID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=16)>
        Public DealerCode As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=17)>
        Public NetworkReference As String

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=18)>
        Public bDeleted As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=19)>
        Public AccountManagerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=20)>
        Public SourceID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=21)>
        Public bShowAll As Boolean

        ''' <summary>
        ''' The only member that differs from the plain display search. It takes Order 22, right
        ''' after bShowAll at 21, so the shared fields keep the same positions in both messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=22)>
        Public OpprPhoneNumber As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Takes 24 arguments: the header, the 22 shared fields in Order sequence, and the phone
        ''' number last. As in the shorter form, runs of adjacent Strings mean a swapped position
        ''' still compiles.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal FirstName As String, ByVal LastName As String, ByVal Name As String, ByVal OrganisationName As String, ByVal CustomerCode As String, ByVal Birthday As System.DateTime, ByVal Reference As String, ByVal Active As Boolean, ByVal PostCode As String, ByVal Street As String, ByVal City As String, ByVal CountryID As Integer, ByVal Mobile As String, ByVal Phone As String, ByVal CustomerTypeID As Integer, ByVal LoggingEmpID As Integer, ByVal DealerCode As String, ByVal NetworkReference As String, ByVal bDeleted As Boolean, ByVal AccountManagerID As Integer, ByVal SourceID As Integer, ByVal bShowAll As Boolean, ByVal OpprPhoneNumber As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.FirstName = FirstName
            Me.LastName = LastName
            Me.Name = Name
            Me.OrganisationName = OrganisationName
            Me.CustomerCode = CustomerCode
            Me.Birthday = Birthday
            Me.Reference = Reference
            Me.Active = Active
            Me.PostCode = PostCode
            Me.Street = Street
            Me.City = City
            Me.CountryID = CountryID
            Me.Mobile = Mobile
            Me.Phone = Phone
            Me.CustomerTypeID = CustomerTypeID
            Me.LoggingEmpID = LoggingEmpID
            Me.DealerCode = DealerCode
            Me.NetworkReference = NetworkReference
            Me.bDeleted = bDeleted
            Me.AccountManagerID = AccountManagerID
            Me.SourceID = SourceID
            Me.bShowAll = bShowAll
            Me.OpprPhoneNumber = OpprPhoneNumber
        End Sub
    End Class

    ''' <summary>
    ''' Response for the phone-number display search. The class name ends in 1 while WrapperName
    ''' ends in Response, and only WrapperName decides which element is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerSearchForDisplayWithOpprtunityPhoneNoResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerSearchForDisplayWithOpprtunityPhoneNo1

        ''' <summary>
        ''' DataSet result, handed to the caller as received.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CustomerSearchForDisplayWithOpprtunityPhoneNoResult As System.Data.DataSet)
            MyBase.New()
            Me.CustomerSearchForDisplayWithOpprtunityPhoneNoResult = CustomerSearchForDisplayWithOpprtunityPhoneNoResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListForSale. It pairs the authentication header with CustomerID at Order
    ''' 0 and DealerCode at Order 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSale", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute()>
    Public Class CustomerListForSaleRequest

        ''' <summary>
        ''' Header member, written outside the wrapper element and therefore without an Order value.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerID As Integer

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public DealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Assigns the header object and both body fields. Because the parameters shadow the
        ''' fields, the Me. qualifiers are what make the assignments reach the fields.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal DealerCode As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Reply to CustomerListForSale with a single DataSet read from the CustomerListForSaleResponse
    ''' wrapper.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>
    Public Class CustomerListForSaleResponse

        ''' <summary>
        ''' DataSet of results, passed through without change.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerListForSaleResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal CustomerListForSaleResult As System.Data.DataSet)
            MyBase.New()
            Me.CustomerListForSaleResult = CustomerListForSaleResult
        End Sub
    End Class

    ''' <summary>
    ''' Request for CustomerListForSaleWithCheckCreditTerms. It extends CustomerListForSaleRequest
    ''' with bCheckCreditTerms between CustomerID and DealerCode, which moves DealerCode from Order
    ''' 1 to Order 2.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTerms", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerListForSaleWithCheckCreditTerms

        ''' <summary>
        ''' Authentication object sent in the SOAP header, outside the three ordered body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>
        Public cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerID As Integer

        ''' <summary>
        ''' Order 1 places the flag between CustomerID and DealerCode. Its default is False when the
        ''' parameterless constructor is used.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=1)>
        Public bCheckCreditTerms As Boolean

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=2)>
        Public DealerCode As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Fills the header and the three body fields in the order they are serialized: CustomerID,
        ''' bCheckCreditTerms, DealerCode.
        ''' </summary>
        Public Sub New(ByVal cCalritroAuthentication As EmailReaderController.ws.cCalritroAuthentication, ByVal CustomerID As Integer, ByVal bCheckCreditTerms As Boolean, ByVal DealerCode As String)
            MyBase.New()
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.CustomerID = CustomerID
            Me.bCheckCreditTerms = bCheckCreditTerms
            Me.DealerCode = DealerCode
        End Sub
    End Class

    ''' <summary>
    ''' Response for the credit-terms customer list. The class name carries a 1 suffix, but the wire
    ''' element comes from WrapperName, which ends in Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ServiceModel.MessageContractAttribute(WrapperName:="CustomerListForSaleWithCheckCreditTermsResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=True),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Class CustomerListForSaleWithCheckCreditTerms1

        ''' <summary>
        ''' DataSet result of the credit-terms customer list, exposed to the caller unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", Order:=0)>
        Public CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the DataSet reference passed in as the result.
        ''' </summary>
        Public Sub New(ByVal CustomerListForSaleWithCheckCreditTermsResult As System.Data.DataSet)
            MyBase.New()
            Me.CustomerListForSaleWithCheckCreditTermsResult = CustomerListForSaleWithCheckCreditTermsResult
        End Sub
    End Class

End Namespace
