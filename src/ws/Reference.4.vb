' Defines wrapped SOAP message contracts for calls to a remote service, one request class and one
' response class per operation. A client proxy fills a request's public fields, and WCF writes
' them as body elements, in ascending Order, inside a wrapper element named by WrapperName; the
' reply is read back into the matching response class. Six of the eleven responses carry only a
' byte array sent as base64 text, the supplier-return update and item-status calls exchange
' DataSet objects, and the two version checks return strings. Fields present in both a request and
' its response, such as dsChanges, bItemError, sURL and bIsCompulsory, travel both ways, so the
' caller receives the service's value for them. No class shares state with another; each instance
' is one message.
Namespace ws
    
    ''' <summary>
    ''' Request message for PendingInvoiceCreditNotePrintForManager. Because IsWrapped is true, the
    ''' eight body fields are written as children of a single element carrying the wrapper name in
    ''' the service's namespace. That name and namespace must keep matching what the service
    ''' expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManager", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingInvoiceCreditNotePrintForManagerRequest
        
        ''' <summary>
        ''' Order fixes each element's position in the wrapper, from InvoiceRef at 0 to
        ''' strDealerCode at 7. A new field needs an Order value that agrees with the service's own
        ''' layout, not just the next free number.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public InvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public CustomerName As String
        
        ''' <summary>
        ''' FromDate and ToDate are Date value types, so they can never be Nothing. If the caller
        ''' never sets them, Date's default value is sent rather than an empty element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ToDate As Date
        
        ''' <summary>
        ''' Integer fields always hold a number, and an unset one goes out as 0. The receiving side
        ''' cannot tell "not given" from a real 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public InvoiceTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' Leaves every field at its default (Nothing for strings, 0 for integers, Date's default
        ''' for dates), for callers that set fields one at a time after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each argument is copied into the field of the same name. The Me. prefix is required
        ''' because the parameters shadow the fields; without it, each line would assign the
        ''' parameter to itself and the message would go out empty.
        ''' </summary>
        Public Sub New(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceTypeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.InvoiceRef = InvoiceRef
            Me.SaleOrderRef = SaleOrderRef
            Me.CustomerName = CustomerName
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.EmployeeID = EmployeeID
            Me.InvoiceTypeID = InvoiceTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the print request. Its single body element is unwrapped from an element named
    ''' PendingInvoiceCreditNotePrintForManagerResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNotePrintForManagerResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingInvoiceCreditNotePrintForManagerResponse
        
        ''' <summary>
        ''' The result is declared as Byte() and marked base64Binary, so the bytes travel as base64
        ''' text inside the XML element and are decoded back into an array on receipt. Nothing in
        ''' this class interprets what the bytes contain.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingInvoiceCreditNotePrintForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so this stores the caller's array itself rather than a copy.
        ''' Later changes to that array are visible through the field.
        ''' </summary>
        Public Sub New(ByVal PendingInvoiceCreditNotePrintForManagerResult() As Byte)
            MyBase.New
            Me.PendingInvoiceCreditNotePrintForManagerResult = PendingInvoiceCreditNotePrintForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for PendingInvoiceCreditNoteCompleteForManager. Its layout matches the print
    ''' request except at Order 6, where this message sends InvoiceStatusID and the print request
    ''' sends InvoiceTypeID. The two classes are therefore not interchangeable even though their
    ''' constructors take the same types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManager", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingInvoiceCreditNoteCompleteForManagerRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public InvoiceRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SaleOrderRef As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public CustomerName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public FromDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ToDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public EmployeeID As Integer
        
        ''' <summary>
        ''' The element name comes from the field name, because MessageBodyMemberAttribute sets no
        ''' Name. Renaming this field renames the element on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public InvoiceStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments are taken in the same sequence as the Order values 0 to 7. Several adjacent
        ''' parameters share a type (three strings, two dates, two integers), so a positional call
        ''' that swaps them still compiles.
        ''' </summary>
        Public Sub New(ByVal InvoiceRef As String, ByVal SaleOrderRef As String, ByVal CustomerName As String, ByVal FromDate As Date, ByVal ToDate As Date, ByVal EmployeeID As Integer, ByVal InvoiceStatusID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.InvoiceRef = InvoiceRef
            Me.SaleOrderRef = SaleOrderRef
            Me.CustomerName = CustomerName
            Me.FromDate = FromDate
            Me.ToDate = ToDate
            Me.EmployeeID = EmployeeID
            Me.InvoiceStatusID = InvoiceStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the complete request. It carries the same single base64 byte-array shape as the
    ''' print reply, under its own wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PendingInvoiceCreditNoteCompleteForManagerResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class PendingInvoiceCreditNoteCompleteForManagerResponse
        
        ''' <summary>
        ''' Encoded and decoded as base64 text like the other byte results. The array is Nothing if
        ''' the caller used the parameterless constructor and the field was never filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public PendingInvoiceCreditNoteCompleteForManagerResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal PendingInvoiceCreditNoteCompleteForManagerResult() As Byte)
            MyBase.New
            Me.PendingInvoiceCreditNoteCompleteForManagerResult = PendingInvoiceCreditNoteCompleteForManagerResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for InvoicePendingListByte, with only two body fields: the employee number at Order
    ''' 0 and the dealer code at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class InvoicePendingListByteRequest
        
        ''' <summary>
        ''' LogedInEmployeeID keeps its spelling because the field name becomes the element name.
        ''' Correcting it would send an element the service would not recognise under that name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields through Me., since the parameters shadow them.
        ''' </summary>
        Public Sub New(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for InvoicePendingListByte, whose one body element is a base64-encoded byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePendingListByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class InvoicePendingListByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InvoicePendingListByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference directly.
        ''' </summary>
        Public Sub New(ByVal InvoicePendingListByteResult() As Byte)
            MyBase.New
            Me.InvoicePendingListByteResult = InvoicePendingListByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for InvoicePrintPendingListByte. It has exactly the same fields and order as
    ''' InvoicePendingListByteRequest, so only the wrapper name tells the service which operation is
    ''' meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class InvoicePrintPendingListByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public LogedInEmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same two-field assignment as the other pending-list request.
        ''' </summary>
        Public Sub New(ByVal LogedInEmployeeID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.LogedInEmployeeID = LogedInEmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for InvoicePrintPendingListByte, holding one base64 byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="InvoicePrintPendingListByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class InvoicePrintPendingListByteResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public InvoicePrintPendingListByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal InvoicePrintPendingListByteResult() As Byte)
            MyBase.New
            Me.InvoicePrintPendingListByteResult = InvoicePrintPendingListByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SupplierReturnLookupList. It is the only request here with a SOAP header member
    ''' as well as body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupList", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnLookupListRequest
        
        ''' <summary>
        ''' MessageHeaderAttribute puts this value in the SOAP header instead of the wrapped body,
        ''' which is why it has no Order. The header element takes the field name
        ''' cSalestarAuthentication, while the value's type is cCalritroAuthentication.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain")>  _
        Public cSalestarAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' Body elements start at Order 0 regardless of the header field declared above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public LoggedInSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header value comes first in the argument list, followed by the body fields in Order
        ''' sequence.
        ''' </summary>
        Public Sub New(ByVal cSalestarAuthentication As cCalritroAuthentication, ByVal LoggedInSiteID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.cSalestarAuthentication = cSalestarAuthentication
            Me.LoggedInSiteID = LoggedInSiteID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SupplierReturnLookupList, carrying one base64 byte array and no header.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnLookupListResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnLookupListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierReturnLookupListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result array by reference.
        ''' </summary>
        Public Sub New(ByVal SupplierReturnLookupListResult() As Byte)
            MyBase.New
            Me.SupplierReturnLookupListResult = SupplierReturnLookupListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SupplierReturnUpdateWithTransaction, where the changes are sent as a whole
    ''' DataSet rather than as bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransaction", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnUpdateWithTransactionRequest
        
        ''' <summary>
        ''' A DataSet body member is written as XML with its schema. Its size therefore grows with
        ''' both the rows and the table definitions it holds.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public dsChanges As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' bItemError also appears in the response. The value passed here is a starting value that
        ''' the service's reply can replace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the DataSet reference as given; the message serializes whatever that DataSet
        ''' holds when it is sent.
        ''' </summary>
        Public Sub New(ByVal dsChanges As System.Data.DataSet, ByVal strDealerCode As String, ByVal bItemError As Boolean)
            MyBase.New
            Me.dsChanges = dsChanges
            Me.strDealerCode = strDealerCode
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for SupplierReturnUpdateWithTransaction. Besides its own result it carries dsChanges
    ''' and bItemError again, so the caller gets back the service's versions of both values it sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnUpdateWithTransactionResponse
        
        ''' <summary>
        ''' The operation's result DataSet, written first at Order 0 ahead of the two values
        ''' returned from the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SupplierReturnUpdateWithTransactionResult As System.Data.DataSet
        
        ''' <summary>
        ''' dsChanges as the service returns it. It is a separate deserialized object, not the
        ''' DataSet instance the caller put in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public dsChanges As System.Data.DataSet
        
        ''' <summary>
        ''' The service's value for bItemError. It is False if the reply leaves it unchanged from a
        ''' default-constructed message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and the two returned values in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal SupplierReturnUpdateWithTransactionResult As System.Data.DataSet, ByVal dsChanges As System.Data.DataSet, ByVal bItemError As Boolean)
            MyBase.New
            Me.SupplierReturnUpdateWithTransactionResult = SupplierReturnUpdateWithTransactionResult
            Me.dsChanges = dsChanges
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Byte-array form of the supplier-return update. It has the same three-field layout as the
    ''' DataSet form, but the change set travels as base64 bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByte", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnUpdateWithTransactionByteRequest
        
        ''' <summary>
        ''' Serialized as base64 text. The class does not check or build the byte content; whatever
        ''' the caller supplies is sent as-is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsByteChanges() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given byte array, dealer code and flag. The array is shared with the caller,
        ''' not copied.
        ''' </summary>
        Public Sub New(ByVal dsByteChanges() As Byte, ByVal strDealerCode As String, ByVal bItemError As Boolean)
            MyBase.New
            Me.dsByteChanges = dsByteChanges
            Me.strDealerCode = strDealerCode
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the byte-array update. It returns a byte result plus the two values sent in the
    ''' request, mirroring the DataSet reply's shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnUpdateWithTransactionByteResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnUpdateWithTransactionByteResponse
        
        ''' <summary>
        ''' The operation's byte result at Order 0, decoded from base64 on receipt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierReturnUpdateWithTransactionByteResult() As Byte
        
        ''' <summary>
        ''' dsByteChanges as returned by the service, also base64, at Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsByteChanges() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bItemError As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all three fields in their Order sequence.
        ''' </summary>
        Public Sub New(ByVal SupplierReturnUpdateWithTransactionByteResult() As Byte, ByVal dsByteChanges() As Byte, ByVal bItemError As Boolean)
            MyBase.New
            Me.SupplierReturnUpdateWithTransactionByteResult = SupplierReturnUpdateWithTransactionByteResult
            Me.dsByteChanges = dsByteChanges
            Me.bItemError = bItemError
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SupplierReturnDetailProductSearchWithStartingIDWithItems. With thirteen body
    ''' fields, it is the largest message in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItems", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public SupplierReturnID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public ReturnSiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public SupplierID As Integer
        
        ''' <summary>
        ''' ProductName, ProductCode and BarCode are strings, so each may be Nothing. How Nothing or
        ''' empty values are treated as search criteria is up to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public ProductName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=4)>  _
        Public ProductCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=5)>  _
        Public BarCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=6)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=7)>  _
        Public TrackableFormatID As Integer
        
        ''' <summary>
        ''' TrackableNumber is a string at Order 8, while TrackableFormatID just before it is an
        ''' Integer at Order 7.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=8)>  _
        Public TrackableNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=9)>  _
        Public bReturnedProductsOnly As Boolean
        
        ''' <summary>
        ''' strDealerCode sits at Order 10 here rather than last; LocationID and intStartingDetailID
        ''' follow it at 11 and 12. Element sequence follows Order, not declaration position or
        ''' name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=11)>  _
        Public LocationID As Integer
        
        ''' <summary>
        ''' intStartingDetailID is the last body element, at Order 12. As an Integer, it goes out as
        ''' 0 when unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=12)>  _
        Public intStartingDetailID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow Order 0 through 12 exactly. Many neighbouring arguments share a type,
        ''' such as the three leading integers and the three product strings, so a positional call
        ''' that transposes them still compiles and sends wrong values.
        ''' </summary>
        Public Sub New(ByVal SupplierReturnID As Integer, ByVal ReturnSiteID As Integer, ByVal SupplierID As Integer, ByVal ProductName As String, ByVal ProductCode As String, ByVal BarCode As String, ByVal ProductCategoryID As Integer, ByVal TrackableFormatID As Integer, ByVal TrackableNumber As String, ByVal bReturnedProductsOnly As Boolean, ByVal strDealerCode As String, ByVal LocationID As Integer, ByVal intStartingDetailID As Integer)
            MyBase.New
            Me.SupplierReturnID = SupplierReturnID
            Me.ReturnSiteID = ReturnSiteID
            Me.SupplierID = SupplierID
            Me.ProductName = ProductName
            Me.ProductCode = ProductCode
            Me.BarCode = BarCode
            Me.ProductCategoryID = ProductCategoryID
            Me.TrackableFormatID = TrackableFormatID
            Me.TrackableNumber = TrackableNumber
            Me.bReturnedProductsOnly = bReturnedProductsOnly
            Me.strDealerCode = strDealerCode
            Me.LocationID = LocationID
            Me.intStartingDetailID = intStartingDetailID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the product search, holding one base64 byte array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnDetailProductSearchWithStartingIDWithItemsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SupplierReturnDetailProductSearchWithStartingIDWithItemsResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the result array reference.
        ''' </summary>
        Public Sub New(ByVal SupplierReturnDetailProductSearchWithStartingIDWithItemsResult() As Byte)
            MyBase.New
            Me.SupplierReturnDetailProductSearchWithStartingIDWithItemsResult = SupplierReturnDetailProductSearchWithStartingIDWithItemsResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SupplierReturnCheckCurrentItemStatus, which sends the items to check as a
    ''' DataSet together with a site and a dealer code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatus", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnCheckCurrentItemStatusRequest
        
        ''' <summary>
        ''' dsItem appears in the response as well. The reply returns a DataSet in place of a
        ''' separate result element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public dsItem As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the DataSet reference, site and dealer code in Order sequence.
        ''' </summary>
        Public Sub New(ByVal dsItem As System.Data.DataSet, ByVal SiteID As Integer, ByVal strDealerCode As String)
            MyBase.New
            Me.dsItem = dsItem
            Me.SiteID = SiteID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the item-status check. Its only body element is dsItem, so any status information
    ''' comes back inside that DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SupplierReturnCheckCurrentItemStatusResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class SupplierReturnCheckCurrentItemStatusResponse
        
        ''' <summary>
        ''' A freshly deserialized DataSet from the reply, distinct from the instance the caller
        ''' sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public dsItem As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal dsItem As System.Data.DataSet)
            MyBase.New
            Me.dsItem = dsItem
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for RetailLatestVersion. Both of its first two fields are returned in the response,
    ''' so the service can fill them in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersion", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailLatestVersionRequest
        
        ''' <summary>
        ''' sURL is sent at Order 0 and comes back at Order 1 of the response. A caller should read
        ''' the response's copy for the service's value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sURL As String
        
        ''' <summary>
        ''' bIsCompulsory also travels both ways. The value sent here is only a starting value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public bIsCompulsory As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for RetailLatestVersion: a string result followed by the service's sURL and
    ''' bIsCompulsory.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailLatestVersionResponse
        
        ''' <summary>
        ''' The string result is Nothing if the reply carries no element for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public RetailLatestVersionResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bIsCompulsory As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result and the two returned values in Order sequence.
        ''' </summary>
        Public Sub New(ByVal RetailLatestVersionResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
            MyBase.New
            Me.RetailLatestVersionResult = RetailLatestVersionResult
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for RetailLatestVersionNew. It matches RetailLatestVersionRequest but adds
    ''' b64BitVersion, which pushes strDealerCode from Order 2 to Order 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNew", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailLatestVersionNewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public bIsCompulsory As Boolean
        
        ''' <summary>
        ''' b64BitVersion is sent only one way; RetailLatestVersionNewResponse has no field for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public b64BitVersion As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the Order values, with b64BitVersion between bIsCompulsory and
        ''' strDealerCode.
        ''' </summary>
        Public Sub New(ByVal sURL As String, ByVal bIsCompulsory As Boolean, ByVal b64BitVersion As Boolean, ByVal strDealerCode As String)
            MyBase.New
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
            Me.b64BitVersion = b64BitVersion
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for RetailLatestVersionNew, with the same three-field shape as
    ''' RetailLatestVersionResponse but its own wrapper and result names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailLatestVersionNewResponse", WrapperNamespace:="http://tempuri.org/salestarservices/wsMain", IsWrapped:=true)>  _
    Public Class RetailLatestVersionNewResponse
        
        ''' <summary>
        ''' The element is named RetailLatestVersionNewResult after the field, so it is not read by
        ''' the older response class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=0)>  _
        Public RetailLatestVersionNewResult As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=1)>  _
        Public sURL As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/salestarservices/wsMain", Order:=2)>  _
        Public bIsCompulsory As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the result string and the two returned values in Order sequence.
        ''' </summary>
        Public Sub New(ByVal RetailLatestVersionNewResult As String, ByVal sURL As String, ByVal bIsCompulsory As Boolean)
            MyBase.New
            Me.RetailLatestVersionNewResult = RetailLatestVersionNewResult
            Me.sURL = sURL
            Me.bIsCompulsory = bIsCompulsory
        End Sub
    End Class

End Namespace
