' Defines the SOAP client side of the wsMain service. It holds message classes that shape the XML
' body, and in some cases a header, of each request and reply, plus an authentication header type,
' the service contract interface, a channel interface and a client proxy. Each request class
' writes its fields as child elements of one named wrapper element, in the sequence set by their
' Order values, and writes byte arrays as base64 text. The client sends every call over the
' channel held by ClientBase. Operations that take plain parameters forward straight to that
' channel. The others build a request object, pass it through the interface member, and hand back
' the result field of the reply.
Option Strict On
Option Explicit On


Namespace ws
    
    ''' <summary>
    ''' Request body for the ListDealerReturnItemWithTrackableRangeByte call. With IsWrapped true,
    ''' the fields below are written as children of one wrapper element whose name and namespace
    ''' come from this attribute, so changing either string changes the XML the service receives.
    ''' DebuggerStepThrough makes the debugger step over its members. EditorBrowsable Advanced hides
    ''' the type from default IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ListDealerReturnItemWithTrackableRangeByteRequest
        
        ''' <summary>
        ''' Order fixes each field's position inside the wrapper: DealerID is written first (0) and
        ''' strDealerCode last (6). Changing an Order value reorders the elements on the wire.
        ''' Element names come from the field names, so renaming a field also changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DealerID As Integer
        
        ''' <summary>
        ''' StartSerial and EndSerial travel as plain strings; this class does not check their
        ''' format or compare them with each other or with RangeQty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public StartSerial As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public EndSerial As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public RangeQty As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public TrackableFormatID As Integer
        
        ''' <summary>
        ''' TrackableIDList is a single string, not a collection, and is passed through as it
        ''' stands.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public TrackableIDList As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public strDealerCode As String
        
        ''' <summary>
        ''' The public parameterless constructor lets the XML serializer create an empty instance
        ''' and then fill the fields while reading a message. Removing it breaks deserialization of
        ''' this type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies each argument into the field of the same name, in contract order. Me. is required
        ''' because every parameter shadows its field; without it, each line would assign the
        ''' parameter to itself and leave the field at its default.
        ''' </summary>
        Public Sub New(DealerID As Integer, StartSerial As String, EndSerial As String, RangeQty As Integer, TrackableFormatID As Integer, TrackableIDList As String, strDealerCode As String)
            MyBase.New
            Me.DealerID = DealerID
            Me.StartSerial = StartSerial
            Me.EndSerial = EndSerial
            Me.RangeQty = RangeQty
            Me.TrackableFormatID = TrackableFormatID
            Me.TrackableIDList = TrackableIDList
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to ListDealerReturnItemWithTrackableRangeByte, wrapped in its own element and holding
    ''' only the result field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ListDealerReturnItemWithTrackableRangeByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ListDealerReturnItemWithTrackableRangeByteResponse
        
        ''' <summary>
        ''' DataType base64Binary makes the serializer write the byte array as base64 text. For
        ''' example, a 10-byte array becomes 16 characters: three full 3-byte groups give 12, and
        ''' the last byte is padded to 4.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public ListDealerReturnItemWithTrackableRangeByteResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given, so the caller and this object share the same bytes,
        ''' and later changes to the array show through here.
        ''' </summary>
        Public Sub New(ListDealerReturnItemWithTrackableRangeByteResult() As Byte)
            MyBase.New
            Me.ListDealerReturnItemWithTrackableRangeByteResult = ListDealerReturnItemWithTrackableRangeByteResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaveDealerReturnByteWithTransaction: a byte payload followed by the dealer code,
    ''' both as body elements in the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransaction", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaveDealerReturnByteWithTransactionRequest
        
        ''' <summary>
        ''' byt is sent as base64 text, so its encoded size is about four thirds of the raw length,
        ''' rounded up to a multiple of 4 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public byt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the array is shared with the caller by reference; the string is immutable, so
        ''' sharing it has no effect.
        ''' </summary>
        Public Sub New(byt() As Byte, strDealerCode As String)
            MyBase.New
            Me.byt = byt
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaveDealerReturnByteWithTransactionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class SaveDealerReturnByteWithTransactionResponse
        
        ''' <summary>
        ''' The result comes back as base64 text and is decoded into this byte array when the reply
        ''' is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SaveDealerReturnByteWithTransactionResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(SaveDealerReturnByteWithTransactionResult() As Byte)
            MyBase.New
            Me.SaveDealerReturnByteWithTransactionResult = SaveDealerReturnByteWithTransactionResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for SaleDespatchSaveByte, with nine body members (Order 0 to 8) that mix two base64
    ''' arrays with scalars and strings. Unlike most wrappers here, it has no EditorBrowsable
    ''' attribute, so it stays listed in IntelliSense.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByte", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchSaveByteRequest
        
        ''' <summary>
        ''' dsChangesByt here and dsConnectByt at Order 4 both go out as base64 text.
        ''' SaleDespatchSaveByteResponse carries neither, so these bytes only flow to the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsChangesByt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DespatchID As Integer
        
        ''' <summary>
        ''' DespatchID, IsSucssesfull and sError appear in both this request and
        ''' SaleDespatchSaveByteResponse. The caller sends a value and reads the service's value
        ''' back from the reply, so the copy held in the request says nothing about the outcome.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IsSucssesfull As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public TypeOfDespatch As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public dsConnectByt() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public sError As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public EmployeeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nine arguments map one-to-one onto the fields in Order sequence. Swapping two
        ''' Integer arguments, such as SiteID and EmployeeID, still compiles but sends each value
        ''' under the other's element, so callers must keep the positions straight.
        ''' </summary>
        Public Sub New(dsChangesByt() As Byte, DespatchID As Integer, IsSucssesfull As Boolean, TypeOfDespatch As Integer, dsConnectByt() As Byte, sError As String, SiteID As Integer, EmployeeID As Integer, strDealerCode As String)
            MyBase.New
            Me.dsChangesByt = dsChangesByt
            Me.DespatchID = DespatchID
            Me.IsSucssesfull = IsSucssesfull
            Me.TypeOfDespatch = TypeOfDespatch
            Me.dsConnectByt = dsConnectByt
            Me.sError = sError
            Me.SiteID = SiteID
            Me.EmployeeID = EmployeeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to SaleDespatchSaveByte: the result DataSet at Order 0, then the three values that
    ''' also appear in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SaleDespatchSaveByteResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class SaleDespatchSaveByteResponse
        
        ''' <summary>
        ''' A DataSet member is written through its own XML support, schema together with data, so
        ''' the whole set travels inside this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SaleDespatchSaveByteResult As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public DespatchID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public IsSucssesfull As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public sError As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all four reply fields; a caller that needs the returned DespatchID or sError reads
        ''' them from this object.
        ''' </summary>
        Public Sub New(SaleDespatchSaveByteResult As System.Data.DataSet, DespatchID As Integer, IsSucssesfull As Boolean, sError As String)
            MyBase.New
            Me.SaleDespatchSaveByteResult = SaleDespatchSaveByteResult
            Me.DespatchID = DespatchID
            Me.IsSucssesfull = IsSucssesfull
            Me.sError = sError
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for StaffCommissionDetailList. Besides its body elements, it carries the
    ''' authentication object as a SOAP header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class StaffCommissionDetailListRequest
        
        ''' <summary>
        ''' MessageHeader places this object in the SOAP header rather than in the wrapper body.
        ''' That is why it has no Order and sits outside the wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' The six Integer IDs (Order 0 to 5) are sent as given. An Integer always has a value, so
        ''' an unset ID goes out as 0 rather than being left out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public SaleOrderID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public InvoiceID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ConnectionID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public InvoiceDetailID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=5)>  _
        Public ConnectionComponentID As Integer
        
        ''' <summary>
        ''' Date fields likewise cannot be empty: an unassigned one is Date.MinValue. The two
        ''' From/To pairs are sent without any check that From is not later than To.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=6)>  _
        Public SaleDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=7)>  _
        Public SaleDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=8)>  _
        Public InvoiceDateFrom As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=9)>  _
        Public InvoiceDateTo As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=10)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The header argument comes first, then the body values in Order sequence, ending with
        ''' strDealerCode at Order 10.
        ''' </summary>
        Public Sub New(cCalritroAuthentication As cCalritroAuthentication, StaffCommissionDetailID As Integer, SaleOrderID As Integer, InvoiceID As Integer, ConnectionID As Integer, InvoiceDetailID As Integer, ConnectionComponentID As Integer, SaleDateFrom As Date, SaleDateTo As Date, InvoiceDateFrom As Date, InvoiceDateTo As Date, strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.StaffCommissionDetailID = StaffCommissionDetailID
            Me.SaleOrderID = SaleOrderID
            Me.InvoiceID = InvoiceID
            Me.ConnectionID = ConnectionID
            Me.InvoiceDetailID = InvoiceDetailID
            Me.ConnectionComponentID = ConnectionComponentID
            Me.SaleDateFrom = SaleDateFrom
            Me.SaleDateTo = SaleDateTo
            Me.InvoiceDateFrom = InvoiceDateFrom
            Me.InvoiceDateTo = InvoiceDateTo
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to StaffCommissionDetailList with a single DataSet result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class StaffCommissionDetailListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(StaffCommissionDetailListResult As System.Data.DataSet)
            MyBase.New
            Me.StaffCommissionDetailListResult = StaffCommissionDetailListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for StaffCommissionDetailSave: the same authentication header as the list request,
    ''' then a DataSet and the dealer code in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSave", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class StaffCommissionDetailSaveRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain")>  _
        Public cCalritroAuthentication As cCalritroAuthentication
        
        ''' <summary>
        ''' dsSource is serialized whole at the moment of the call; this class does not trim it to
        ''' changed rows.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dsSource As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(cCalritroAuthentication As cCalritroAuthentication, dsSource As System.Data.DataSet, strDealerCode As String)
            MyBase.New
            Me.cCalritroAuthentication = cCalritroAuthentication
            Me.dsSource = dsSource
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to StaffCommissionDetailSave with a single DataSet result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="StaffCommissionDetailSaveResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class StaffCommissionDetailSaveResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public StaffCommissionDetailSaveResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(StaffCommissionDetailSaveResult As System.Data.DataSet)
            MyBase.New
            Me.StaffCommissionDetailSaveResult = StaffCommissionDetailSaveResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CalculateSaleOrderStaffCommission: two DataTables, a sale date, a flag and the
    ''' dealer code. Like the SaleDespatchSaveByte pair, it has no EditorBrowsable attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommission", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CalculateSaleOrderStaffCommissionRequest
        
        ''' <summary>
        ''' Both tables go out whole and come back in CalculateSaleOrderStaffCommissionResponse as
        ''' new objects built by deserialization. A caller that wants the returned contents must
        ''' read them from the response, because the original table objects are not updated in
        ''' place.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public dtSaleOrderDetail As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtConnectionComponent As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public SaleDate As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public bUpdateDataTable As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(dtSaleOrderDetail As System.Data.DataTable, dtConnectionComponent As System.Data.DataTable, SaleDate As Date, bUpdateDataTable As Boolean, strDealerCode As String)
            MyBase.New
            Me.dtSaleOrderDetail = dtSaleOrderDetail
            Me.dtConnectionComponent = dtConnectionComponent
            Me.SaleDate = SaleDate
            Me.bUpdateDataTable = bUpdateDataTable
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying a Decimal result at Order 0, then the two tables in the same order as in the
    ''' request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CalculateSaleOrderStaffCommissionResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true)>  _
    Public Class CalculateSaleOrderStaffCommissionResponse
        
        ''' <summary>
        ''' Decimal keeps the value exact in base ten; for example, 0.1 plus 0.2 gives exactly 0.3,
        ''' where Double would not.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public CalculateSaleOrderStaffCommissionResult As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public dtSaleOrderDetail As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public dtConnectionComponent As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(CalculateSaleOrderStaffCommissionResult As Decimal, dtSaleOrderDetail As System.Data.DataTable, dtConnectionComponent As System.Data.DataTable)
            MyBase.New
            Me.CalculateSaleOrderStaffCommissionResult = CalculateSaleOrderStaffCommissionResult
            Me.dtSaleOrderDetail = dtSaleOrderDetail
            Me.dtConnectionComponent = dtConnectionComponent
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for ImportAndSaveCustmorAddress. Its dealer code field is named dealerCode rather
    ''' than strDealerCode. Element names come from field names, so the service sees dealerCode
    ''' here, and renaming the field would change the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveCustmorAddress", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ImportAndSaveCustmorAddressRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public customerID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public customerTypeID As Integer
        
        ''' <summary>
        ''' The data payload is written as base64 text at Order 2, between the two IDs and the
        ''' dealer code.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public data() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public dealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(customerID As Integer, customerTypeID As Integer, data() As Byte, dealerCode As String)
            MyBase.New
            Me.customerID = customerID
            Me.customerTypeID = customerTypeID
            Me.data = data
            Me.dealerCode = dealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ImportAndSaveCustmorAddressResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ImportAndSaveCustmorAddressResponse
        
        ''' <summary>
        ''' The Integer result is the only body member of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ImportAndSaveCustmorAddressResult As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ImportAndSaveCustmorAddressResult As Integer)
            MyBase.New
            Me.ImportAndSaveCustmorAddressResult = ImportAndSaveCustmorAddressResult
        End Sub
    End Class
    
    ''' <summary>
    ''' The class names ProductDepartmentList and ProductDepartmentList1 never appear on the wire;
    ''' the WrapperName string decides the wrapper element, so this attribute text must stay as it
    ''' is.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department List", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductDepartmentList
        
        ''' <summary>
        ''' DepartmentID and ProductTypeID are sent as Integers, so an unset value goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public DepartmentID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductTypeID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(DepartmentID As Integer, ProductTypeID As Integer, strDealerCode As String)
            MyBase.New
            Me.DepartmentID = DepartmentID
            Me.ProductTypeID = ProductTypeID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the product department list, matched to the request above only through its
    ''' WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Department ListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductDepartmentList1
        
        ''' <summary>
        ''' The name given in XmlElement replaces the field name as the element name. The result is
        ''' therefore read from the element named in the attribute, not one named
        ''' ProductDepartmentListResult.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Product Department ListResult")>  _
        Public ProductDepartmentListResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ProductDepartmentListResult As System.Data.DataSet)
            MyBase.New
            Me.ProductDepartmentListResult = ProductDepartmentListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the category list by product type. Like the department pair, it uses its
    ''' WrapperName string rather than the class name on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Category List By ProductType", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductCategoryListByProductType
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public ProductCategoryID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public ProductTypeID As Integer
        
        ''' <summary>
        ''' NetworkID sits at Order 2, between ProductTypeID and strDealerCode; all three IDs go out
        ''' as Integers.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public NetworkID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ProductCategoryID As Integer, ProductTypeID As Integer, NetworkID As Integer, strDealerCode As String)
            MyBase.New
            Me.ProductCategoryID = ProductCategoryID
            Me.ProductTypeID = ProductTypeID
            Me.NetworkID = NetworkID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the category list, named ProductCategoryListByProductType1 in code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Product Category List By ProductTypeResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class ProductCategoryListByProductType1
        
        ''' <summary>
        ''' As with the department list, the XmlElement name overrides the field name for the result
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("Product Category List By ProductTypeResult")>  _
        Public ProductCategoryListByProductTypeResult As System.Data.DataSet
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ProductCategoryListByProductTypeResult As System.Data.DataSet)
            MyBase.New
            Me.ProductCategoryListByProductTypeResult = ProductCategoryListByProductTypeResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for RetailSaleConnectionWizardLookupByteList; the dealer code is its only body
    ''' member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RetailSaleConnectionWizardLookupByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(strDealerCode As String)
            MyBase.New
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RetailSaleConnectionWizardLookupByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class RetailSaleConnectionWizardLookupByteListResponse
        
        ''' <summary>
        ''' The lookup data comes back as base64 text and is decoded into this byte array when the
        ''' reply is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RetailSaleConnectionWizardLookupByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(RetailSaleConnectionWizardLookupByteListResult() As Byte)
            MyBase.New
            Me.RetailSaleConnectionWizardLookupByteListResult = RetailSaleConnectionWizardLookupByteListResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for TrackableItemByteList: four Integer filters followed by the dealer code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteList", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class TrackableItemByteListRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0)>  _
        Public SiteID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=1)>  _
        Public LocationID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=2)>  _
        Public ProductID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=3)>  _
        Public ItemStatusID As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=4)>  _
        Public strDealerCode As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map to fields in Order sequence, SiteID first and strDealerCode last.
        ''' </summary>
        Public Sub New(SiteID As Integer, LocationID As Integer, ProductID As Integer, ItemStatusID As Integer, strDealerCode As String)
            MyBase.New
            Me.SiteID = SiteID
            Me.LocationID = LocationID
            Me.ProductID = ProductID
            Me.ItemStatusID = ItemStatusID
            Me.strDealerCode = strDealerCode
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TrackableItemByteListResponse", WrapperNamespace:="http://tempuri.org/calritroservices/wsMain", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class TrackableItemByteListResponse
        
        ''' <summary>
        ''' The result byte array is read from base64 text in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/calritroservices/wsMain", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public TrackableItemByteListResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(TrackableItemByteListResult() As Byte)
            MyBase.New
            Me.TrackableItemByteListResult = TrackableItemByteListResult
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain")>  _
    Partial Public Class cCalritroAuthentication
        
        ''' <summary>
        ''' Order puts UserName before Password inside the header element. Both are auto-implemented
        ''' properties, which the XML serializer reads and writes through their getters and setters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property UserName As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Password As String
    End Class
    
    ''' <summary>
    ''' Client-side service contract. ConfigurationName is the contract name that an endpoint entry
    ''' in the configuration file must carry for wsMainSoapClient's endpointConfigurationName to
    ''' resolve. Operations come in two styles: some take a request object and return a response
    ''' object, while others take plain parameters and return a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/calritroservices/wsMain", ConfigurationName:="ws.wsMainSoap")>  _
    Public Interface wsMainSoap
        
        ''' <summary>
        ''' Action is the SOAP action sent with the request, and the service dispatches on it.
        ''' ReplyAction "*" accepts a reply with any action. XmlSerializerFormat with SupportFaults
        ''' true makes XmlSerializer handle both the messages and any fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/calritroservices/wsMain/EmployeeLogin", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmployeeLogin(ByVal request As EmployeeLoginRequest) As EmployeeLoginResponse
        
        ''' <summary>
        ''' In the plain-parameter style, each argument becomes a body element named after the
        ''' parameter, so renaming UserName or strDealerCode changes the XML sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/calritroservices/wsMain/EmployeeListLogin", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmployeeListLogin(ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Mixes scalar arguments with a DataSet, which is serialized as it stands when the call is
        ''' made, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/calritroservices/wsMain/EmployeeSaveLogin", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EmployeeSaveLogin(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Message-object style: the header and body layout are defined by the request and response
        ''' classes rather than by parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/calritroservices/wsMain/MessageComposeSelect_Secure", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MessageComposeSelect_Secure(ByVal request As MessageComposeSelect_SecureRequest) As MessageComposeSelect_SecureResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/calritroservices/wsMain/MessageComposeUpdate", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MessageComposeUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns its data inside the response object, where the client below extracts the byte
        ''' array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/salestarservices/wsMain/InitialisationRetailPrimaryByteList", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function InitialisationRetailPrimaryByteList(ByVal request As InitialisationRetailPrimaryByteListRequest) As InitialisationRetailPrimaryByteListResponse
    End Interface
    
    ''' <summary>
    ''' Combines the contract with IClientChannel, so a ChannelFactory can create a proxy that also
    ''' exposes Open, Close and the channel state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Interface wsMainSoapChannel
        Inherits wsMainSoap, System.ServiceModel.IClientChannel
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class wsMainSoapClient
        Inherits System.ServiceModel.ClientBase(Of wsMainSoap)
        Implements wsMainSoap
        
        ''' <summary>
        ''' Passes both values to ClientBase: the named configuration entry supplies binding and
        ''' behaviour, and remoteAddress supplies the address used for the endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the message-object form of EmployeeLogin by forwarding the request to the
        ''' channel. EditorBrowsable Advanced keeps it out of IntelliSense so that callers use the
        ''' parameter-based EmployeeLogin below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsMainSoap_EmployeeLogin(ByVal request As EmployeeLoginRequest) As EmployeeLoginResponse Implements wsMainSoap.EmployeeLogin
            ' MyBase.Channel is the proxy that ClientBase manages. The call sends the SOAP request
            ' and waits for the reply, and nothing here catches a failure, so exceptions reach the
            ' caller.
            Return MyBase.Channel.EmployeeLogin(request)
        End Function
        
        ''' <summary>
        ''' Wraps the ten arguments in an EmployeeLoginRequest and sends it. It then copies the
        ''' employee ID from the reply into the ByRef employeeID and returns the Boolean result. For
        ''' example, a caller passing 0 ends with whatever ID the reply holds, say 57. If the call
        ''' throws, employeeID keeps its old value because the assignment is never reached.
        ''' </summary>
        Public Function EmployeeLogin(ByVal username As String, ByVal password As String, ByRef employeeID As Integer, ByVal ApplicationID As Integer, ByVal MACAddress As String, ByVal PublicIP As String, ByVal InternalIP As String, ByVal SiteID As Integer, ByVal IsAccountLocked As Boolean, ByVal strDealerCode As String) As Boolean
            ' The cast to wsMainSoap routes the call to wsMainSoap_EmployeeLogin. This class's own
            ' EmployeeLogin has a different signature and does not implement the interface member,
            ' so calling it here would not reach the channel.
            Dim retVal As EmployeeLoginResponse = CType(Me,wsMainSoap).EmployeeLogin(New EmployeeLoginRequest(username, password, employeeID, ApplicationID, MACAddress, PublicIP, InternalIP, SiteID, IsAccountLocked, strDealerCode))
            ' Must run after the call: the request carried only the incoming value, and this line
            ' is what makes the ByRef parameter reflect the reply.
            employeeID = retVal.employeeID
            Return retVal.EmployeeLoginResult
        End Function
        
        ''' <summary>
        ''' Plain-parameter operations implement the interface member directly, so they need no
        ''' request object and simply forward their arguments to the channel.
        ''' </summary>
        Public Function EmployeeListLogin(ByVal UserName As String, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.EmployeeListLogin
            Return MyBase.Channel.EmployeeListLogin(UserName, strDealerCode)
        End Function
        
        Public Function EmployeeSaveLogin(ByVal EmployeeID As Integer, ByVal bAccountLocked As Boolean, ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.EmployeeSaveLogin
            Return MyBase.Channel.EmployeeSaveLogin(EmployeeID, bAccountLocked, ds, strDealerCode)
        End Function
        
        ''' <summary>
        ''' Message-object form of MessageComposeSelect_Secure, kept out of IntelliSense and reached
        ''' only through the interface cast in the method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsMainSoap_MessageComposeSelect_Secure(ByVal request As MessageComposeSelect_SecureRequest) As MessageComposeSelect_SecureResponse Implements wsMainSoap.MessageComposeSelect_Secure
            Return MyBase.Channel.MessageComposeSelect_Secure(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from the authentication header, MessageID and dealer code, sends it
        ''' through the interface member, and returns only the DataSet result field of the reply.
        ''' </summary>
        Public Function MessageComposeSelect_Secure(ByVal cCalritroAuthentication As cCalritroAuthentication, ByVal MessageID As Integer, ByVal strDealerCode As String) As System.Data.DataSet
            Return CType(Me,wsMainSoap).MessageComposeSelect_Secure(New MessageComposeSelect_SecureRequest(cCalritroAuthentication, MessageID, strDealerCode)).MessageComposeSelect_SecureResult
        End Function
        
        Public Function MessageComposeUpdate(ByVal ds As System.Data.DataSet, ByVal strDealerCode As String) As System.Data.DataSet Implements wsMainSoap.MessageComposeUpdate
            Return MyBase.Channel.MessageComposeUpdate(ds, strDealerCode)
        End Function
        
        ''' <summary>
        ''' Message-object form of InitialisationRetailPrimaryByteList, reached through the
        ''' interface cast in the method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function wsMainSoap_InitialisationRetailPrimaryByteList(ByVal request As InitialisationRetailPrimaryByteListRequest) As InitialisationRetailPrimaryByteListResponse Implements wsMainSoap.InitialisationRetailPrimaryByteList
            Return MyBase.Channel.InitialisationRetailPrimaryByteList(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern: it builds the request from four values, sends it, and returns
        ''' the decoded byte array from the reply as it arrived, leaving its interpretation to the
        ''' caller.
        ''' </summary>
        Public Function InitialisationRetailPrimaryByteList(ByVal EmployeeID As Integer, ByVal SiteID As Integer, ByVal ApplicationId As Integer, ByVal strDealerCode As String) As Byte()
            Return CType(Me,wsMainSoap).InitialisationRetailPrimaryByteList(New InitialisationRetailPrimaryByteListRequest(EmployeeID, SiteID, ApplicationId, strDealerCode)).InitialisationRetailPrimaryByteListResult
        End Function
    End Class
End Namespace
